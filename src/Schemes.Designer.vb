<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Schemes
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SchemesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AllBird = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SingleBird = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SchemesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New VelriRel.DataSet1
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CombineRadioButton = New System.Windows.Forms.RadioButton
        Me.FedRadioButton = New System.Windows.Forms.RadioButton
        Me.ClubRadioButton = New System.Windows.Forms.RadioButton
        Me.UnionRadioButton = New System.Windows.Forms.RadioButton
        Me.AddSchemeButton = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.SingleBirdRadioButton = New System.Windows.Forms.RadioButton
        Me.FirstBirdRadioButton = New System.Windows.Forms.RadioButton
        Me.AllBirdRadioButton = New System.Windows.Forms.RadioButton
        Me.MaxPlacesTextBox = New System.Windows.Forms.TextBox
        Me.OrganisationComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SingleBirdRadioButton1 = New System.Windows.Forms.RadioButton
        Me.FirstBirdCountsRadioButton = New System.Windows.Forms.RadioButton
        Me.AllBirdRadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.MaxPointsTextBox = New System.Windows.Forms.TextBox
        Me.OrganisationTextBox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.DeleteSchemeButton = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.SchemesTableAdapter = New VelriRel.DataSet1TableAdapters.SchemesTableAdapter
        Me.TableAdapterManager = New VelriRel.DataSet1TableAdapters.TableAdapterManager
        Me.UnionInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnionInfoTableAdapter = New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter
        Me.ClubsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubsTableAdapter = New VelriRel.DataSet1TableAdapters.ClubsTableAdapter
        Me.CombinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CombinesTableAdapter = New VelriRel.DataSet1TableAdapters.CombinesTableAdapter
        Me.FederationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FederationsTableAdapter = New VelriRel.DataSet1TableAdapters.FederationsTableAdapter
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        CType(Me.SchemesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchemesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CombinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FederationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.GreenYellow
        Label8.Location = New System.Drawing.Point(13, 40)
        Label8.Name = "OrganisationLabel"
        Label8.Size = New System.Drawing.Size(80, 15)
        Label8.TabIndex = 86
        Label8.Text = "Organisation"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.GreenYellow
        Label7.Location = New System.Drawing.Point(13, 68)
        Label7.Name = "MaxPointsLabel"
        Label7.Size = New System.Drawing.Size(116, 15)
        Label7.TabIndex = 87
        Label7.Text = "Allocated Positions"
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
        Me.Label1.Size = New System.Drawing.Size(139, 19)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "POINTS SYSTEM"
        '
        'SchemesDataGridView
        '
        Me.SchemesDataGridView.AllowUserToAddRows = False
        Me.SchemesDataGridView.AllowUserToDeleteRows = False
        Me.SchemesDataGridView.AllowUserToResizeColumns = False
        Me.SchemesDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SchemesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.SchemesDataGridView.AutoGenerateColumns = False
        Me.SchemesDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SchemesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SchemesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SchemesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.AllBird, Me.DataGridViewCheckBoxColumn1, Me.SingleBird})
        Me.SchemesDataGridView.DataSource = Me.SchemesBindingSource
        Me.SchemesDataGridView.Location = New System.Drawing.Point(18, 33)
        Me.SchemesDataGridView.MultiSelect = False
        Me.SchemesDataGridView.Name = "SchemesDataGridView"
        Me.SchemesDataGridView.ReadOnly = True
        Me.SchemesDataGridView.RowHeadersWidth = 25
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.DarkBlue
        Me.SchemesDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.SchemesDataGridView.Size = New System.Drawing.Size(522, 355)
        Me.SchemesDataGridView.TabIndex = 63
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Organisation"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Organisation"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 220
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MaxPoints"
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.HeaderText = "Positions"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 65
        '
        'AllBird
        '
        Me.AllBird.DataPropertyName = "AllBird"
        Me.AllBird.HeaderText = "All Bird"
        Me.AllBird.Name = "AllBird"
        Me.AllBird.ReadOnly = True
        Me.AllBird.Width = 53
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "FirstBirdCounts"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.NullValue = False
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewCheckBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewCheckBoxColumn1.HeaderText = "1st Bird"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 65
        '
        'SingleBird
        '
        Me.SingleBird.DataPropertyName = "SingleBird"
        Me.SingleBird.HeaderText = "SingleBird"
        Me.SingleBird.Name = "SingleBird"
        Me.SingleBird.ReadOnly = True
        Me.SingleBird.Width = 75
        '
        'SchemesBindingSource
        '
        Me.SchemesBindingSource.DataMember = "Schemes"
        Me.SchemesBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.AddSchemeButton)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.MaxPlacesTextBox)
        Me.GroupBox1.Controls.Add(Me.OrganisationComboBox)
        Me.GroupBox1.Location = New System.Drawing.Point(26, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(371, 606)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(15, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(291, 18)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "Add a Points System for an Organisation"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 258)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(202, 16)
        Me.Label3.TabIndex = 86
        Me.Label3.Text = "Select The Organisation Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 334)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 16)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "Allocated Positions"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CombineRadioButton)
        Me.GroupBox4.Controls.Add(Me.FedRadioButton)
        Me.GroupBox4.Controls.Add(Me.ClubRadioButton)
        Me.GroupBox4.Controls.Add(Me.UnionRadioButton)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(26, 29)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(315, 209)
        Me.GroupBox4.TabIndex = 84
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select The Organisation Category"
        '
        'CombineRadioButton
        '
        Me.CombineRadioButton.AutoSize = True
        Me.CombineRadioButton.Location = New System.Drawing.Point(39, 134)
        Me.CombineRadioButton.Name = "CombineRadioButton"
        Me.CombineRadioButton.Size = New System.Drawing.Size(143, 20)
        Me.CombineRadioButton.TabIndex = 3
        Me.CombineRadioButton.TabStop = True
        Me.CombineRadioButton.Text = "Section (Combine)"
        Me.CombineRadioButton.UseVisualStyleBackColor = True
        '
        'FedRadioButton
        '
        Me.FedRadioButton.AutoSize = True
        Me.FedRadioButton.Location = New System.Drawing.Point(39, 101)
        Me.FedRadioButton.Name = "FedRadioButton"
        Me.FedRadioButton.Size = New System.Drawing.Size(76, 20)
        Me.FedRadioButton.TabIndex = 2
        Me.FedRadioButton.TabStop = True
        Me.FedRadioButton.Text = "Division"
        Me.FedRadioButton.UseVisualStyleBackColor = True
        '
        'ClubRadioButton
        '
        Me.ClubRadioButton.AutoSize = True
        Me.ClubRadioButton.Location = New System.Drawing.Point(39, 68)
        Me.ClubRadioButton.Name = "ClubRadioButton"
        Me.ClubRadioButton.Size = New System.Drawing.Size(55, 20)
        Me.ClubRadioButton.TabIndex = 1
        Me.ClubRadioButton.TabStop = True
        Me.ClubRadioButton.Text = "Club"
        Me.ClubRadioButton.UseVisualStyleBackColor = True
        '
        'UnionRadioButton
        '
        Me.UnionRadioButton.AutoSize = True
        Me.UnionRadioButton.Location = New System.Drawing.Point(39, 35)
        Me.UnionRadioButton.Name = "UnionRadioButton"
        Me.UnionRadioButton.Size = New System.Drawing.Size(63, 20)
        Me.UnionRadioButton.TabIndex = 0
        Me.UnionRadioButton.TabStop = True
        Me.UnionRadioButton.Text = "Union"
        Me.UnionRadioButton.UseVisualStyleBackColor = True
        '
        'AddSchemeButton
        '
        Me.AddSchemeButton.BackColor = System.Drawing.Color.SteelBlue
        Me.AddSchemeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddSchemeButton.ForeColor = System.Drawing.Color.White
        Me.AddSchemeButton.Location = New System.Drawing.Point(144, 543)
        Me.AddSchemeButton.Name = "AddSchemeButton"
        Me.AddSchemeButton.Size = New System.Drawing.Size(81, 28)
        Me.AddSchemeButton.TabIndex = 83
        Me.AddSchemeButton.Text = "Accept"
        Me.AddSchemeButton.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SingleBirdRadioButton)
        Me.GroupBox3.Controls.Add(Me.FirstBirdRadioButton)
        Me.GroupBox3.Controls.Add(Me.AllBirdRadioButton)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(26, 385)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(316, 142)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Select The Method of Calculation"
        '
        'SingleBirdRadioButton
        '
        Me.SingleBirdRadioButton.AutoSize = True
        Me.SingleBirdRadioButton.Location = New System.Drawing.Point(39, 105)
        Me.SingleBirdRadioButton.Name = "SingleBirdRadioButton"
        Me.SingleBirdRadioButton.Size = New System.Drawing.Size(97, 20)
        Me.SingleBirdRadioButton.TabIndex = 4
        Me.SingleBirdRadioButton.Text = "Single Bird"
        Me.SingleBirdRadioButton.UseVisualStyleBackColor = True
        '
        'FirstBirdRadioButton
        '
        Me.FirstBirdRadioButton.AutoSize = True
        Me.FirstBirdRadioButton.Location = New System.Drawing.Point(39, 72)
        Me.FirstBirdRadioButton.Name = "FirstBirdRadioButton"
        Me.FirstBirdRadioButton.Size = New System.Drawing.Size(73, 20)
        Me.FirstBirdRadioButton.TabIndex = 3
        Me.FirstBirdRadioButton.Text = "1st Bird"
        Me.FirstBirdRadioButton.UseVisualStyleBackColor = True
        '
        'AllBirdRadioButton
        '
        Me.AllBirdRadioButton.AutoSize = True
        Me.AllBirdRadioButton.Checked = True
        Me.AllBirdRadioButton.Location = New System.Drawing.Point(39, 39)
        Me.AllBirdRadioButton.Name = "AllBirdRadioButton"
        Me.AllBirdRadioButton.Size = New System.Drawing.Size(73, 20)
        Me.AllBirdRadioButton.TabIndex = 2
        Me.AllBirdRadioButton.TabStop = True
        Me.AllBirdRadioButton.Text = "All Bird"
        Me.AllBirdRadioButton.UseVisualStyleBackColor = True
        '
        'MaxPlacesTextBox
        '
        Me.MaxPlacesTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.MaxPlacesTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxPlacesTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxPlacesTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.MaxPlacesTextBox.Location = New System.Drawing.Point(162, 332)
        Me.MaxPlacesTextBox.Name = "MaxPlacesTextBox"
        Me.MaxPlacesTextBox.Size = New System.Drawing.Size(63, 22)
        Me.MaxPlacesTextBox.TabIndex = 1
        '
        'OrganisationComboBox
        '
        Me.OrganisationComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OrganisationComboBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrganisationComboBox.FormattingEnabled = True
        Me.OrganisationComboBox.Location = New System.Drawing.Point(26, 277)
        Me.OrganisationComboBox.Name = "OrganisationComboBox"
        Me.OrganisationComboBox.Size = New System.Drawing.Size(315, 24)
        Me.OrganisationComboBox.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.SchemesDataGridView)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(427, 52)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(558, 606)
        Me.GroupBox2.TabIndex = 65
        Me.GroupBox2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.SingleBirdRadioButton1)
        Me.Panel1.Controls.Add(Me.FirstBirdCountsRadioButton)
        Me.Panel1.Controls.Add(Me.AllBirdRadioButton1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.MaxPointsTextBox)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Me.OrganisationTextBox)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.DeleteSchemeButton)
        Me.Panel1.Location = New System.Drawing.Point(17, 405)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(523, 186)
        Me.Panel1.TabIndex = 89
        '
        'SingleBirdRadioButton1
        '
        Me.SingleBirdRadioButton1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SingleBirdRadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SchemesBindingSource, "SingleBird", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SingleBirdRadioButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleBirdRadioButton1.ForeColor = System.Drawing.Color.GreenYellow
        Me.SingleBirdRadioButton1.Location = New System.Drawing.Point(12, 140)
        Me.SingleBirdRadioButton1.Name = "SingleBirdRadioButton1"
        Me.SingleBirdRadioButton1.Size = New System.Drawing.Size(135, 24)
        Me.SingleBirdRadioButton1.TabIndex = 93
        Me.SingleBirdRadioButton1.TabStop = True
        Me.SingleBirdRadioButton1.Text = "Single Bird"
        Me.SingleBirdRadioButton1.UseVisualStyleBackColor = True
        '
        'FirstBirdCountsRadioButton
        '
        Me.FirstBirdCountsRadioButton.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FirstBirdCountsRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SchemesBindingSource, "FirstBirdCounts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FirstBirdCountsRadioButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstBirdCountsRadioButton.ForeColor = System.Drawing.Color.GreenYellow
        Me.FirstBirdCountsRadioButton.Location = New System.Drawing.Point(12, 116)
        Me.FirstBirdCountsRadioButton.Name = "FirstBirdCountsRadioButton"
        Me.FirstBirdCountsRadioButton.Size = New System.Drawing.Size(135, 24)
        Me.FirstBirdCountsRadioButton.TabIndex = 92
        Me.FirstBirdCountsRadioButton.TabStop = True
        Me.FirstBirdCountsRadioButton.Text = "1st Bird"
        Me.FirstBirdCountsRadioButton.UseVisualStyleBackColor = True
        '
        'AllBirdRadioButton1
        '
        Me.AllBirdRadioButton1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AllBirdRadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SchemesBindingSource, "AllBird", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AllBirdRadioButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllBirdRadioButton1.ForeColor = System.Drawing.Color.GreenYellow
        Me.AllBirdRadioButton1.Location = New System.Drawing.Point(12, 92)
        Me.AllBirdRadioButton1.Name = "AllBirdRadioButton1"
        Me.AllBirdRadioButton1.Size = New System.Drawing.Size(135, 24)
        Me.AllBirdRadioButton1.TabIndex = 91
        Me.AllBirdRadioButton1.TabStop = True
        Me.AllBirdRadioButton1.Text = "All Bird"
        Me.AllBirdRadioButton1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(377, 98)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 28)
        Me.Button2.TabIndex = 90
        Me.Button2.Text = "Accept Changes"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MaxPointsTextBox
        '
        Me.MaxPointsTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.MaxPointsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxPointsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchemesBindingSource, "MaxPoints", True))
        Me.MaxPointsTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxPointsTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.MaxPointsTextBox.Location = New System.Drawing.Point(135, 66)
        Me.MaxPointsTextBox.Name = "MaxPointsTextBox"
        Me.MaxPointsTextBox.Size = New System.Drawing.Size(62, 21)
        Me.MaxPointsTextBox.TabIndex = 88
        '
        'OrganisationTextBox
        '
        Me.OrganisationTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.OrganisationTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrganisationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchemesBindingSource, "Organisation", True))
        Me.OrganisationTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrganisationTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.OrganisationTextBox.Location = New System.Drawing.Point(135, 38)
        Me.OrganisationTextBox.Name = "OrganisationTextBox"
        Me.OrganisationTextBox.ReadOnly = True
        Me.OrganisationTextBox.Size = New System.Drawing.Size(352, 21)
        Me.OrganisationTextBox.TabIndex = 87
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(137, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(270, 16)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "Make Changes to Selected Points System"
        '
        'DeleteSchemeButton
        '
        Me.DeleteSchemeButton.BackColor = System.Drawing.Color.IndianRed
        Me.DeleteSchemeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteSchemeButton.Location = New System.Drawing.Point(377, 136)
        Me.DeleteSchemeButton.Name = "DeleteSchemeButton"
        Me.DeleteSchemeButton.Size = New System.Drawing.Size(110, 28)
        Me.DeleteSchemeButton.TabIndex = 84
        Me.DeleteSchemeButton.Text = "Delete Scheme"
        Me.DeleteSchemeButton.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(17, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(262, 18)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "Current Organisation Point Systems"
        '
        'SchemesTableAdapter
        '
        Me.SchemesTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.RaceResultsTableAdapter = Nothing
        Me.TableAdapterManager.SchemesTableAdapter = Me.SchemesTableAdapter
        Me.TableAdapterManager.UnionInfoTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VelriRel.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'UnionInfoBindingSource
        '
        Me.UnionInfoBindingSource.DataMember = "UnionInfo"
        Me.UnionInfoBindingSource.DataSource = Me.DataSet1
        '
        'UnionInfoTableAdapter
        '
        Me.UnionInfoTableAdapter.ClearBeforeFill = True
        '
        'ClubsBindingSource
        '
        Me.ClubsBindingSource.DataMember = "Clubs"
        Me.ClubsBindingSource.DataSource = Me.DataSet1
        '
        'ClubsTableAdapter
        '
        Me.ClubsTableAdapter.ClearBeforeFill = True
        '
        'CombinesBindingSource
        '
        Me.CombinesBindingSource.DataMember = "Combines"
        Me.CombinesBindingSource.DataSource = Me.DataSet1
        '
        'CombinesTableAdapter
        '
        Me.CombinesTableAdapter.ClearBeforeFill = True
        '
        'FederationsBindingSource
        '
        Me.FederationsBindingSource.DataMember = "Federations"
        Me.FederationsBindingSource.DataSource = Me.DataSet1
        '
        'FederationsTableAdapter
        '
        Me.FederationsTableAdapter.ClearBeforeFill = True
        '
        'Schemes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1012, 678)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Schemes"
        Me.Text = "Schemes"
        CType(Me.SchemesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchemesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CombinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FederationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As VelriRel.DataSet1
    Friend WithEvents SchemesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SchemesTableAdapter As VelriRel.DataSet1TableAdapters.SchemesTableAdapter
    Friend WithEvents TableAdapterManager As VelriRel.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents SchemesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MaxPlacesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrganisationComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DeleteSchemeButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents AddSchemeButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ClubRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents UnionRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CombineRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UnionInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnionInfoTableAdapter As VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter
    Friend WithEvents ClubsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClubsTableAdapter As VelriRel.DataSet1TableAdapters.ClubsTableAdapter
    Friend WithEvents CombinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CombinesTableAdapter As VelriRel.DataSet1TableAdapters.CombinesTableAdapter
    Friend WithEvents FederationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FederationsTableAdapter As VelriRel.DataSet1TableAdapters.FederationsTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OrganisationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaxPointsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SingleBirdRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FirstBirdRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AllBirdRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AllBirdRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents SingleBirdRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents FirstBirdCountsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AllBird As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SingleBird As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
