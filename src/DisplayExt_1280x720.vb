''' <summary>
''' DisplayExt_1920x1080 laid out for a 1280 x 720 screen, with its 15 rows a page (SelectResults
''' offers DisplayMax in steps of 15 at this size).
''' </summary>
Public Class DisplayExt_1280x720

End Class
