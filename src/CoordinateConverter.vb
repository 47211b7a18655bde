''' <summary>
''' Converts a latitude or longitude between degrees, minutes and seconds and the decimal degrees
''' that Members and Admin store (minus for South and West).
''' </summary>
Public Class CoordinateConverter

    Private Sub CoordinateConverter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LatitudeRadioButton.Checked = True
    End Sub

    ''' <summary>
    ''' A latitude lies North or South, a longitude East or West.
    ''' </summary>
    Private Sub LatitudeRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatitudeRadioButton.CheckedChanged
        HemisphereComboBox.Items.Clear()
        If LatitudeRadioButton.Checked Then
            HemisphereComboBox.Items.AddRange(New Object() {"N", "S"})
        Else
            HemisphereComboBox.Items.AddRange(New Object() {"E", "W"})
        End If
        HemisphereComboBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' 33° 55' 12" S gives -33.92.
    ''' </summary>
    Private Sub ToDecimalButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToDecimalButton.Click
        Dim Degrees As Decimal = CDec(Val(DegreesTextBox.Text)) + CDec(Val(MinutesTextBox.Text)) / 60 + CDec(Val(SecondsTextBox.Text)) / 3600
        If HemisphereComboBox.Text = "S" Or HemisphereComboBox.Text = "W" Then Degrees = -Degrees
        DecimalTextBox.Text = Math.Round(Degrees, 6).ToString("0.######")
    End Sub

    ''' <summary>
    ''' -33.92 gives 33° 55' 12" S (or W for a longitude).
    ''' </summary>
    Private Sub ToDegreesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToDegreesButton.Click
        Dim Value As Decimal = CDec(Val(DecimalTextBox.Text))
        ' Rounded to hundredths of a second first, so 59.999 seconds carries into the next minute.
        Dim Seconds As Decimal = Math.Round(Math.Abs(Value) * 3600, 2)
        Dim Degrees As Integer = CInt(Math.Floor(Seconds / 3600))
        Dim Minutes As Integer = CInt(Math.Floor((Seconds - Degrees * 3600) / 60))
        DegreesTextBox.Text = Degrees
        MinutesTextBox.Text = Minutes
        SecondsTextBox.Text = (Seconds - Degrees * 3600 - Minutes * 60).ToString("0.##")
        HemisphereComboBox.SelectedIndex = If(Value < 0, 1, 0)
    End Sub
End Class
