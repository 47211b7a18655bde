''' <summary>
''' DisplayExt_1920x1080 laid out for an 800 x 600 screen, 20 rows a page: SelectResults offers
''' DisplayMax in steps of 20 at this size.
''' </summary>
Public Class DisplayExt_800x600

    Public Sub New()
        InitializeComponent()
        MaxRows = 20
    End Sub
End Class
