<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DisplayExt_800x600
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
        Me.TableLayoutPanel1.ColumnStyles(0).Width = 70.0!
        Me.TableLayoutPanel1.ColumnStyles(2).Width = 70.0!
        Me.TableLayoutPanel1.RowStyles(0).Height = 60.0!
        Me.TableLayoutPanel1.RowStyles(2).Height = 24.0!
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(794, 574)
        '
        'RaceResultsForDisplayDataGridView
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RaceResultsForDisplayDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.RaceResultsForDisplayDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.RaceResultsForDisplayDataGridView.RowTemplate.Height = 23
        Me.RaceResultsForDisplayDataGridView.Location = New System.Drawing.Point(3, 63)
        Me.RaceResultsForDisplayDataGridView.Size = New System.Drawing.Size(788, 487)
        '
        'PictureBox1
        '
        Me.PictureBox1.Size = New System.Drawing.Size(62, 52)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(73, 3)
        Me.Panel1.Size = New System.Drawing.Size(648, 54)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 28)
        Me.Label2.Size = New System.Drawing.Size(648, 28)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Size = New System.Drawing.Size(648, 28)
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(73, 550)
        Me.Label3.Size = New System.Drawing.Size(648, 24)
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(727, 6)
        Me.PictureBox2.Size = New System.Drawing.Size(62, 52)
        '
        'Columns
        '
        Me.Position.Width = 30
        Me.LoftNameDataGridViewTextBoxColumn.Width = 158
        Me.Club.Width = 140
        Me.RingNoDataGridViewTextBoxColumn.Width = 52
        Me.LettersDataGridViewTextBoxColumn.Width = 58
        Me.YearDataGridViewTextBoxColumn.Width = 24
        Me.ColourDataGridViewTextBoxColumn.Width = 50
        Me.SexDataGridViewTextBoxColumn.Width = 24
        Me.BirdClockDTDataGridViewTextBoxColumn.Width = 70
        Me.VariationDataGridViewTextBoxColumn.Width = 30
        Me.VelocityDataGridViewTextBoxColumn.Width = 80
        Me.ClubPoolsDataGridViewTextBoxColumn.Width = 125
        Me.ClubSpecialDataGridViewCheckBoxColumn.Width = 23
        Me.Special1DataGridViewCheckBoxColumn.Width = 16
        Me.Special2DataGridViewCheckBoxColumn.Width = 16
        Me.Special3DataGridViewCheckBoxColumn.Width = 16
        Me.Special4DataGridViewCheckBoxColumn.Width = 16
        '
        'DisplayExt_800x600
        '
        Me.ClientSize = New System.Drawing.Size(794, 574)
        Me.Name = "DisplayExt_800x600"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.RaceResultsForDisplayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
