<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DisplayExt_1280x720
    Inherits VelriRel.DisplayExt_1920x1080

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.RaceResultsForDisplayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnStyles(0).Width = 97.0!
        Me.TableLayoutPanel1.ColumnStyles(2).Width = 97.0!
        Me.TableLayoutPanel1.RowStyles(0).Height = 80.0!
        Me.TableLayoutPanel1.RowStyles(2).Height = 24.0!
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1274, 694)
        '
        'RaceResultsForDisplayDataGridView
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RaceResultsForDisplayDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.RaceResultsForDisplayDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.RaceResultsForDisplayDataGridView.RowTemplate.Height = 36
        Me.RaceResultsForDisplayDataGridView.Location = New System.Drawing.Point(3, 83)
        Me.RaceResultsForDisplayDataGridView.Size = New System.Drawing.Size(1268, 584)
        '
        'PictureBox1
        '
        Me.PictureBox1.Size = New System.Drawing.Size(90, 73)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(100, 3)
        Me.Panel1.Size = New System.Drawing.Size(1074, 74)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 37)
        Me.Label2.Size = New System.Drawing.Size(1074, 37)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Size = New System.Drawing.Size(1074, 37)
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(100, 670)
        Me.Label3.Size = New System.Drawing.Size(1074, 24)
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(1180, 6)
        Me.PictureBox2.Size = New System.Drawing.Size(90, 73)
        '
        'Columns
        '
        Me.Position.Width = 43
        Me.LoftNameDataGridViewTextBoxColumn.Width = 280
        Me.Club.Width = 240
        Me.RingNoDataGridViewTextBoxColumn.Width = 83
        Me.LettersDataGridViewTextBoxColumn.Width = 93
        Me.YearDataGridViewTextBoxColumn.Width = 37
        Me.ColourDataGridViewTextBoxColumn.Width = 77
        Me.SexDataGridViewTextBoxColumn.Width = 33
        Me.BirdClockDTDataGridViewTextBoxColumn.Width = 113
        Me.VariationDataGridViewTextBoxColumn.Width = 47
        Me.VelocityDataGridViewTextBoxColumn.Width = 130
        Me.ClubPoolsDataGridViewTextBoxColumn.Width = 203
        Me.ClubSpecialDataGridViewCheckBoxColumn.Width = 37
        Me.Special1DataGridViewCheckBoxColumn.Width = 23
        Me.Special2DataGridViewCheckBoxColumn.Width = 23
        Me.Special3DataGridViewCheckBoxColumn.Width = 23
        Me.Special4DataGridViewCheckBoxColumn.Width = 23
        '
        'DisplayExt_1280x720
        '
        Me.ClientSize = New System.Drawing.Size(1274, 694)
        Me.Name = "DisplayExt_1280x720"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.RaceResultsForDisplayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
