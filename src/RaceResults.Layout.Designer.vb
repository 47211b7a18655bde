Partial Class RaceResults
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataSet1 = New VelriRel.DataSet1
        Me.RaceProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceProgramTableAdapter = New VelriRel.DataSet1TableAdapters.RaceProgramTableAdapter
        Me.TableAdapterManager = New VelriRel.DataSet1TableAdapters.TableAdapterManager
        Me.RaceNameListBox = New System.Windows.Forms.ListBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ClubSpRadioButton = New System.Windows.Forms.RadioButton
        Me.Sp3RadioButton = New System.Windows.Forms.RadioButton
        Me.Sp2RadioButton = New System.Windows.Forms.RadioButton
        Me.Sp1RadioButton = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.CombineRadioButton = New System.Windows.Forms.RadioButton
        Me.FedRadioButton = New System.Windows.Forms.RadioButton
        Me.ClubRadioButton = New System.Windows.Forms.RadioButton
        Me.UnionRadioButton = New System.Windows.Forms.RadioButton
        Me.LeagueRadioButton = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PlacesToPrintTextBox = New System.Windows.Forms.TextBox
        Me.OrganisationComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.HiddenRaceNameTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.SpNameTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.NoBoardLoftsCheckBox = New System.Windows.Forms.CheckBox
        Me.LandscapeCheckBox = New System.Windows.Forms.CheckBox
        Me.CheckListCheckBox = New System.Windows.Forms.CheckBox
        Me.PrintReportButton = New System.Windows.Forms.Button
        Me.UnionInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnionInfoTableAdapter = New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter
        Me.ClubsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubsTableAdapter = New VelriRel.DataSet1TableAdapters.ClubsTableAdapter
        Me.FederationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FederationsTableAdapter = New VelriRel.DataSet1TableAdapters.FederationsTableAdapter
        Me.CombinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CombinesTableAdapter = New VelriRel.DataSet1TableAdapters.CombinesTableAdapter
        Me.RaceResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceResultsTableAdapter = New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter
        Me.ParticipantsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParticipantsTableAdapter = New VelriRel.DataSet1TableAdapters.ParticipantsTableAdapter
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.SanpoDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MembersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MembersTableAdapter = New VelriRel.DataSet1TableAdapters.MembersTableAdapter
        Me.TruckRaceNameListBox = New System.Windows.Forms.ListBox
        Me.TruckRaceProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TruckRaceProgramTableAdapter = New VelriRel.DataSet1TableAdapters.TruckRaceProgramTableAdapter
        Me.HiddenTruckRaceNameTextBox = New System.Windows.Forms.TextBox
        Me.HiddenTruckCategoryTextBox = New System.Windows.Forms.TextBox
        Me.HiddenTruckRace1TextBox = New System.Windows.Forms.TextBox
        Me.HiddenTruckRace2TextBox = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.TempRaceResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.SchemeComboBox = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FederationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CombinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParticipantsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.SanpoDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TruckRaceProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TempRaceResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SeaGreen
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(942, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 26)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = "Menu"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RaceProgramBindingSource
        '
        Me.RaceProgramBindingSource.DataMember = "RaceProgram"
        Me.RaceProgramBindingSource.DataSource = Me.DataSet1
        '
        'RaceProgramTableAdapter
        '
        Me.RaceProgramTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.RaceProgramTableAdapter = Me.RaceProgramTableAdapter
        Me.TableAdapterManager.RaceResultsTableAdapter = Nothing
        Me.TableAdapterManager.SchemesTableAdapter = Nothing
        Me.TableAdapterManager.UnionInfoTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VelriRel.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RaceNameListBox
        '
        Me.RaceNameListBox.DataSource = Me.RaceProgramBindingSource
        Me.RaceNameListBox.DisplayMember = "RaceName"
        Me.RaceNameListBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RaceNameListBox.ForeColor = System.Drawing.Color.Maroon
        Me.RaceNameListBox.FormattingEnabled = True
        Me.RaceNameListBox.ItemHeight = 16
        Me.RaceNameListBox.Location = New System.Drawing.Point(15, 28)
        Me.RaceNameListBox.Name = "RaceNameListBox"
        Me.RaceNameListBox.Size = New System.Drawing.Size(255, 548)
        Me.RaceNameListBox.TabIndex = 63
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ClubSpRadioButton)
        Me.GroupBox4.Controls.Add(Me.Sp3RadioButton)
        Me.GroupBox4.Controls.Add(Me.Sp2RadioButton)
        Me.GroupBox4.Controls.Add(Me.Sp1RadioButton)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.CombineRadioButton)
        Me.GroupBox4.Controls.Add(Me.FedRadioButton)
        Me.GroupBox4.Controls.Add(Me.ClubRadioButton)
        Me.GroupBox4.Controls.Add(Me.UnionRadioButton)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(627, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(359, 147)
        Me.GroupBox4.TabIndex = 85
        Me.GroupBox4.TabStop = False
        '
        'ClubSpRadioButton
        '
        Me.ClubSpRadioButton.AutoSize = True
        Me.ClubSpRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.ClubSpRadioButton.Location = New System.Drawing.Point(183, 118)
        Me.ClubSpRadioButton.Name = "ClubSpRadioButton"
        Me.ClubSpRadioButton.Size = New System.Drawing.Size(107, 20)
        Me.ClubSpRadioButton.TabIndex = 98
        Me.ClubSpRadioButton.TabStop = True
        Me.ClubSpRadioButton.Text = "Club Special"
        Me.ClubSpRadioButton.UseVisualStyleBackColor = True
        '
        'Sp3RadioButton
        '
        Me.Sp3RadioButton.AutoSize = True
        Me.Sp3RadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.Sp3RadioButton.Location = New System.Drawing.Point(183, 88)
        Me.Sp3RadioButton.Name = "Sp3RadioButton"
        Me.Sp3RadioButton.Size = New System.Drawing.Size(85, 20)
        Me.Sp3RadioButton.TabIndex = 96
        Me.Sp3RadioButton.TabStop = True
        Me.Sp3RadioButton.Text = "Special 3"
        Me.Sp3RadioButton.UseVisualStyleBackColor = True
        '
        'Sp2RadioButton
        '
        Me.Sp2RadioButton.AutoSize = True
        Me.Sp2RadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.Sp2RadioButton.Location = New System.Drawing.Point(183, 58)
        Me.Sp2RadioButton.Name = "Sp2RadioButton"
        Me.Sp2RadioButton.Size = New System.Drawing.Size(85, 20)
        Me.Sp2RadioButton.TabIndex = 95
        Me.Sp2RadioButton.TabStop = True
        Me.Sp2RadioButton.Text = "Special 2"
        Me.Sp2RadioButton.UseVisualStyleBackColor = True
        '
        'Sp1RadioButton
        '
        Me.Sp1RadioButton.AutoSize = True
        Me.Sp1RadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.Sp1RadioButton.Location = New System.Drawing.Point(183, 28)
        Me.Sp1RadioButton.Name = "Sp1RadioButton"
        Me.Sp1RadioButton.Size = New System.Drawing.Size(85, 20)
        Me.Sp1RadioButton.TabIndex = 94
        Me.Sp1RadioButton.TabStop = True
        Me.Sp1RadioButton.Text = "Special 1"
        Me.Sp1RadioButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(12, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(218, 16)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "Select the Organisation Category"
        '
        'CombineRadioButton
        '
        Me.CombineRadioButton.AutoSize = True
        Me.CombineRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.CombineRadioButton.Location = New System.Drawing.Point(25, 120)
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
        Me.FedRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.FedRadioButton.Location = New System.Drawing.Point(25, 89)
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
        Me.ClubRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.ClubRadioButton.Location = New System.Drawing.Point(25, 58)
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
        Me.UnionRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.UnionRadioButton.Location = New System.Drawing.Point(25, 27)
        Me.UnionRadioButton.Name = "UnionRadioButton"
        Me.UnionRadioButton.Size = New System.Drawing.Size(63, 20)
        Me.UnionRadioButton.TabIndex = 0
        Me.UnionRadioButton.TabStop = True
        Me.UnionRadioButton.Text = "Union"
        Me.UnionRadioButton.UseVisualStyleBackColor = True
        '
        'LeagueRadioButton
        '
        Me.LeagueRadioButton.AutoSize = True
        Me.LeagueRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeagueRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.LeagueRadioButton.Location = New System.Drawing.Point(25, 16)
        Me.LeagueRadioButton.Name = "LeagueRadioButton"
        Me.LeagueRadioButton.Size = New System.Drawing.Size(111, 20)
        Me.LeagueRadioButton.TabIndex = 4
        Me.LeagueRadioButton.TabStop = True
        Me.LeagueRadioButton.Text = "Use Schemes"
        Me.LeagueRadioButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(12, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(202, 16)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "Select The Organisation Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(22, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 16)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "Positions to Print"
        '
        'PlacesToPrintTextBox
        '
        Me.PlacesToPrintTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlacesToPrintTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlacesToPrintTextBox.Location = New System.Drawing.Point(149, 81)
        Me.PlacesToPrintTextBox.Name = "PlacesToPrintTextBox"
        Me.PlacesToPrintTextBox.Size = New System.Drawing.Size(35, 22)
        Me.PlacesToPrintTextBox.TabIndex = 88
        '
        'OrganisationComboBox
        '
        Me.OrganisationComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OrganisationComboBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrganisationComboBox.FormattingEnabled = True
        Me.OrganisationComboBox.Location = New System.Drawing.Point(25, 22)
        Me.OrganisationComboBox.Name = "OrganisationComboBox"
        Me.OrganisationComboBox.Size = New System.Drawing.Size(320, 24)
        Me.OrganisationComboBox.TabIndex = 87
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.RaceNameListBox)
        Me.GroupBox1.Controls.Add(Me.HiddenRaceNameTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(283, 608)
        Me.GroupBox1.TabIndex = 91
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(12, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "Select a Race"
        '
        'HiddenRaceNameTextBox
        '
        Me.HiddenRaceNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RaceProgramBindingSource, "RaceName", True))
        Me.HiddenRaceNameTextBox.Location = New System.Drawing.Point(172, 380)
        Me.HiddenRaceNameTextBox.Name = "HiddenRaceNameTextBox"
        Me.HiddenRaceNameTextBox.Size = New System.Drawing.Size(65, 20)
        Me.HiddenRaceNameTextBox.TabIndex = 95
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.OrganisationComboBox)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.SpNameTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(627, 191)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(359, 101)
        Me.GroupBox2.TabIndex = 92
        Me.GroupBox2.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(22, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 16)
        Me.Label7.TabIndex = 97
        Me.Label7.Text = "Special Name"
        '
        'SpNameTextBox
        '
        Me.SpNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpNameTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.SpNameTextBox.Location = New System.Drawing.Point(25, 66)
        Me.SpNameTextBox.Name = "SpNameTextBox"
        Me.SpNameTextBox.Size = New System.Drawing.Size(320, 22)
        Me.SpNameTextBox.TabIndex = 96
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.NoBoardLoftsCheckBox)
        Me.GroupBox5.Controls.Add(Me.LandscapeCheckBox)
        Me.GroupBox5.Controls.Add(Me.CheckListCheckBox)
        Me.GroupBox5.Controls.Add(Me.PrintReportButton)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.PlacesToPrintTextBox)
        Me.GroupBox5.Location = New System.Drawing.Point(627, 367)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(359, 111)
        Me.GroupBox5.TabIndex = 94
        Me.GroupBox5.TabStop = False
        '
        'NoBoardLoftsCheckBox
        '
        Me.NoBoardLoftsCheckBox.AutoSize = True
        Me.NoBoardLoftsCheckBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoBoardLoftsCheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.NoBoardLoftsCheckBox.Location = New System.Drawing.Point(25, 57)
        Me.NoBoardLoftsCheckBox.Name = "NoBoardLoftsCheckBox"
        Me.NoBoardLoftsCheckBox.Size = New System.Drawing.Size(243, 18)
        Me.NoBoardLoftsCheckBox.TabIndex = 94
        Me.NoBoardLoftsCheckBox.Text = "Print Lofts that did NOT make the board"
        Me.NoBoardLoftsCheckBox.UseVisualStyleBackColor = True
        '
        'LandscapeCheckBox
        '
        Me.LandscapeCheckBox.AutoSize = True
        Me.LandscapeCheckBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LandscapeCheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LandscapeCheckBox.Location = New System.Drawing.Point(25, 13)
        Me.LandscapeCheckBox.Name = "LandscapeCheckBox"
        Me.LandscapeCheckBox.Size = New System.Drawing.Size(246, 18)
        Me.LandscapeCheckBox.TabIndex = 93
        Me.LandscapeCheckBox.Text = "Print in Landscape Format for more info"
        Me.LandscapeCheckBox.UseVisualStyleBackColor = True
        '
        'CheckListCheckBox
        '
        Me.CheckListCheckBox.AutoSize = True
        Me.CheckListCheckBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckListCheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckListCheckBox.Location = New System.Drawing.Point(25, 34)
        Me.CheckListCheckBox.Name = "CheckListCheckBox"
        Me.CheckListCheckBox.Size = New System.Drawing.Size(116, 18)
        Me.CheckListCheckBox.TabIndex = 91
        Me.CheckListCheckBox.Text = "Print a Checklist"
        Me.CheckListCheckBox.UseVisualStyleBackColor = True
        Me.CheckListCheckBox.Visible = False
        '
        'PrintReportButton
        '
        Me.PrintReportButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintReportButton.Location = New System.Drawing.Point(249, 76)
        Me.PrintReportButton.Name = "PrintReportButton"
        Me.PrintReportButton.Size = New System.Drawing.Size(96, 30)
        Me.PrintReportButton.TabIndex = 90
        Me.PrintReportButton.Text = "Print Report"
        Me.PrintReportButton.UseVisualStyleBackColor = True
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
        'FederationsBindingSource
        '
        Me.FederationsBindingSource.DataMember = "Federations"
        Me.FederationsBindingSource.DataSource = Me.DataSet1
        '
        'FederationsTableAdapter
        '
        Me.FederationsTableAdapter.ClearBeforeFill = True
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
        'RaceResultsBindingSource
        '
        Me.RaceResultsBindingSource.DataMember = "RaceResults"
        Me.RaceResultsBindingSource.DataSource = Me.DataSet1
        '
        'RaceResultsTableAdapter
        '
        Me.RaceResultsTableAdapter.ClearBeforeFill = True
        '
        'ParticipantsBindingSource
        '
        Me.ParticipantsBindingSource.DataMember = "Participants"
        Me.ParticipantsBindingSource.DataSource = Me.DataSet1
        '
        'ParticipantsTableAdapter
        '
        Me.ParticipantsTableAdapter.ClearBeforeFill = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox3.Location = New System.Drawing.Point(627, 481)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(359, 167)
        Me.GroupBox3.TabIndex = 96
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Create Sanpo Race File"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(271, 61)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(74, 22)
        Me.TextBox5.TabIndex = 99
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label11.Location = New System.Drawing.Point(202, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 16)
        Me.Label11.TabIndex = 98
        Me.Label11.Text = "Liberated"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(91, 61)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(93, 22)
        Me.TextBox4.TabIndex = 97
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label10.Location = New System.Drawing.Point(6, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 16)
        Me.Label10.TabIndex = 96
        Me.Label10.Text = "Race Date"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RaceProgramBindingSource, "RaceName", True))
        Me.TextBox3.Location = New System.Drawing.Point(91, 28)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(254, 22)
        Me.TextBox3.TabIndex = 95
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label9.Location = New System.Drawing.Point(6, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 16)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "Race Code"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(91, 95)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(95, 22)
        Me.TextBox2.TabIndex = 93
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label8.Location = New System.Drawing.Point(6, 97)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 16)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "Members"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(271, 94)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(74, 22)
        Me.TextBox1.TabIndex = 91
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(202, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Birds"
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(91, 123)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(254, 25)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Create SANPO Race File"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SanpoDataBindingSource
        '
        Me.SanpoDataBindingSource.DataMember = "SanpoData"
        Me.SanpoDataBindingSource.DataSource = Me.DataSet1
        '
        'MembersBindingSource
        '
        Me.MembersBindingSource.DataMember = "Members"
        Me.MembersBindingSource.DataSource = Me.DataSet1
        '
        'MembersTableAdapter
        '
        Me.MembersTableAdapter.ClearBeforeFill = True
        '
        'TruckRaceNameListBox
        '
        Me.TruckRaceNameListBox.DataSource = Me.TruckRaceProgramBindingSource
        Me.TruckRaceNameListBox.DisplayMember = "RaceName"
        Me.TruckRaceNameListBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TruckRaceNameListBox.ForeColor = System.Drawing.Color.Maroon
        Me.TruckRaceNameListBox.FormattingEnabled = True
        Me.TruckRaceNameListBox.ItemHeight = 16
        Me.TruckRaceNameListBox.Location = New System.Drawing.Point(18, 28)
        Me.TruckRaceNameListBox.Name = "TruckRaceNameListBox"
        Me.TruckRaceNameListBox.Size = New System.Drawing.Size(255, 548)
        Me.TruckRaceNameListBox.TabIndex = 97
        '
        'TruckRaceProgramBindingSource
        '
        Me.TruckRaceProgramBindingSource.DataMember = "TruckRaceProgram"
        Me.TruckRaceProgramBindingSource.DataSource = Me.DataSet1
        '
        'TruckRaceProgramTableAdapter
        '
        Me.TruckRaceProgramTableAdapter.ClearBeforeFill = True
        '
        'HiddenTruckRaceNameTextBox
        '
        Me.HiddenTruckRaceNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TruckRaceProgramBindingSource, "RaceName", True))
        Me.HiddenTruckRaceNameTextBox.Location = New System.Drawing.Point(87, 147)
        Me.HiddenTruckRaceNameTextBox.Name = "HiddenTruckRaceNameTextBox"
        Me.HiddenTruckRaceNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HiddenTruckRaceNameTextBox.TabIndex = 99
        '
        'HiddenTruckCategoryTextBox
        '
        Me.HiddenTruckCategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TruckRaceProgramBindingSource, "Category", True))
        Me.HiddenTruckCategoryTextBox.Location = New System.Drawing.Point(87, 183)
        Me.HiddenTruckCategoryTextBox.Name = "HiddenTruckCategoryTextBox"
        Me.HiddenTruckCategoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HiddenTruckCategoryTextBox.TabIndex = 100
        '
        'HiddenTruckRace1TextBox
        '
        Me.HiddenTruckRace1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TruckRaceProgramBindingSource, "Race1", True))
        Me.HiddenTruckRace1TextBox.Location = New System.Drawing.Point(65, 176)
        Me.HiddenTruckRace1TextBox.Name = "HiddenTruckRace1TextBox"
        Me.HiddenTruckRace1TextBox.Size = New System.Drawing.Size(122, 20)
        Me.HiddenTruckRace1TextBox.TabIndex = 101
        '
        'HiddenTruckRace2TextBox
        '
        Me.HiddenTruckRace2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TruckRaceProgramBindingSource, "Race2", True))
        Me.HiddenTruckRace2TextBox.Location = New System.Drawing.Point(65, 209)
        Me.HiddenTruckRace2TextBox.Name = "HiddenTruckRace2TextBox"
        Me.HiddenTruckRace2TextBox.Size = New System.Drawing.Size(135, 20)
        Me.HiddenTruckRace2TextBox.TabIndex = 102
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.TruckRaceNameListBox)
        Me.GroupBox6.Controls.Add(Me.HiddenTruckRace2TextBox)
        Me.GroupBox6.Controls.Add(Me.HiddenTruckCategoryTextBox)
        Me.GroupBox6.Controls.Add(Me.HiddenTruckRaceNameTextBox)
        Me.GroupBox6.Controls.Add(Me.HiddenTruckRace1TextBox)
        Me.GroupBox6.Location = New System.Drawing.Point(316, 40)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(289, 608)
        Me.GroupBox6.TabIndex = 103
        Me.GroupBox6.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(15, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(134, 16)
        Me.Label12.TabIndex = 104
        Me.Label12.Text = "Select a Truck Race"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton1.Location = New System.Drawing.Point(12, 9)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(183, 20)
        Me.RadioButton1.TabIndex = 104
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Get Normal Race Results"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton2.Location = New System.Drawing.Point(237, 9)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(171, 20)
        Me.RadioButton2.TabIndex = 105
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Get Truck Race Results"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'TempRaceResultsBindingSource
        '
        Me.TempRaceResultsBindingSource.DataMember = "TempRaceResults"
        Me.TempRaceResultsBindingSource.DataSource = Me.DataSet1
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton3)
        Me.GroupBox7.Controls.Add(Me.SchemeComboBox)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.LeagueRadioButton)
        Me.GroupBox7.Location = New System.Drawing.Point(627, 297)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(359, 66)
        Me.GroupBox7.TabIndex = 106
        Me.GroupBox7.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton3.Location = New System.Drawing.Point(25, 41)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(147, 20)
        Me.RadioButton3.TabIndex = 96
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Do'nt Use Schemes"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'SchemeComboBox
        '
        Me.SchemeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SchemeComboBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SchemeComboBox.FormattingEnabled = True
        Me.SchemeComboBox.Location = New System.Drawing.Point(186, 16)
        Me.SchemeComboBox.Name = "SchemeComboBox"
        Me.SchemeComboBox.Size = New System.Drawing.Size(159, 24)
        Me.SchemeComboBox.TabIndex = 95
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(12, -2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 16)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "Select a Scheme"
        '
        'RaceResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1012, 678)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button1)
        Me.Name = "RaceResults"
        Me.Text = "RaceResults"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FederationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CombinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParticipantsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.SanpoDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TruckRaceProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.TempRaceResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
