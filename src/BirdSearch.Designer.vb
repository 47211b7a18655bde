<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BirdSearch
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
        Me.components = New System.ComponentModel.Container()
        Dim RingNoLabel As System.Windows.Forms.Label
        Dim LettersLabel As System.Windows.Forms.Label
        Dim YearLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RingNoTextBox = New System.Windows.Forms.TextBox()
        Me.LettersTextBox = New System.Windows.Forms.TextBox()
        Me.YearTextBox = New System.Windows.Forms.TextBox()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.ResultsDataGridView = New System.Windows.Forms.DataGridView()
        Me.RaceNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoftNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClubColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirdClockDTColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DistanceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VelocityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AuditButton = New System.Windows.Forms.Button()
        Me.DataSet1 = New VelriRel.DataSet1()
        Me.RaceResultsTableAdapter = New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter()
        RingNoLabel = New System.Windows.Forms.Label()
        LettersLabel = New System.Windows.Forms.Label()
        YearLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ResultsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RingNoLabel
        '
        RingNoLabel.AutoSize = True
        RingNoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RingNoLabel.Location = New System.Drawing.Point(17, 30)
        RingNoLabel.Name = "RingNoLabel"
        RingNoLabel.Size = New System.Drawing.Size(55, 15)
        RingNoLabel.TabIndex = 1
        RingNoLabel.Text = "Ring No"
        '
        'LettersLabel
        '
        LettersLabel.AutoSize = True
        LettersLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LettersLabel.Location = New System.Drawing.Point(137, 30)
        LettersLabel.Name = "LettersLabel"
        LettersLabel.Size = New System.Drawing.Size(50, 15)
        LettersLabel.TabIndex = 3
        LettersLabel.Text = "Letters"
        '
        'YearLabel
        '
        YearLabel.AutoSize = True
        YearLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        YearLabel.Location = New System.Drawing.Point(227, 30)
        YearLabel.Name = "YearLabel"
        YearLabel.Size = New System.Drawing.Size(35, 15)
        YearLabel.TabIndex = 5
        YearLabel.Text = "Year"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SeaGreen
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(949, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Menu"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 19)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "BIRD SEARCH / BIRD AUDIT"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(RingNoLabel)
        Me.GroupBox1.Controls.Add(Me.RingNoTextBox)
        Me.GroupBox1.Controls.Add(LettersLabel)
        Me.GroupBox1.Controls.Add(Me.LettersTextBox)
        Me.GroupBox1.Controls.Add(YearLabel)
        Me.GroupBox1.Controls.Add(Me.YearTextBox)
        Me.GroupBox1.Controls.Add(Me.SearchButton)
        Me.GroupBox1.Controls.Add(Me.ResultsDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(980, 480)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(14, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 18)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Bird Search (Where Was It Clocked)"
        '
        'RingNoTextBox
        '
        Me.RingNoTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RingNoTextBox.Location = New System.Drawing.Point(20, 50)
        Me.RingNoTextBox.MaxLength = 10
        Me.RingNoTextBox.Name = "RingNoTextBox"
        Me.RingNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RingNoTextBox.TabIndex = 2
        '
        'LettersTextBox
        '
        Me.LettersTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LettersTextBox.Location = New System.Drawing.Point(140, 50)
        Me.LettersTextBox.MaxLength = 10
        Me.LettersTextBox.Name = "LettersTextBox"
        Me.LettersTextBox.Size = New System.Drawing.Size(70, 20)
        Me.LettersTextBox.TabIndex = 4
        '
        'YearTextBox
        '
        Me.YearTextBox.Location = New System.Drawing.Point(230, 50)
        Me.YearTextBox.MaxLength = 10
        Me.YearTextBox.Name = "YearTextBox"
        Me.YearTextBox.Size = New System.Drawing.Size(60, 20)
        Me.YearTextBox.TabIndex = 6
        '
        'SearchButton
        '
        Me.SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Image = My.Resources.Resources.FindHS
        Me.SearchButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SearchButton.Location = New System.Drawing.Point(310, 47)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(90, 26)
        Me.SearchButton.TabIndex = 7
        Me.SearchButton.Text = "Search"
        Me.SearchButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'ResultsDataGridView
        '
        Me.ResultsDataGridView.AllowUserToAddRows = False
        Me.ResultsDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ResultsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ResultsDataGridView.AutoGenerateColumns = False
        Me.ResultsDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.ResultsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ResultsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RaceNameColumn, Me.LoftNameColumn, Me.MemberNoColumn, Me.ClubColumn, Me.BirdClockDTColumn, Me.DistanceColumn, Me.VelocityColumn})
        Me.ResultsDataGridView.Location = New System.Drawing.Point(20, 90)
        Me.ResultsDataGridView.Name = "ResultsDataGridView"
        Me.ResultsDataGridView.ReadOnly = True
        Me.ResultsDataGridView.RowHeadersWidth = 25
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.DarkBlue
        Me.ResultsDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.ResultsDataGridView.Size = New System.Drawing.Size(940, 370)
        Me.ResultsDataGridView.TabIndex = 8
        '
        'RaceNameColumn
        '
        Me.RaceNameColumn.DataPropertyName = "RaceName"
        Me.RaceNameColumn.HeaderText = "Race"
        Me.RaceNameColumn.Name = "RaceNameColumn"
        Me.RaceNameColumn.ReadOnly = True
        Me.RaceNameColumn.Width = 200
        '
        'LoftNameColumn
        '
        Me.LoftNameColumn.DataPropertyName = "LoftName"
        Me.LoftNameColumn.HeaderText = "Loft"
        Me.LoftNameColumn.Name = "LoftNameColumn"
        Me.LoftNameColumn.ReadOnly = True
        Me.LoftNameColumn.Width = 200
        '
        'MemberNoColumn
        '
        Me.MemberNoColumn.DataPropertyName = "MemberNo"
        Me.MemberNoColumn.HeaderText = "Member"
        Me.MemberNoColumn.Name = "MemberNoColumn"
        Me.MemberNoColumn.ReadOnly = True
        Me.MemberNoColumn.Width = 70
        '
        'ClubColumn
        '
        Me.ClubColumn.DataPropertyName = "Club"
        Me.ClubColumn.HeaderText = "Club"
        Me.ClubColumn.Name = "ClubColumn"
        Me.ClubColumn.ReadOnly = True
        Me.ClubColumn.Width = 80
        '
        'BirdClockDTColumn
        '
        Me.BirdClockDTColumn.DataPropertyName = "BirdClockDT"
        DataGridViewCellStyle3.Format = "dd/MM/yyyy HH:mm:ss"
        Me.BirdClockDTColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.BirdClockDTColumn.HeaderText = "Clocked"
        Me.BirdClockDTColumn.Name = "BirdClockDTColumn"
        Me.BirdClockDTColumn.ReadOnly = True
        Me.BirdClockDTColumn.Width = 150
        '
        'DistanceColumn
        '
        Me.DistanceColumn.DataPropertyName = "Distance"
        Me.DistanceColumn.HeaderText = "Distance (m)"
        Me.DistanceColumn.Name = "DistanceColumn"
        Me.DistanceColumn.ReadOnly = True
        Me.DistanceColumn.Width = 90
        '
        'VelocityColumn
        '
        Me.VelocityColumn.DataPropertyName = "Velocity"
        Me.VelocityColumn.HeaderText = "Velocity (m/min)"
        Me.VelocityColumn.Name = "VelocityColumn"
        Me.VelocityColumn.ReadOnly = True
        Me.VelocityColumn.Width = 110
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.AuditButton)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 545)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(360, 90)
        Me.GroupBox2.TabIndex = 64
        Me.GroupBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(14, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 18)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Bird Audit"
        '
        'AuditButton
        '
        Me.AuditButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuditButton.Location = New System.Drawing.Point(20, 35)
        Me.AuditButton.Name = "AuditButton"
        Me.AuditButton.Size = New System.Drawing.Size(320, 36)
        Me.AuditButton.TabIndex = 1
        Me.AuditButton.Text = "Print Birds Flown In Multiple Lofts"
        Me.AuditButton.UseVisualStyleBackColor = True
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RaceResultsTableAdapter
        '
        Me.RaceResultsTableAdapter.ClearBeforeFill = True
        '
        'BirdSearch
        '
        Me.AcceptButton = Me.SearchButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1012, 678)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "BirdSearch"
        Me.Text = "Bird Search"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ResultsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RingNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LettersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YearTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents ResultsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RaceNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoftNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClubColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirdClockDTColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DistanceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VelocityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AuditButton As System.Windows.Forms.Button
    Friend WithEvents DataSet1 As VelriRel.DataSet1
    Friend WithEvents RaceResultsTableAdapter As VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter

End Class
