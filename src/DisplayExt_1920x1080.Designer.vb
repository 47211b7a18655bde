<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DisplayExt_1920x1080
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.RaceResultsForDisplayDataGridView = New System.Windows.Forms.DataGridView()
        Me.RaceResultsForDisplayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New VelriRel.DataSet1()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RaceResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceResultsTableAdapter = New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter()
        Me.TableAdapterManager = New VelriRel.DataSet1TableAdapters.TableAdapterManager()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Position = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoftNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Club = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RingNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LettersDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColourDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SexDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirdClockDTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VariationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VelocityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClubPoolsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClubSpecialDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Special1DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Special2DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Special3DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Special4DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.RaceResultsForDisplayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceResultsForDisplayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.SteelBlue
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 145.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 145.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.RaceResultsForDisplayDataGridView, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox2, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1914, 1074)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'RaceResultsForDisplayDataGridView
        '
        Me.RaceResultsForDisplayDataGridView.AllowUserToAddRows = False
        Me.RaceResultsForDisplayDataGridView.AllowUserToDeleteRows = False
        Me.RaceResultsForDisplayDataGridView.AllowUserToResizeColumns = False
        Me.RaceResultsForDisplayDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.RaceResultsForDisplayDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.RaceResultsForDisplayDataGridView.AutoGenerateColumns = False
        Me.RaceResultsForDisplayDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.RaceResultsForDisplayDataGridView.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RaceResultsForDisplayDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.RaceResultsForDisplayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RaceResultsForDisplayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Position, Me.LoftNameDataGridViewTextBoxColumn, Me.Club, Me.RingNoDataGridViewTextBoxColumn, Me.LettersDataGridViewTextBoxColumn, Me.YearDataGridViewTextBoxColumn, Me.ColourDataGridViewTextBoxColumn, Me.SexDataGridViewTextBoxColumn, Me.BirdClockDTDataGridViewTextBoxColumn, Me.VariationDataGridViewTextBoxColumn, Me.VelocityDataGridViewTextBoxColumn, Me.ClubPoolsDataGridViewTextBoxColumn, Me.ClubSpecialDataGridViewCheckBoxColumn, Me.Special1DataGridViewCheckBoxColumn, Me.Special2DataGridViewCheckBoxColumn, Me.Special3DataGridViewCheckBoxColumn, Me.Special4DataGridViewCheckBoxColumn})
        Me.TableLayoutPanel1.SetColumnSpan(Me.RaceResultsForDisplayDataGridView, 3)
        Me.RaceResultsForDisplayDataGridView.DataSource = Me.RaceResultsForDisplayBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RaceResultsForDisplayDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.RaceResultsForDisplayDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.RaceResultsForDisplayDataGridView.Location = New System.Drawing.Point(3, 122)
        Me.RaceResultsForDisplayDataGridView.MultiSelect = False
        Me.RaceResultsForDisplayDataGridView.Name = "RaceResultsForDisplayDataGridView"
        Me.RaceResultsForDisplayDataGridView.ReadOnly = True
        Me.RaceResultsForDisplayDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.DarkBlue
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 9, 0, 9)
        Me.RaceResultsForDisplayDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle4
        ' The height the rows' font and padding need: Mono sizes no row to its cells, and leaves out text
        ' that a row is too low for.
        Me.RaceResultsForDisplayDataGridView.RowTemplate.Height = 57
        Me.RaceResultsForDisplayDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.RaceResultsForDisplayDataGridView.Size = New System.Drawing.Size(1908, 913)
        Me.RaceResultsForDisplayDataGridView.TabIndex = 0
        '
        'RaceResultsForDisplayBindingSource
        '
        Me.RaceResultsForDisplayBindingSource.DataMember = "RaceResultsForDisplay"
        Me.RaceResultsForDisplayBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Pigeon3206L
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(6, 6, 3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(136, 110)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(148, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1618, 113)
        Me.Panel1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1618, 57)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1618, 59)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(148, 1038)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1618, 36)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Powered by LanraRen"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Pigeon3206R
        Me.PictureBox2.Location = New System.Drawing.Point(1772, 6)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(136, 110)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'RaceResultsBindingSource
        '
        Me.RaceResultsBindingSource.DataMember = "RaceResults"
        Me.RaceResultsBindingSource.DataSource = Me.DataSet1
        '
        'RaceResultsTableAdapter
        '
        Me.RaceResultsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BirdsTableAdapter = Nothing
        Me.TableAdapterManager.ClockDetailTableAdapter = Nothing
        Me.TableAdapterManager.ClubsTableAdapter = Nothing
        Me.TableAdapterManager.CombinesTableAdapter = Nothing
        Me.TableAdapterManager.FederationsTableAdapter = Nothing
        Me.TableAdapterManager.MembersTableAdapter = Nothing
        Me.TableAdapterManager.ParticipantsTableAdapter = Nothing
        Me.TableAdapterManager.RacePointsTableAdapter = Nothing
        Me.TableAdapterManager.RaceProgramTableAdapter = Nothing
        Me.TableAdapterManager.RaceResultsTableAdapter = Me.RaceResultsTableAdapter
        Me.TableAdapterManager.SchemesTableAdapter = Nothing
        Me.TableAdapterManager.UnionInfoTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VelriRel.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Timer1
        '
        '
        'Position
        '
        Me.Position.DataPropertyName = "Position"
        Me.Position.HeaderText = "Pos"
        Me.Position.Name = "Position"
        Me.Position.ReadOnly = True
        Me.Position.Width = 65
        '
        'LoftNameDataGridViewTextBoxColumn
        '
        Me.LoftNameDataGridViewTextBoxColumn.DataPropertyName = "LoftName"
        Me.LoftNameDataGridViewTextBoxColumn.HeaderText = "LoftName"
        Me.LoftNameDataGridViewTextBoxColumn.Name = "LoftNameDataGridViewTextBoxColumn"
        Me.LoftNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.LoftNameDataGridViewTextBoxColumn.Width = 420
        '
        'Club
        '
        Me.Club.DataPropertyName = "Club"
        Me.Club.HeaderText = "Club"
        Me.Club.Name = "Club"
        Me.Club.ReadOnly = True
        Me.Club.Width = 360
        '
        'RingNoDataGridViewTextBoxColumn
        '
        Me.RingNoDataGridViewTextBoxColumn.DataPropertyName = "RingNo"
        Me.RingNoDataGridViewTextBoxColumn.HeaderText = "RingNo"
        Me.RingNoDataGridViewTextBoxColumn.Name = "RingNoDataGridViewTextBoxColumn"
        Me.RingNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.RingNoDataGridViewTextBoxColumn.Width = 125
        '
        'LettersDataGridViewTextBoxColumn
        '
        Me.LettersDataGridViewTextBoxColumn.DataPropertyName = "Letters"
        Me.LettersDataGridViewTextBoxColumn.HeaderText = "Letters"
        Me.LettersDataGridViewTextBoxColumn.Name = "LettersDataGridViewTextBoxColumn"
        Me.LettersDataGridViewTextBoxColumn.ReadOnly = True
        Me.LettersDataGridViewTextBoxColumn.Width = 140
        '
        'YearDataGridViewTextBoxColumn
        '
        Me.YearDataGridViewTextBoxColumn.DataPropertyName = "Year"
        Me.YearDataGridViewTextBoxColumn.HeaderText = "Yr"
        Me.YearDataGridViewTextBoxColumn.Name = "YearDataGridViewTextBoxColumn"
        Me.YearDataGridViewTextBoxColumn.ReadOnly = True
        Me.YearDataGridViewTextBoxColumn.Width = 55
        '
        'ColourDataGridViewTextBoxColumn
        '
        Me.ColourDataGridViewTextBoxColumn.DataPropertyName = "Colour"
        Me.ColourDataGridViewTextBoxColumn.HeaderText = "Colour"
        Me.ColourDataGridViewTextBoxColumn.Name = "ColourDataGridViewTextBoxColumn"
        Me.ColourDataGridViewTextBoxColumn.ReadOnly = True
        Me.ColourDataGridViewTextBoxColumn.Width = 115
        '
        'SexDataGridViewTextBoxColumn
        '
        Me.SexDataGridViewTextBoxColumn.DataPropertyName = "Sex"
        Me.SexDataGridViewTextBoxColumn.HeaderText = "Sex"
        Me.SexDataGridViewTextBoxColumn.Name = "SexDataGridViewTextBoxColumn"
        Me.SexDataGridViewTextBoxColumn.ReadOnly = True
        Me.SexDataGridViewTextBoxColumn.Width = 50
        '
        'BirdClockDTDataGridViewTextBoxColumn
        '
        Me.BirdClockDTDataGridViewTextBoxColumn.DataPropertyName = "BirdClockDT"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "T"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.BirdClockDTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.BirdClockDTDataGridViewTextBoxColumn.HeaderText = "Clock Time"
        Me.BirdClockDTDataGridViewTextBoxColumn.Name = "BirdClockDTDataGridViewTextBoxColumn"
        Me.BirdClockDTDataGridViewTextBoxColumn.ReadOnly = True
        Me.BirdClockDTDataGridViewTextBoxColumn.Width = 170
        '
        'VariationDataGridViewTextBoxColumn
        '
        Me.VariationDataGridViewTextBoxColumn.DataPropertyName = "Variation"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VariationDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.VariationDataGridViewTextBoxColumn.HeaderText = "Var"
        Me.VariationDataGridViewTextBoxColumn.Name = "VariationDataGridViewTextBoxColumn"
        Me.VariationDataGridViewTextBoxColumn.ReadOnly = True
        Me.VariationDataGridViewTextBoxColumn.Width = 70
        '
        'VelocityDataGridViewTextBoxColumn
        '
        Me.VelocityDataGridViewTextBoxColumn.DataPropertyName = "Velocity"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "0.0000"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.VelocityDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.VelocityDataGridViewTextBoxColumn.HeaderText = "Velocity"
        Me.VelocityDataGridViewTextBoxColumn.Name = "VelocityDataGridViewTextBoxColumn"
        Me.VelocityDataGridViewTextBoxColumn.ReadOnly = True
        Me.VelocityDataGridViewTextBoxColumn.Width = 195
        '
        'ClubPoolsDataGridViewTextBoxColumn
        '
        Me.ClubPoolsDataGridViewTextBoxColumn.DataPropertyName = "ClubPools"
        Me.ClubPoolsDataGridViewTextBoxColumn.HeaderText = "ClubPools"
        Me.ClubPoolsDataGridViewTextBoxColumn.Name = "ClubPoolsDataGridViewTextBoxColumn"
        Me.ClubPoolsDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClubPoolsDataGridViewTextBoxColumn.Width = 305
        '
        'ClubSpecialDataGridViewCheckBoxColumn
        '
        Me.ClubSpecialDataGridViewCheckBoxColumn.DataPropertyName = "ClubSpecial"
        ' Flat, not Popup: Mono's check box column refuses Popup, which looks the same in a read-only grid.
        Me.ClubSpecialDataGridViewCheckBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClubSpecialDataGridViewCheckBoxColumn.HeaderText = "ClubS"
        Me.ClubSpecialDataGridViewCheckBoxColumn.Name = "ClubSpecialDataGridViewCheckBoxColumn"
        Me.ClubSpecialDataGridViewCheckBoxColumn.ReadOnly = True
        Me.ClubSpecialDataGridViewCheckBoxColumn.Width = 55
        '
        'Special1DataGridViewCheckBoxColumn
        '
        Me.Special1DataGridViewCheckBoxColumn.DataPropertyName = "Special1"
        Me.Special1DataGridViewCheckBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Special1DataGridViewCheckBoxColumn.HeaderText = "S1"
        Me.Special1DataGridViewCheckBoxColumn.Name = "Special1DataGridViewCheckBoxColumn"
        Me.Special1DataGridViewCheckBoxColumn.ReadOnly = True
        Me.Special1DataGridViewCheckBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Special1DataGridViewCheckBoxColumn.Width = 35
        '
        'Special2DataGridViewCheckBoxColumn
        '
        Me.Special2DataGridViewCheckBoxColumn.DataPropertyName = "Special2"
        Me.Special2DataGridViewCheckBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Special2DataGridViewCheckBoxColumn.HeaderText = "S2"
        Me.Special2DataGridViewCheckBoxColumn.Name = "Special2DataGridViewCheckBoxColumn"
        Me.Special2DataGridViewCheckBoxColumn.ReadOnly = True
        Me.Special2DataGridViewCheckBoxColumn.Width = 35
        '
        'Special3DataGridViewCheckBoxColumn
        '
        Me.Special3DataGridViewCheckBoxColumn.DataPropertyName = "Special3"
        Me.Special3DataGridViewCheckBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Special3DataGridViewCheckBoxColumn.HeaderText = "S3"
        Me.Special3DataGridViewCheckBoxColumn.Name = "Special3DataGridViewCheckBoxColumn"
        Me.Special3DataGridViewCheckBoxColumn.ReadOnly = True
        Me.Special3DataGridViewCheckBoxColumn.Width = 35
        '
        'Special4DataGridViewCheckBoxColumn
        '
        Me.Special4DataGridViewCheckBoxColumn.DataPropertyName = "Special4"
        Me.Special4DataGridViewCheckBoxColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Special4DataGridViewCheckBoxColumn.HeaderText = "S4"
        Me.Special4DataGridViewCheckBoxColumn.Name = "Special4DataGridViewCheckBoxColumn"
        Me.Special4DataGridViewCheckBoxColumn.ReadOnly = True
        Me.Special4DataGridViewCheckBoxColumn.Width = 35
        '
        'DisplayExt_1920x1080
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1914, 1074)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "DisplayExt_1920x1080"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.RaceResultsForDisplayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceResultsForDisplayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RaceResultsForDisplayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RaceResultsForDisplayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As VelriRel.DataSet1
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RaceResultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RaceResultsTableAdapter As VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter
    Friend WithEvents TableAdapterManager As VelriRel.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Position As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoftNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Club As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RingNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LettersDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColourDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SexDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirdClockDTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VariationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VelocityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClubPoolsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClubSpecialDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special1DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special2DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special3DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special4DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
