Partial Class SchemeLog
    Inherits System.Windows.Forms.Form

End Class
