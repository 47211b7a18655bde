''' <summary>
''' Shows one report at a time: callers set CrystalReportViewer1.ReportSource and then Show this
''' form's default instance.
''' </summary>
Public Class Reports

End Class
