<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CoordinateConverter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LatitudeRadioButton = New System.Windows.Forms.RadioButton()
        Me.LongitudeRadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DegreesTextBox = New System.Windows.Forms.TextBox()
        Me.MinutesTextBox = New System.Windows.Forms.TextBox()
        Me.SecondsTextBox = New System.Windows.Forms.TextBox()
        Me.HemisphereComboBox = New System.Windows.Forms.ComboBox()
        Me.ToDecimalButton = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DecimalTextBox = New System.Windows.Forms.TextBox()
        Me.ToDegreesButton = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LatitudeRadioButton
        '
        Me.LatitudeRadioButton.AutoSize = True
        Me.LatitudeRadioButton.Location = New System.Drawing.Point(20, 12)
        Me.LatitudeRadioButton.Name = "LatitudeRadioButton"
        Me.LatitudeRadioButton.Size = New System.Drawing.Size(63, 17)
        Me.LatitudeRadioButton.TabIndex = 0
        Me.LatitudeRadioButton.TabStop = True
        Me.LatitudeRadioButton.Text = "Latitude"
        Me.LatitudeRadioButton.UseVisualStyleBackColor = True
        '
        'LongitudeRadioButton
        '
        Me.LongitudeRadioButton.AutoSize = True
        Me.LongitudeRadioButton.Location = New System.Drawing.Point(110, 12)
        Me.LongitudeRadioButton.Name = "LongitudeRadioButton"
        Me.LongitudeRadioButton.Size = New System.Drawing.Size(72, 17)
        Me.LongitudeRadioButton.TabIndex = 1
        Me.LongitudeRadioButton.Text = "Longitude"
        Me.LongitudeRadioButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DegreesTextBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.MinutesTextBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.SecondsTextBox)
        Me.GroupBox1.Controls.Add(Me.HemisphereComboBox)
        Me.GroupBox1.Controls.Add(Me.ToDecimalButton)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(340, 90)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Degrees Minutes Seconds"
        '
        'DegreesTextBox
        '
        Me.DegreesTextBox.Location = New System.Drawing.Point(10, 24)
        Me.DegreesTextBox.Name = "DegreesTextBox"
        Me.DegreesTextBox.Size = New System.Drawing.Size(40, 20)
        Me.DegreesTextBox.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(52, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "°"
        '
        'MinutesTextBox
        '
        Me.MinutesTextBox.Location = New System.Drawing.Point(70, 24)
        Me.MinutesTextBox.Name = "MinutesTextBox"
        Me.MinutesTextBox.Size = New System.Drawing.Size(40, 20)
        Me.MinutesTextBox.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(112, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(9, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "'"
        '
        'SecondsTextBox
        '
        Me.SecondsTextBox.Location = New System.Drawing.Point(130, 24)
        Me.SecondsTextBox.Name = "SecondsTextBox"
        Me.SecondsTextBox.Size = New System.Drawing.Size(50, 20)
        Me.SecondsTextBox.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(182, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(12, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = """"
        '
        'HemisphereComboBox
        '
        Me.HemisphereComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HemisphereComboBox.Location = New System.Drawing.Point(202, 24)
        Me.HemisphereComboBox.Name = "HemisphereComboBox"
        Me.HemisphereComboBox.Size = New System.Drawing.Size(45, 21)
        Me.HemisphereComboBox.TabIndex = 6
        '
        'ToDecimalButton
        '
        Me.ToDecimalButton.Location = New System.Drawing.Point(10, 55)
        Me.ToDecimalButton.Name = "ToDecimalButton"
        Me.ToDecimalButton.Size = New System.Drawing.Size(140, 25)
        Me.ToDecimalButton.TabIndex = 7
        Me.ToDecimalButton.Text = "Convert To Decimal"
        Me.ToDecimalButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.DecimalTextBox)
        Me.GroupBox2.Controls.Add(Me.ToDegreesButton)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 140)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(340, 90)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Decimal Degrees"
        '
        'DecimalTextBox
        '
        Me.DecimalTextBox.Location = New System.Drawing.Point(10, 24)
        Me.DecimalTextBox.Name = "DecimalTextBox"
        Me.DecimalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DecimalTextBox.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(116, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "(Minus For South/West)"
        '
        'ToDegreesButton
        '
        Me.ToDegreesButton.Location = New System.Drawing.Point(10, 55)
        Me.ToDegreesButton.Name = "ToDegreesButton"
        Me.ToDegreesButton.Size = New System.Drawing.Size(140, 25)
        Me.ToDegreesButton.TabIndex = 2
        Me.ToDegreesButton.Text = "Convert To D° M' S"""
        Me.ToDegreesButton.UseVisualStyleBackColor = True
        '
        'CoordinateConverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 242)
        Me.Controls.Add(Me.LatitudeRadioButton)
        Me.Controls.Add(Me.LongitudeRadioButton)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "CoordinateConverter"
        Me.Text = "Co-ordinate Format Converter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LatitudeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LongitudeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DegreesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MinutesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HemisphereComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ToDecimalButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DecimalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToDegreesButton As System.Windows.Forms.Button
End Class
