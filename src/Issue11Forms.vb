' Temporary: the forms of issue 11 are being written; these empty ones let the rest build.
Public Class UnionInfo
    Inherits System.Windows.Forms.Form
    Friend ClubFullNameTextBox As New TextBox, HiddenActivationKeyTextBox As New TextBox
End Class
Public Class UnionMemberList
    Inherits System.Windows.Forms.Form
End Class
Public Class DisplayExt_800x600
    Inherits System.Windows.Forms.Form
End Class
Public Class DisplayExt_1280x720
    Inherits System.Windows.Forms.Form
End Class
Public Class ClubLimitations
    Inherits System.Windows.Forms.Form
End Class
Public Class CoordinateConverter
    Inherits System.Windows.Forms.Form
End Class
Partial Class SchemeLog
    Friend WithEvents TrainingRadioButton As RadioButton
    Friend WithEvents SchemeComboBox As ComboBox
    Friend WithEvents LeagueRadioButton As RadioButton
End Class
