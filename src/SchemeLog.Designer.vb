<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchemeLog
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TrainingRadioButton = New System.Windows.Forms.RadioButton()
        Me.YearlingRadioButton = New System.Windows.Forms.RadioButton()
        Me.OtherBirdsRadioButton = New System.Windows.Forms.RadioButton()
        Me.AllBirdsRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OrganisationComboBox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CombineRadioButton = New System.Windows.Forms.RadioButton()
        Me.FedRadioButton = New System.Windows.Forms.RadioButton()
        Me.ClubRadioButton = New System.Windows.Forms.RadioButton()
        Me.UnionRadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OverallRadioButton = New System.Windows.Forms.RadioButton()
        Me.LongRadioButton = New System.Windows.Forms.RadioButton()
        Me.MidRadioButton = New System.Windows.Forms.RadioButton()
        Me.ShortRadioButton = New System.Windows.Forms.RadioButton()
        Me.PrintLogButton = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BabyYearTextBox = New System.Windows.Forms.TextBox()
        Me.BabiesLogRadioButton = New System.Windows.Forms.RadioButton()
        Me.BirdsLogRadioButton = New System.Windows.Forms.RadioButton()
        Me.MembersLogRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PerRaceRadioButton = New System.Windows.Forms.RadioButton()
        Me.PerBirdRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.PrintCertificatesButton = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.SchemeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LeagueRadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.BirdsLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New VelriRel.DataSet1()
        Me.GetOverallLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SchemeLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceProgramTableAdapter = New VelriRel.DataSet1TableAdapters.RaceProgramTableAdapter()
        Me.TableAdapterManager = New VelriRel.DataSet1TableAdapters.TableAdapterManager()
        Me.RaceResultsTableAdapter = New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter()
        Me.RaceResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetSchemeLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SchemesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SchemesTableAdapter = New VelriRel.DataSet1TableAdapters.SchemesTableAdapter()
        Me.UnionInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnionInfoTableAdapter = New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter()
        Me.ClubsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubsTableAdapter = New VelriRel.DataSet1TableAdapters.ClubsTableAdapter()
        Me.CombinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CombinesTableAdapter = New VelriRel.DataSet1TableAdapters.CombinesTableAdapter()
        Me.FederationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FederationsTableAdapter = New VelriRel.DataSet1TableAdapters.FederationsTableAdapter()
        Me.MembersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MembersTableAdapter = New VelriRel.DataSet1TableAdapters.MembersTableAdapter()
        Me.BirdsOverallLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempRaceResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParticipantsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParticipantsTableAdapter = New VelriRel.DataSet1TableAdapters.ParticipantsTableAdapter()
        Me.TruckRaceProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TruckRaceProgramTableAdapter = New VelriRel.DataSet1TableAdapters.TruckRaceProgramTableAdapter()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.BirdsLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetOverallLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchemeLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetSchemeLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchemesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CombinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FederationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirdsOverallLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempRaceResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParticipantsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TruckRaceProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SeaGreen
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(949, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 26)
        Me.Button1.TabIndex = 62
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
        Me.Label1.Size = New System.Drawing.Size(107, 19)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "POINTS LOG"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TrainingRadioButton)
        Me.GroupBox3.Controls.Add(Me.YearlingRadioButton)
        Me.GroupBox3.Controls.Add(Me.OtherBirdsRadioButton)
        Me.GroupBox3.Controls.Add(Me.AllBirdsRadioButton)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(572, 290)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(291, 124)
        Me.GroupBox3.TabIndex = 96
        Me.GroupBox3.TabStop = False
        '
        'TrainingRadioButton
        '
        Me.TrainingRadioButton.AutoSize = True
        Me.TrainingRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrainingRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.TrainingRadioButton.Location = New System.Drawing.Point(49, 97)
        Me.TrainingRadioButton.Name = "TrainingRadioButton"
        Me.TrainingRadioButton.Size = New System.Drawing.Size(120, 20)
        Me.TrainingRadioButton.TabIndex = 98
        Me.TrainingRadioButton.Text = "Training Races"
        Me.TrainingRadioButton.UseVisualStyleBackColor = True
        '
        'YearlingRadioButton
        '
        Me.YearlingRadioButton.AutoSize = True
        Me.YearlingRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearlingRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.YearlingRadioButton.Location = New System.Drawing.Point(49, 71)
        Me.YearlingRadioButton.Name = "YearlingRadioButton"
        Me.YearlingRadioButton.Size = New System.Drawing.Size(120, 20)
        Me.YearlingRadioButton.TabIndex = 97
        Me.YearlingRadioButton.Text = "Yearling Races"
        Me.YearlingRadioButton.UseVisualStyleBackColor = True
        '
        'OtherBirdsRadioButton
        '
        Me.OtherBirdsRadioButton.AutoSize = True
        Me.OtherBirdsRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherBirdsRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.OtherBirdsRadioButton.Location = New System.Drawing.Point(49, 45)
        Me.OtherBirdsRadioButton.Name = "OtherBirdsRadioButton"
        Me.OtherBirdsRadioButton.Size = New System.Drawing.Size(102, 20)
        Me.OtherBirdsRadioButton.TabIndex = 96
        Me.OtherBirdsRadioButton.Text = "Open Races"
        Me.OtherBirdsRadioButton.UseVisualStyleBackColor = True
        '
        'AllBirdsRadioButton
        '
        Me.AllBirdsRadioButton.AutoSize = True
        Me.AllBirdsRadioButton.Checked = True
        Me.AllBirdsRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllBirdsRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.AllBirdsRadioButton.Location = New System.Drawing.Point(49, 19)
        Me.AllBirdsRadioButton.Name = "AllBirdsRadioButton"
        Me.AllBirdsRadioButton.Size = New System.Drawing.Size(85, 20)
        Me.AllBirdsRadioButton.TabIndex = 95
        Me.AllBirdsRadioButton.TabStop = True
        Me.AllBirdsRadioButton.Text = "All Races"
        Me.AllBirdsRadioButton.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(12, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(188, 16)
        Me.Label6.TabIndex = 94
        Me.Label6.Text = "6- Select The Race Category"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.OrganisationComboBox)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(171, 309)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(359, 82)
        Me.GroupBox2.TabIndex = 95
        Me.GroupBox2.TabStop = False
        '
        'OrganisationComboBox
        '
        Me.OrganisationComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OrganisationComboBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrganisationComboBox.FormattingEnabled = True
        Me.OrganisationComboBox.Location = New System.Drawing.Point(47, 31)
        Me.OrganisationComboBox.Name = "OrganisationComboBox"
        Me.OrganisationComboBox.Size = New System.Drawing.Size(298, 24)
        Me.OrganisationComboBox.TabIndex = 87
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(12, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(221, 16)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "3 - Select The Organisation Name"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.CombineRadioButton)
        Me.GroupBox4.Controls.Add(Me.FedRadioButton)
        Me.GroupBox4.Controls.Add(Me.ClubRadioButton)
        Me.GroupBox4.Controls.Add(Me.UnionRadioButton)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(171, 123)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(359, 174)
        Me.GroupBox4.TabIndex = 94
        Me.GroupBox4.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(12, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(237, 16)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "2 - Select the Organisation Category"
        '
        'CombineRadioButton
        '
        Me.CombineRadioButton.AutoSize = True
        Me.CombineRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.CombineRadioButton.Location = New System.Drawing.Point(47, 124)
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
        Me.FedRadioButton.Location = New System.Drawing.Point(47, 94)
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
        Me.ClubRadioButton.Location = New System.Drawing.Point(47, 64)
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
        Me.UnionRadioButton.Location = New System.Drawing.Point(47, 34)
        Me.UnionRadioButton.Name = "UnionRadioButton"
        Me.UnionRadioButton.Size = New System.Drawing.Size(63, 20)
        Me.UnionRadioButton.TabIndex = 0
        Me.UnionRadioButton.TabStop = True
        Me.UnionRadioButton.Text = "Union"
        Me.UnionRadioButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.OverallRadioButton)
        Me.GroupBox1.Controls.Add(Me.LongRadioButton)
        Me.GroupBox1.Controls.Add(Me.MidRadioButton)
        Me.GroupBox1.Controls.Add(Me.ShortRadioButton)
        Me.GroupBox1.Location = New System.Drawing.Point(572, 123)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(291, 152)
        Me.GroupBox1.TabIndex = 97
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(12, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(214, 16)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "5 - Select The Distance Category"
        '
        'OverallRadioButton
        '
        Me.OverallRadioButton.AutoSize = True
        Me.OverallRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverallRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.OverallRadioButton.Location = New System.Drawing.Point(48, 122)
        Me.OverallRadioButton.Name = "OverallRadioButton"
        Me.OverallRadioButton.Size = New System.Drawing.Size(72, 20)
        Me.OverallRadioButton.TabIndex = 3
        Me.OverallRadioButton.Text = "Overall"
        Me.OverallRadioButton.UseVisualStyleBackColor = True
        '
        'LongRadioButton
        '
        Me.LongRadioButton.AutoSize = True
        Me.LongRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LongRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.LongRadioButton.Location = New System.Drawing.Point(48, 90)
        Me.LongRadioButton.Name = "LongRadioButton"
        Me.LongRadioButton.Size = New System.Drawing.Size(116, 20)
        Me.LongRadioButton.TabIndex = 2
        Me.LongRadioButton.Text = "Long Distance"
        Me.LongRadioButton.UseVisualStyleBackColor = True
        '
        'MidRadioButton
        '
        Me.MidRadioButton.AutoSize = True
        Me.MidRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MidRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.MidRadioButton.Location = New System.Drawing.Point(48, 58)
        Me.MidRadioButton.Name = "MidRadioButton"
        Me.MidRadioButton.Size = New System.Drawing.Size(127, 20)
        Me.MidRadioButton.TabIndex = 1
        Me.MidRadioButton.Text = "Middle Distance"
        Me.MidRadioButton.UseVisualStyleBackColor = True
        '
        'ShortRadioButton
        '
        Me.ShortRadioButton.AutoSize = True
        Me.ShortRadioButton.Checked = True
        Me.ShortRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.ShortRadioButton.Location = New System.Drawing.Point(48, 26)
        Me.ShortRadioButton.Name = "ShortRadioButton"
        Me.ShortRadioButton.Size = New System.Drawing.Size(118, 20)
        Me.ShortRadioButton.TabIndex = 0
        Me.ShortRadioButton.TabStop = True
        Me.ShortRadioButton.Text = "Short Distance"
        Me.ShortRadioButton.UseVisualStyleBackColor = True
        '
        'PrintLogButton
        '
        Me.PrintLogButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintLogButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.PrintLogButton.Location = New System.Drawing.Point(81, 93)
        Me.PrintLogButton.Name = "PrintLogButton"
        Me.PrintLogButton.Size = New System.Drawing.Size(124, 31)
        Me.PrintLogButton.TabIndex = 98
        Me.PrintLogButton.Text = "Print Log"
        Me.PrintLogButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.BabyYearTextBox)
        Me.Panel1.Controls.Add(Me.BabiesLogRadioButton)
        Me.Panel1.Controls.Add(Me.BirdsLogRadioButton)
        Me.Panel1.Controls.Add(Me.MembersLogRadioButton)
        Me.Panel1.Controls.Add(Me.PrintLogButton)
        Me.Panel1.Location = New System.Drawing.Point(572, 500)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(291, 139)
        Me.Panel1.TabIndex = 99
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label8.Location = New System.Drawing.Point(167, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 16)
        Me.Label8.TabIndex = 103
        Me.Label8.Text = "Ring Year"
        Me.Label8.UseMnemonic = False
        '
        'BabyYearTextBox
        '
        Me.BabyYearTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BabyYearTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.BabyYearTextBox.Location = New System.Drawing.Point(242, 66)
        Me.BabyYearTextBox.MaxLength = 2
        Me.BabyYearTextBox.Name = "BabyYearTextBox"
        Me.BabyYearTextBox.Size = New System.Drawing.Size(25, 22)
        Me.BabyYearTextBox.TabIndex = 102
        '
        'BabiesLogRadioButton
        '
        Me.BabiesLogRadioButton.AutoSize = True
        Me.BabiesLogRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BabiesLogRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.BabiesLogRadioButton.Location = New System.Drawing.Point(46, 67)
        Me.BabiesLogRadioButton.Name = "BabiesLogRadioButton"
        Me.BabiesLogRadioButton.Size = New System.Drawing.Size(97, 20)
        Me.BabiesLogRadioButton.TabIndex = 101
        Me.BabiesLogRadioButton.Text = "Babies Log"
        Me.BabiesLogRadioButton.UseVisualStyleBackColor = True
        '
        'BirdsLogRadioButton
        '
        Me.BirdsLogRadioButton.AutoSize = True
        Me.BirdsLogRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BirdsLogRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.BirdsLogRadioButton.Location = New System.Drawing.Point(46, 39)
        Me.BirdsLogRadioButton.Name = "BirdsLogRadioButton"
        Me.BirdsLogRadioButton.Size = New System.Drawing.Size(86, 20)
        Me.BirdsLogRadioButton.TabIndex = 100
        Me.BirdsLogRadioButton.Text = "Birds Log"
        Me.BirdsLogRadioButton.UseVisualStyleBackColor = True
        '
        'MembersLogRadioButton
        '
        Me.MembersLogRadioButton.AutoSize = True
        Me.MembersLogRadioButton.Checked = True
        Me.MembersLogRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MembersLogRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.MembersLogRadioButton.Location = New System.Drawing.Point(46, 11)
        Me.MembersLogRadioButton.Name = "MembersLogRadioButton"
        Me.MembersLogRadioButton.Size = New System.Drawing.Size(112, 20)
        Me.MembersLogRadioButton.TabIndex = 99
        Me.MembersLogRadioButton.TabStop = True
        Me.MembersLogRadioButton.Text = "Members Log"
        Me.MembersLogRadioButton.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.PerRaceRadioButton)
        Me.Panel2.Controls.Add(Me.PerBirdRadioButton)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.NumericUpDown1)
        Me.Panel2.Controls.Add(Me.PrintCertificatesButton)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(171, 500)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(359, 139)
        Me.Panel2.TabIndex = 100
        '
        'PerRaceRadioButton
        '
        Me.PerRaceRadioButton.AutoSize = True
        Me.PerRaceRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerRaceRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.PerRaceRadioButton.Location = New System.Drawing.Point(208, 71)
        Me.PerRaceRadioButton.Name = "PerRaceRadioButton"
        Me.PerRaceRadioButton.Size = New System.Drawing.Size(113, 20)
        Me.PerRaceRadioButton.TabIndex = 103
        Me.PerRaceRadioButton.TabStop = True
        Me.PerRaceRadioButton.Text = "Sort per Race"
        Me.PerRaceRadioButton.UseVisualStyleBackColor = True
        '
        'PerBirdRadioButton
        '
        Me.PerBirdRadioButton.AutoSize = True
        Me.PerBirdRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerBirdRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.PerBirdRadioButton.Location = New System.Drawing.Point(55, 70)
        Me.PerBirdRadioButton.Name = "PerBirdRadioButton"
        Me.PerBirdRadioButton.Size = New System.Drawing.Size(107, 20)
        Me.PerBirdRadioButton.TabIndex = 102
        Me.PerBirdRadioButton.TabStop = True
        Me.PerBirdRadioButton.Text = "Sort per Bird"
        Me.PerBirdRadioButton.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(61, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 101
        Me.Label7.Text = "Up to Position"
        Me.Label7.UseMnemonic = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.DarkBlue
        Me.NumericUpDown1.Location = New System.Drawing.Point(159, 42)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(61, 22)
        Me.NumericUpDown1.TabIndex = 100
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrintCertificatesButton
        '
        Me.PrintCertificatesButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintCertificatesButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.PrintCertificatesButton.Location = New System.Drawing.Point(119, 93)
        Me.PrintCertificatesButton.Name = "PrintCertificatesButton"
        Me.PrintCertificatesButton.Size = New System.Drawing.Size(124, 31)
        Me.PrintCertificatesButton.TabIndex = 99
        Me.PrintCertificatesButton.Text = "Print Certificates"
        Me.PrintCertificatesButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(61, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(243, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Certificates (Select from 1 & 2 Above)"
        Me.Label4.UseMnemonic = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton2.Location = New System.Drawing.Point(51, 46)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(314, 20)
        Me.RadioButton2.TabIndex = 107
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Calculate Points based on Truck Race Results"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton1.Location = New System.Drawing.Point(51, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(326, 20)
        Me.RadioButton1.TabIndex = 106
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Calculate Points based on Normal Race Results"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.RadioButton2)
        Me.GroupBox5.Controls.Add(Me.RadioButton1)
        Me.GroupBox5.Location = New System.Drawing.Point(171, 29)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(692, 78)
        Me.GroupBox5.TabIndex = 108
        Me.GroupBox5.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(16, -2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(204, 16)
        Me.Label9.TabIndex = 108
        Me.Label9.Text = "1 - Select the Race Result Type"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton3)
        Me.GroupBox7.Controls.Add(Me.SchemeComboBox)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.LeagueRadioButton)
        Me.GroupBox7.Location = New System.Drawing.Point(171, 400)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(359, 90)
        Me.GroupBox7.TabIndex = 109
        Me.GroupBox7.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.DarkBlue
        Me.RadioButton3.Location = New System.Drawing.Point(25, 54)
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
        Me.SchemeComboBox.Location = New System.Drawing.Point(186, 29)
        Me.SchemeComboBox.Name = "SchemeComboBox"
        Me.SchemeComboBox.Size = New System.Drawing.Size(159, 24)
        Me.SchemeComboBox.TabIndex = 95
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(12, -2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 16)
        Me.Label10.TabIndex = 94
        Me.Label10.Text = "4 - Select a Scheme"
        '
        'LeagueRadioButton
        '
        Me.LeagueRadioButton.AutoSize = True
        Me.LeagueRadioButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeagueRadioButton.ForeColor = System.Drawing.Color.DarkBlue
        Me.LeagueRadioButton.Location = New System.Drawing.Point(25, 29)
        Me.LeagueRadioButton.Name = "LeagueRadioButton"
        Me.LeagueRadioButton.Size = New System.Drawing.Size(111, 20)
        Me.LeagueRadioButton.TabIndex = 4
        Me.LeagueRadioButton.TabStop = True
        Me.LeagueRadioButton.Text = "Use Schemes"
        Me.LeagueRadioButton.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button2)
        Me.GroupBox6.Controls.Add(Me.ComboBox1)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Location = New System.Drawing.Point(573, 428)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(289, 57)
        Me.GroupBox6.TabIndex = 110
        Me.GroupBox6.TabStop = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Button2.Location = New System.Drawing.Point(47, 21)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 31)
        Me.Button2.TabIndex = 99
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"", "North Route", "South Route", "East Route", "West Route"})
        Me.ComboBox1.Location = New System.Drawing.Point(113, 25)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 21)
        Me.ComboBox1.TabIndex = 96
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(11, -1)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 16)
        Me.Label11.TabIndex = 95
        Me.Label11.Text = "7- Select The Race Route"
        '
        'BirdsLogBindingSource
        '
        Me.BirdsLogBindingSource.DataMember = "BirdsLog"
        Me.BirdsLogBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetOverallLogBindingSource
        '
        Me.GetOverallLogBindingSource.DataMember = "GetOverallLog"
        Me.GetOverallLogBindingSource.DataSource = Me.DataSet1
        '
        'SchemeLogBindingSource
        '
        Me.SchemeLogBindingSource.DataMember = "SchemeLog"
        Me.SchemeLogBindingSource.DataSource = Me.DataSet1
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
        Me.TableAdapterManager.RaceResultsTableAdapter = Me.RaceResultsTableAdapter
        Me.TableAdapterManager.SchemesTableAdapter = Nothing
        Me.TableAdapterManager.UnionInfoTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VelriRel.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RaceResultsTableAdapter
        '
        Me.RaceResultsTableAdapter.ClearBeforeFill = True
        '
        'RaceResultsBindingSource
        '
        Me.RaceResultsBindingSource.DataMember = "RaceResults"
        Me.RaceResultsBindingSource.DataSource = Me.DataSet1
        '
        'GetSchemeLogBindingSource
        '
        Me.GetSchemeLogBindingSource.DataMember = "GetSchemeLog"
        Me.GetSchemeLogBindingSource.DataSource = Me.DataSet1
        '
        'SchemesBindingSource
        '
        Me.SchemesBindingSource.DataMember = "Schemes"
        Me.SchemesBindingSource.DataSource = Me.DataSet1
        '
        'SchemesTableAdapter
        '
        Me.SchemesTableAdapter.ClearBeforeFill = True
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
        'MembersBindingSource
        '
        Me.MembersBindingSource.DataMember = "Members"
        Me.MembersBindingSource.DataSource = Me.DataSet1
        '
        'MembersTableAdapter
        '
        Me.MembersTableAdapter.ClearBeforeFill = True
        '
        'BirdsOverallLogBindingSource
        '
        Me.BirdsOverallLogBindingSource.DataMember = "BirdsOverallLog"
        Me.BirdsOverallLogBindingSource.DataSource = Me.DataSet1
        '
        'TempRaceResultsBindingSource
        '
        Me.TempRaceResultsBindingSource.DataMember = "TempRaceResults"
        Me.TempRaceResultsBindingSource.DataSource = Me.DataSet1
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
        'TruckRaceProgramBindingSource
        '
        Me.TruckRaceProgramBindingSource.DataMember = "TruckRaceProgram"
        Me.TruckRaceProgramBindingSource.DataSource = Me.DataSet1
        '
        'TruckRaceProgramTableAdapter
        '
        Me.TruckRaceProgramTableAdapter.ClearBeforeFill = True
        '
        'SchemeLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1012, 678)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "SchemeLog"
        Me.Text = "SchemeLog"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.BirdsLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetOverallLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchemeLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetSchemeLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchemesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CombinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FederationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BirdsOverallLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempRaceResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParticipantsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TruckRaceProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
