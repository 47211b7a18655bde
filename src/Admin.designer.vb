<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Admin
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
        Dim UnionAbrevLabel As System.Windows.Forms.Label
        Dim SecPerHourLabel As System.Windows.Forms.Label
        Dim UnionNameLabel As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim ReleaseDTLabel As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim BirdClockDateLabel As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Pool1Label As System.Windows.Forms.Label
        Dim Pool2Label As System.Windows.Forms.Label
        Dim Pool3Label As System.Windows.Forms.Label
        Dim Pool4Label As System.Windows.Forms.Label
        Dim Pool5Label As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataSet1 = New VelriRel.DataSet1
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.UseNormalCasingCheckBox = New System.Windows.Forms.CheckBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Pool5TextBox = New System.Windows.Forms.TextBox
        Me.UnionInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pool4TextBox = New System.Windows.Forms.TextBox
        Me.Pool3TextBox = New System.Windows.Forms.TextBox
        Me.Pool2TextBox = New System.Windows.Forms.TextBox
        Me.Pool1TextBox = New System.Windows.Forms.TextBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Button4 = New System.Windows.Forms.Button
        Me.MinBeforeSunriseTextBox = New System.Windows.Forms.TextBox
        Me.MinAfterSunsetTextBox = New System.Windows.Forms.TextBox
        Me.DarkHoursLongTextBox = New System.Windows.Forms.TextBox
        Me.DarkHoursLatTextBox = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.UnionAbrevTextBox = New System.Windows.Forms.TextBox
        Me.AcceptUnionButton = New System.Windows.Forms.Button
        Me.SecPerHourTextBox = New System.Windows.Forms.TextBox
        Me.UnionNameTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.DeleteAllResultsButton = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ExportToFileButton = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TableAdapterManager = New VelriRel.DataSet1TableAdapters.TableAdapterManager
        Me.UnionInfoTableAdapter = New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter
        Me.RaceResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceResultsTableAdapter = New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter
        Me.ClockDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClockDetailTableAdapter = New VelriRel.DataSet1TableAdapters.ClockDetailTableAdapter
        Me.ParticipantsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParticipantsTableAdapter = New VelriRel.DataSet1TableAdapters.ParticipantsTableAdapter
        Me.BirdsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BirdsTableAdapter = New VelriRel.DataSet1TableAdapters.BirdsTableAdapter
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ClubNameComboBox = New System.Windows.Forms.ComboBox
        Me.RaceNameComboBox = New System.Windows.Forms.ComboBox
        Me.RaceProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.RaceProgramTableAdapter = New VelriRel.DataSet1TableAdapters.RaceProgramTableAdapter
        Me.ClubsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubsTableAdapter = New VelriRel.DataSet1TableAdapters.ClubsTableAdapter
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.DarkSecondsTxt = New System.Windows.Forms.TextBox
        Me.DarkMinutesTxt = New System.Windows.Forms.TextBox
        Me.DarkHoursTxt = New System.Windows.Forms.TextBox
        Me.BirdClockDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.LibSecondsTxt = New System.Windows.Forms.TextBox
        Me.LibMinutesTxt = New System.Windows.Forms.TextBox
        Me.LibHoursTxt = New System.Windows.Forms.TextBox
        Me.ReleaseDTDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.HiddenRacePointTextBox = New System.Windows.Forms.TextBox
        Me.RacePointsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RacePointsTableAdapter = New VelriRel.DataSet1TableAdapters.RacePointsTableAdapter
        Me.MembersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MembersTableAdapter = New VelriRel.DataSet1TableAdapters.MembersTableAdapter
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        UnionAbrevLabel = New System.Windows.Forms.Label
        SecPerHourLabel = New System.Windows.Forms.Label
        UnionNameLabel = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        ReleaseDTLabel = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        BirdClockDateLabel = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Pool1Label = New System.Windows.Forms.Label
        Pool2Label = New System.Windows.Forms.Label
        Pool3Label = New System.Windows.Forms.Label
        Pool4Label = New System.Windows.Forms.Label
        Pool5Label = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClockDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParticipantsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirdsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.RacePointsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UnionAbrevLabel
        '
        UnionAbrevLabel.AutoSize = True
        UnionAbrevLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UnionAbrevLabel.ForeColor = System.Drawing.Color.MidnightBlue
        UnionAbrevLabel.Location = New System.Drawing.Point(22, 53)
        UnionAbrevLabel.Name = "UnionAbrevLabel"
        UnionAbrevLabel.Size = New System.Drawing.Size(78, 15)
        UnionAbrevLabel.TabIndex = 64
        UnionAbrevLabel.Text = "Union Abrev:"
        '
        'SecPerHourLabel
        '
        SecPerHourLabel.AutoSize = True
        SecPerHourLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SecPerHourLabel.ForeColor = System.Drawing.Color.MidnightBlue
        SecPerHourLabel.Location = New System.Drawing.Point(22, 83)
        SecPerHourLabel.Name = "SecPerHourLabel"
        SecPerHourLabel.Size = New System.Drawing.Size(267, 15)
        SecPerHourLabel.TabIndex = 62
        SecPerHourLabel.Text = "Seconds Per Hour Allowed For Clock Variation"
        '
        'UnionNameLabel
        '
        UnionNameLabel.AutoSize = True
        UnionNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UnionNameLabel.ForeColor = System.Drawing.Color.MidnightBlue
        UnionNameLabel.Location = New System.Drawing.Point(22, 25)
        UnionNameLabel.Name = "UnionNameLabel"
        UnionNameLabel.Size = New System.Drawing.Size(78, 15)
        UnionNameLabel.TabIndex = 61
        UnionNameLabel.Text = "Union Name:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Label10.Location = New System.Drawing.Point(21, 31)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(399, 45)
        Label10.TabIndex = 68
        Label10.Text = "This action will Permanetly DELETE all the Race Results and Bird Data" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please ensure " & _
            "that a Backup of the Complete Database is available"
        Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Label14.Location = New System.Drawing.Point(22, 33)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(127, 15)
        Label14.TabIndex = 80
        Label14.Text = "Backup To Flashdrive"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Label4.Location = New System.Drawing.Point(44, 39)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(75, 15)
        Label4.TabIndex = 87
        Label4.Text = "Select Race"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Label5.Location = New System.Drawing.Point(44, 74)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(71, 15)
        Label5.TabIndex = 88
        Label5.Text = "Select Club"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Label7.Location = New System.Drawing.Point(23, 34)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(70, 14)
        Label7.TabIndex = 89
        Label7.Text = "Select Race"
        '
        'ReleaseDTLabel
        '
        ReleaseDTLabel.AutoSize = True
        ReleaseDTLabel.ForeColor = System.Drawing.Color.MediumBlue
        ReleaseDTLabel.Location = New System.Drawing.Point(23, 66)
        ReleaseDTLabel.Name = "ReleaseDTLabel"
        ReleaseDTLabel.Size = New System.Drawing.Size(53, 13)
        ReleaseDTLabel.TabIndex = 91
        ReleaseDTLabel.Text = "Liberation"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.ForeColor = System.Drawing.Color.MediumBlue
        Label8.Location = New System.Drawing.Point(25, 198)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(61, 13)
        Label8.TabIndex = 100
        Label8.Text = "Dark Hours"
        '
        'BirdClockDateLabel
        '
        BirdClockDateLabel.AutoSize = True
        BirdClockDateLabel.ForeColor = System.Drawing.Color.MediumBlue
        BirdClockDateLabel.Location = New System.Drawing.Point(23, 150)
        BirdClockDateLabel.Name = "BirdClockDateLabel"
        BirdClockDateLabel.Size = New System.Drawing.Size(56, 13)
        BirdClockDateLabel.TabIndex = 95
        BirdClockDateLabel.Text = "Clock Day"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.Firebrick
        Label13.Location = New System.Drawing.Point(22, 138)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(168, 15)
        Label13.TabIndex = 69
        Label13.Text = "Sun Rise / Sun Set Location :"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Label15.Location = New System.Drawing.Point(22, 164)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(131, 15)
        Label15.TabIndex = 70
        Label15.Text = "Lat   (Minus for South)"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.MidnightBlue
        Label16.Location = New System.Drawing.Point(22, 190)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(138, 15)
        Label16.TabIndex = 71
        Label16.Text = "Long   (Minus for West)"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.Firebrick
        Label19.Location = New System.Drawing.Point(22, 242)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(143, 15)
        Label19.TabIndex = 74
        Label19.Text = "Race Closing / Opening :"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.Color.MidnightBlue
        Label20.Location = New System.Drawing.Point(22, 269)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(78, 15)
        Label20.TabIndex = 77
        Label20.Text = "Races Close"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.ForeColor = System.Drawing.Color.MidnightBlue
        Label21.Location = New System.Drawing.Point(22, 296)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(76, 15)
        Label21.TabIndex = 78
        Label21.Text = "Races Open"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.ForeColor = System.Drawing.Color.MidnightBlue
        Label22.Location = New System.Drawing.Point(137, 269)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(126, 15)
        Label22.TabIndex = 79
        Label22.Text = "Minutes After Sunset"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.ForeColor = System.Drawing.Color.MidnightBlue
        Label23.Location = New System.Drawing.Point(137, 296)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(140, 15)
        Label23.TabIndex = 80
        Label23.Text = "Minutes Before Sunrise"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.ForeColor = System.Drawing.Color.MidnightBlue
        Label24.Location = New System.Drawing.Point(22, 216)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(104, 15)
        Label24.TabIndex = 82
        Label24.Text = "Time Zone:    UTC"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.Firebrick
        Label17.Location = New System.Drawing.Point(340, 138)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(85, 15)
        Label17.TabIndex = 86
        Label17.Text = "Pool Settings:"
        '
        'Pool1Label
        '
        Pool1Label.AutoSize = True
        Pool1Label.ForeColor = System.Drawing.Color.MidnightBlue
        Pool1Label.Location = New System.Drawing.Point(6, 15)
        Pool1Label.Name = "Pool1Label"
        Pool1Label.Size = New System.Drawing.Size(40, 13)
        Pool1Label.TabIndex = 0
        Pool1Label.Text = "Pool 1:"
        '
        'Pool2Label
        '
        Pool2Label.AutoSize = True
        Pool2Label.ForeColor = System.Drawing.Color.MidnightBlue
        Pool2Label.Location = New System.Drawing.Point(6, 42)
        Pool2Label.Name = "Pool2Label"
        Pool2Label.Size = New System.Drawing.Size(40, 13)
        Pool2Label.TabIndex = 2
        Pool2Label.Text = "Pool 2:"
        '
        'Pool3Label
        '
        Pool3Label.AutoSize = True
        Pool3Label.ForeColor = System.Drawing.Color.MidnightBlue
        Pool3Label.Location = New System.Drawing.Point(6, 69)
        Pool3Label.Name = "Pool3Label"
        Pool3Label.Size = New System.Drawing.Size(40, 13)
        Pool3Label.TabIndex = 4
        Pool3Label.Text = "Pool 3:"
        '
        'Pool4Label
        '
        Pool4Label.AutoSize = True
        Pool4Label.ForeColor = System.Drawing.Color.MidnightBlue
        Pool4Label.Location = New System.Drawing.Point(6, 96)
        Pool4Label.Name = "Pool4Label"
        Pool4Label.Size = New System.Drawing.Size(40, 13)
        Pool4Label.TabIndex = 6
        Pool4Label.Text = "Pool 4:"
        '
        'Pool5Label
        '
        Pool5Label.AutoSize = True
        Pool5Label.ForeColor = System.Drawing.Color.MidnightBlue
        Pool5Label.Location = New System.Drawing.Point(6, 123)
        Pool5Label.Name = "Pool5Label"
        Pool5Label.Size = New System.Drawing.Size(40, 13)
        Pool5Label.TabIndex = 8
        Pool5Label.Text = "Pool 5:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.MidnightBlue
        Label18.Location = New System.Drawing.Point(22, 110)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(208, 15)
        Label18.TabIndex = 88
        Label18.Text = "Use Normal casing for Race Names"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SeaGreen
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(949, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 26)
        Me.Button1.TabIndex = 10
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
        Me.Label1.Size = New System.Drawing.Size(130, 19)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "SYSTEM ADMIN"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.UseNormalCasingCheckBox)
        Me.GroupBox2.Controls.Add(Label18)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Label17)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Label24)
        Me.GroupBox2.Controls.Add(Label23)
        Me.GroupBox2.Controls.Add(Label22)
        Me.GroupBox2.Controls.Add(Label21)
        Me.GroupBox2.Controls.Add(Label20)
        Me.GroupBox2.Controls.Add(Me.MinBeforeSunriseTextBox)
        Me.GroupBox2.Controls.Add(Me.MinAfterSunsetTextBox)
        Me.GroupBox2.Controls.Add(Label19)
        Me.GroupBox2.Controls.Add(Label16)
        Me.GroupBox2.Controls.Add(Label15)
        Me.GroupBox2.Controls.Add(Label13)
        Me.GroupBox2.Controls.Add(Me.DarkHoursLongTextBox)
        Me.GroupBox2.Controls.Add(Me.DarkHoursLatTextBox)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(UnionAbrevLabel)
        Me.GroupBox2.Controls.Add(Me.UnionAbrevTextBox)
        Me.GroupBox2.Controls.Add(Me.AcceptUnionButton)
        Me.GroupBox2.Controls.Add(SecPerHourLabel)
        Me.GroupBox2.Controls.Add(Me.SecPerHourTextBox)
        Me.GroupBox2.Controls.Add(UnionNameLabel)
        Me.GroupBox2.Controls.Add(Me.UnionNameTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 52)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(498, 365)
        Me.GroupBox2.TabIndex = 65
        Me.GroupBox2.TabStop = False
        '
        'UseNormalCasingCheckBox
        '
        Me.UseNormalCasingCheckBox.AutoSize = True
        Me.UseNormalCasingCheckBox.Location = New System.Drawing.Point(236, 111)
        Me.UseNormalCasingCheckBox.Name = "UseNormalCasingCheckBox"
        Me.UseNormalCasingCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.UseNormalCasingCheckBox.TabIndex = 89
        Me.UseNormalCasingCheckBox.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(320, 49)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(140, 23)
        Me.Button5.TabIndex = 87
        Me.Button5.Text = "Change Union Name"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Pool5Label)
        Me.Panel1.Controls.Add(Me.Pool5TextBox)
        Me.Panel1.Controls.Add(Pool4Label)
        Me.Panel1.Controls.Add(Me.Pool4TextBox)
        Me.Panel1.Controls.Add(Pool3Label)
        Me.Panel1.Controls.Add(Me.Pool3TextBox)
        Me.Panel1.Controls.Add(Pool2Label)
        Me.Panel1.Controls.Add(Me.Pool2TextBox)
        Me.Panel1.Controls.Add(Pool1Label)
        Me.Panel1.Controls.Add(Me.Pool1TextBox)
        Me.Panel1.Location = New System.Drawing.Point(343, 159)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(133, 155)
        Me.Panel1.TabIndex = 85
        '
        'Pool5TextBox
        '
        Me.Pool5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "Pool5", True))
        Me.Pool5TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pool5TextBox.Location = New System.Drawing.Point(52, 119)
        Me.Pool5TextBox.MaxLength = 3
        Me.Pool5TextBox.Name = "Pool5TextBox"
        Me.Pool5TextBox.Size = New System.Drawing.Size(52, 21)
        Me.Pool5TextBox.TabIndex = 9
        '
        'UnionInfoBindingSource
        '
        Me.UnionInfoBindingSource.DataMember = "UnionInfo"
        Me.UnionInfoBindingSource.DataSource = Me.DataSet1
        '
        'Pool4TextBox
        '
        Me.Pool4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "Pool4", True))
        Me.Pool4TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pool4TextBox.Location = New System.Drawing.Point(52, 92)
        Me.Pool4TextBox.MaxLength = 3
        Me.Pool4TextBox.Name = "Pool4TextBox"
        Me.Pool4TextBox.Size = New System.Drawing.Size(52, 21)
        Me.Pool4TextBox.TabIndex = 7
        '
        'Pool3TextBox
        '
        Me.Pool3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "Pool3", True))
        Me.Pool3TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pool3TextBox.Location = New System.Drawing.Point(52, 65)
        Me.Pool3TextBox.MaxLength = 3
        Me.Pool3TextBox.Name = "Pool3TextBox"
        Me.Pool3TextBox.Size = New System.Drawing.Size(52, 21)
        Me.Pool3TextBox.TabIndex = 5
        '
        'Pool2TextBox
        '
        Me.Pool2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "Pool2", True))
        Me.Pool2TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pool2TextBox.Location = New System.Drawing.Point(52, 38)
        Me.Pool2TextBox.MaxLength = 3
        Me.Pool2TextBox.Name = "Pool2TextBox"
        Me.Pool2TextBox.Size = New System.Drawing.Size(52, 21)
        Me.Pool2TextBox.TabIndex = 3
        '
        'Pool1TextBox
        '
        Me.Pool1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "Pool1", True))
        Me.Pool1TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pool1TextBox.Location = New System.Drawing.Point(52, 11)
        Me.Pool1TextBox.MaxLength = 3
        Me.Pool1TextBox.Name = "Pool1TextBox"
        Me.Pool1TextBox.Size = New System.Drawing.Size(52, 21)
        Me.Pool1TextBox.TabIndex = 1
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.Azure
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UnionInfoBindingSource, "UTCtime", True))
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.DarkBlue
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.NumericUpDown1.Location = New System.Drawing.Point(164, 215)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {13, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown1.TabIndex = 84
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(229, 213)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 23)
        Me.Button4.TabIndex = 83
        Me.Button4.Text = "Test"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'MinBeforeSunriseTextBox
        '
        Me.MinBeforeSunriseTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.MinBeforeSunriseTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinBeforeSunriseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "MinBeforeSunrise", True))
        Me.MinBeforeSunriseTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinBeforeSunriseTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.MinBeforeSunriseTextBox.Location = New System.Drawing.Point(106, 294)
        Me.MinBeforeSunriseTextBox.MaxLength = 3
        Me.MinBeforeSunriseTextBox.Name = "MinBeforeSunriseTextBox"
        Me.MinBeforeSunriseTextBox.Size = New System.Drawing.Size(30, 21)
        Me.MinBeforeSunriseTextBox.TabIndex = 76
        '
        'MinAfterSunsetTextBox
        '
        Me.MinAfterSunsetTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.MinAfterSunsetTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinAfterSunsetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "MinAfterSunset", True))
        Me.MinAfterSunsetTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinAfterSunsetTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.MinAfterSunsetTextBox.Location = New System.Drawing.Point(106, 267)
        Me.MinAfterSunsetTextBox.MaxLength = 3
        Me.MinAfterSunsetTextBox.Name = "MinAfterSunsetTextBox"
        Me.MinAfterSunsetTextBox.Size = New System.Drawing.Size(30, 21)
        Me.MinAfterSunsetTextBox.TabIndex = 75
        '
        'DarkHoursLongTextBox
        '
        Me.DarkHoursLongTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.DarkHoursLongTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkHoursLongTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "DarkHoursLong", True))
        Me.DarkHoursLongTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DarkHoursLongTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.DarkHoursLongTextBox.Location = New System.Drawing.Point(164, 188)
        Me.DarkHoursLongTextBox.MaxLength = 10
        Me.DarkHoursLongTextBox.Name = "DarkHoursLongTextBox"
        Me.DarkHoursLongTextBox.Size = New System.Drawing.Size(80, 21)
        Me.DarkHoursLongTextBox.TabIndex = 68
        '
        'DarkHoursLatTextBox
        '
        Me.DarkHoursLatTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.DarkHoursLatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkHoursLatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "DarkHoursLat", True))
        Me.DarkHoursLatTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DarkHoursLatTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.DarkHoursLatTextBox.Location = New System.Drawing.Point(164, 159)
        Me.DarkHoursLatTextBox.MaxLength = 10
        Me.DarkHoursLatTextBox.Name = "DarkHoursLatTextBox"
        Me.DarkHoursLatTextBox.Size = New System.Drawing.Size(80, 21)
        Me.DarkHoursLatTextBox.TabIndex = 67
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(14, -1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 18)
        Me.Label12.TabIndex = 66
        Me.Label12.Text = "Union Info"
        '
        'UnionAbrevTextBox
        '
        Me.UnionAbrevTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.UnionAbrevTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnionAbrevTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "UnionAbrev", True))
        Me.UnionAbrevTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnionAbrevTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.UnionAbrevTextBox.Location = New System.Drawing.Point(106, 51)
        Me.UnionAbrevTextBox.Name = "UnionAbrevTextBox"
        Me.UnionAbrevTextBox.ReadOnly = True
        Me.UnionAbrevTextBox.Size = New System.Drawing.Size(113, 21)
        Me.UnionAbrevTextBox.TabIndex = 65
        '
        'AcceptUnionButton
        '
        Me.AcceptUnionButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.AcceptUnionButton.Location = New System.Drawing.Point(213, 326)
        Me.AcceptUnionButton.Name = "AcceptUnionButton"
        Me.AcceptUnionButton.Size = New System.Drawing.Size(72, 26)
        Me.AcceptUnionButton.TabIndex = 64
        Me.AcceptUnionButton.Text = "Accept"
        Me.AcceptUnionButton.UseVisualStyleBackColor = False
        '
        'SecPerHourTextBox
        '
        Me.SecPerHourTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.SecPerHourTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecPerHourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "SecPerHour", True))
        Me.SecPerHourTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecPerHourTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.SecPerHourTextBox.Location = New System.Drawing.Point(303, 81)
        Me.SecPerHourTextBox.Name = "SecPerHourTextBox"
        Me.SecPerHourTextBox.Size = New System.Drawing.Size(42, 21)
        Me.SecPerHourTextBox.TabIndex = 63
        '
        'UnionNameTextBox
        '
        Me.UnionNameTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.UnionNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnionNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "UnionName", True))
        Me.UnionNameTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnionNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.UnionNameTextBox.Location = New System.Drawing.Point(106, 23)
        Me.UnionNameTextBox.Name = "UnionNameTextBox"
        Me.UnionNameTextBox.ReadOnly = True
        Me.UnionNameTextBox.Size = New System.Drawing.Size(354, 21)
        Me.UnionNameTextBox.TabIndex = 62
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DeleteAllResultsButton)
        Me.GroupBox3.Controls.Add(Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Location = New System.Drawing.Point(552, 52)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(441, 125)
        Me.GroupBox3.TabIndex = 66
        Me.GroupBox3.TabStop = False
        '
        'DeleteAllResultsButton
        '
        Me.DeleteAllResultsButton.Location = New System.Drawing.Point(125, 91)
        Me.DeleteAllResultsButton.Name = "DeleteAllResultsButton"
        Me.DeleteAllResultsButton.Size = New System.Drawing.Size(203, 23)
        Me.DeleteAllResultsButton.TabIndex = 69
        Me.DeleteAllResultsButton.Text = "Delete All Race Results and Bird Data"
        Me.DeleteAllResultsButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(14, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(375, 18)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = "Delete All Race Results and Bird Data (New Season)"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 526)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(285, 135)
        Me.GroupBox4.TabIndex = 67
        Me.GroupBox4.TabStop = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = My.Resources.Resources.Network_Internet
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button2.Location = New System.Drawing.Point(33, 23)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(226, 50)
        Me.Button2.TabIndex = 69
        Me.Button2.Text = "Upload To Webserver"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.UPload_00
        Me.PictureBox1.Location = New System.Drawing.Point(6, 71)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(274, 61)
        Me.PictureBox1.TabIndex = 70
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(14, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 18)
        Me.Label11.TabIndex = 68
        Me.Label11.Text = "Upload Complete Database"
        '
        'ExportToFileButton
        '
        Me.ExportToFileButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportToFileButton.Location = New System.Drawing.Point(106, 62)
        Me.ExportToFileButton.Name = "ExportToFileButton"
        Me.ExportToFileButton.Size = New System.Drawing.Size(75, 24)
        Me.ExportToFileButton.TabIndex = 76
        Me.ExportToFileButton.Text = "BackUp"
        Me.ExportToFileButton.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(183, 29)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(75, 24)
        Me.ComboBox1.TabIndex = 77
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BirdsTableAdapter = Nothing
        Me.TableAdapterManager.ClockDetailTableAdapter = Nothing
        Me.TableAdapterManager.ClubsTableAdapter = Nothing
        Me.TableAdapterManager.CombinesTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.FederationsTableAdapter = Nothing
        Me.TableAdapterManager.MembersTableAdapter = Nothing
        Me.TableAdapterManager.ParticipantsTableAdapter = Nothing
        Me.TableAdapterManager.RacePointsTableAdapter = Nothing
        Me.TableAdapterManager.RaceProgramTableAdapter = Nothing
        Me.TableAdapterManager.RaceResultsTableAdapter = Nothing
        Me.TableAdapterManager.SchemesTableAdapter = Nothing
        Me.TableAdapterManager.UnionInfoTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VelriRel.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'UnionInfoTableAdapter
        '
        Me.UnionInfoTableAdapter.ClearBeforeFill = True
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
        'ClockDetailBindingSource
        '
        Me.ClockDetailBindingSource.DataMember = "ClockDetail"
        Me.ClockDetailBindingSource.DataSource = Me.DataSet1
        '
        'ClockDetailTableAdapter
        '
        Me.ClockDetailTableAdapter.ClearBeforeFill = True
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
        'BirdsBindingSource
        '
        Me.BirdsBindingSource.DataMember = "Birds"
        Me.BirdsBindingSource.DataSource = Me.DataSet1
        '
        'BirdsTableAdapter
        '
        Me.BirdsTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Label14)
        Me.GroupBox1.Controls.Add(Me.ExportToFileButton)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 423)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(283, 96)
        Me.GroupBox1.TabIndex = 81
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(13, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 18)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Backup Complete Database"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Label5)
        Me.GroupBox5.Controls.Add(Label4)
        Me.GroupBox5.Controls.Add(Me.Button3)
        Me.GroupBox5.Controls.Add(Me.PictureBox2)
        Me.GroupBox5.Controls.Add(Me.ClubNameComboBox)
        Me.GroupBox5.Controls.Add(Me.RaceNameComboBox)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Location = New System.Drawing.Point(552, 190)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(441, 201)
        Me.GroupBox5.TabIndex = 82
        Me.GroupBox5.TabStop = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(177, 108)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(102, 27)
        Me.Button3.TabIndex = 86
        Me.Button3.Text = "Disqualify"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.UPload_00
        Me.PictureBox2.Location = New System.Drawing.Point(92, 135)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(284, 61)
        Me.PictureBox2.TabIndex = 85
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'ClubNameComboBox
        '
        Me.ClubNameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ClubNameComboBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClubNameComboBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.ClubNameComboBox.FormattingEnabled = True
        Me.ClubNameComboBox.Location = New System.Drawing.Point(125, 70)
        Me.ClubNameComboBox.Name = "ClubNameComboBox"
        Me.ClubNameComboBox.Size = New System.Drawing.Size(251, 24)
        Me.ClubNameComboBox.TabIndex = 84
        '
        'RaceNameComboBox
        '
        Me.RaceNameComboBox.DataSource = Me.RaceProgramBindingSource
        Me.RaceNameComboBox.DisplayMember = "RaceName"
        Me.RaceNameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RaceNameComboBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RaceNameComboBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.RaceNameComboBox.FormattingEnabled = True
        Me.RaceNameComboBox.Location = New System.Drawing.Point(125, 35)
        Me.RaceNameComboBox.Name = "RaceNameComboBox"
        Me.RaceNameComboBox.Size = New System.Drawing.Size(251, 24)
        Me.RaceNameComboBox.TabIndex = 83
        '
        'RaceProgramBindingSource
        '
        Me.RaceProgramBindingSource.DataMember = "RaceProgram"
        Me.RaceProgramBindingSource.DataSource = Me.DataSet1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(15, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(218, 18)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "Disqualify a Club From a Race"
        '
        'RaceProgramTableAdapter
        '
        Me.RaceProgramTableAdapter.ClearBeforeFill = True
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
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ListBox1)
        Me.GroupBox6.Controls.Add(Me.Button7)
        Me.GroupBox6.Controls.Add(Label8)
        Me.GroupBox6.Controls.Add(Me.DarkSecondsTxt)
        Me.GroupBox6.Controls.Add(Me.DarkMinutesTxt)
        Me.GroupBox6.Controls.Add(Me.DarkHoursTxt)
        Me.GroupBox6.Controls.Add(BirdClockDateLabel)
        Me.GroupBox6.Controls.Add(Me.BirdClockDateDateTimePicker)
        Me.GroupBox6.Controls.Add(Me.LibSecondsTxt)
        Me.GroupBox6.Controls.Add(Me.LibMinutesTxt)
        Me.GroupBox6.Controls.Add(Me.LibHoursTxt)
        Me.GroupBox6.Controls.Add(ReleaseDTLabel)
        Me.GroupBox6.Controls.Add(Me.ReleaseDTDateTimePicker)
        Me.GroupBox6.Controls.Add(Label7)
        Me.GroupBox6.Controls.Add(Me.ComboBox2)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.HiddenRacePointTextBox)
        Me.GroupBox6.Location = New System.Drawing.Point(318, 423)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(675, 238)
        Me.GroupBox6.TabIndex = 83
        Me.GroupBox6.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.Location = New System.Drawing.Point(234, 81)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(423, 134)
        Me.ListBox1.TabIndex = 106
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.CadetBlue
        Me.Button7.Location = New System.Drawing.Point(380, 48)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(133, 27)
        Me.Button7.TabIndex = 104
        Me.Button7.Text = "Check for Differences"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'DarkSecondsTxt
        '
        Me.DarkSecondsTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkSecondsTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DarkSecondsTxt.ForeColor = System.Drawing.Color.DarkBlue
        Me.DarkSecondsTxt.Location = New System.Drawing.Point(164, 193)
        Me.DarkSecondsTxt.MaxLength = 2
        Me.DarkSecondsTxt.Name = "DarkSecondsTxt"
        Me.DarkSecondsTxt.Size = New System.Drawing.Size(33, 22)
        Me.DarkSecondsTxt.TabIndex = 99
        '
        'DarkMinutesTxt
        '
        Me.DarkMinutesTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkMinutesTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DarkMinutesTxt.ForeColor = System.Drawing.Color.DarkBlue
        Me.DarkMinutesTxt.Location = New System.Drawing.Point(125, 193)
        Me.DarkMinutesTxt.MaxLength = 2
        Me.DarkMinutesTxt.Name = "DarkMinutesTxt"
        Me.DarkMinutesTxt.Size = New System.Drawing.Size(33, 22)
        Me.DarkMinutesTxt.TabIndex = 98
        '
        'DarkHoursTxt
        '
        Me.DarkHoursTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkHoursTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DarkHoursTxt.ForeColor = System.Drawing.Color.DarkBlue
        Me.DarkHoursTxt.Location = New System.Drawing.Point(86, 193)
        Me.DarkHoursTxt.MaxLength = 2
        Me.DarkHoursTxt.Name = "DarkHoursTxt"
        Me.DarkHoursTxt.Size = New System.Drawing.Size(33, 22)
        Me.DarkHoursTxt.TabIndex = 97
        '
        'BirdClockDateDateTimePicker
        '
        Me.BirdClockDateDateTimePicker.CustomFormat = "dddd dd MMM yyyy"
        Me.BirdClockDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.BirdClockDateDateTimePicker.Location = New System.Drawing.Point(26, 165)
        Me.BirdClockDateDateTimePicker.Name = "BirdClockDateDateTimePicker"
        Me.BirdClockDateDateTimePicker.Size = New System.Drawing.Size(170, 20)
        Me.BirdClockDateDateTimePicker.TabIndex = 96
        '
        'LibSecondsTxt
        '
        Me.LibSecondsTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LibSecondsTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibSecondsTxt.ForeColor = System.Drawing.Color.DarkBlue
        Me.LibSecondsTxt.Location = New System.Drawing.Point(102, 109)
        Me.LibSecondsTxt.MaxLength = 2
        Me.LibSecondsTxt.Name = "LibSecondsTxt"
        Me.LibSecondsTxt.Size = New System.Drawing.Size(33, 22)
        Me.LibSecondsTxt.TabIndex = 94
        '
        'LibMinutesTxt
        '
        Me.LibMinutesTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LibMinutesTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibMinutesTxt.ForeColor = System.Drawing.Color.DarkBlue
        Me.LibMinutesTxt.Location = New System.Drawing.Point(63, 109)
        Me.LibMinutesTxt.MaxLength = 2
        Me.LibMinutesTxt.Name = "LibMinutesTxt"
        Me.LibMinutesTxt.Size = New System.Drawing.Size(33, 22)
        Me.LibMinutesTxt.TabIndex = 93
        '
        'LibHoursTxt
        '
        Me.LibHoursTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LibHoursTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibHoursTxt.ForeColor = System.Drawing.Color.DarkBlue
        Me.LibHoursTxt.Location = New System.Drawing.Point(24, 109)
        Me.LibHoursTxt.MaxLength = 2
        Me.LibHoursTxt.Name = "LibHoursTxt"
        Me.LibHoursTxt.Size = New System.Drawing.Size(33, 22)
        Me.LibHoursTxt.TabIndex = 92
        '
        'ReleaseDTDateTimePicker
        '
        Me.ReleaseDTDateTimePicker.CustomFormat = "dddd dd MMM yyyy"
        Me.ReleaseDTDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ReleaseDTDateTimePicker.Location = New System.Drawing.Point(24, 81)
        Me.ReleaseDTDateTimePicker.Name = "ReleaseDTDateTimePicker"
        Me.ReleaseDTDateTimePicker.Size = New System.Drawing.Size(170, 20)
        Me.ReleaseDTDateTimePicker.TabIndex = 90
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.RaceProgramBindingSource
        Me.ComboBox2.DisplayMember = "RaceName"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(100, 28)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(218, 23)
        Me.ComboBox2.TabIndex = 88
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(15, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 18)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "Audit Race Results"
        '
        'HiddenRacePointTextBox
        '
        Me.HiddenRacePointTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RaceProgramBindingSource, "RacePoint", True))
        Me.HiddenRacePointTextBox.Location = New System.Drawing.Point(164, 29)
        Me.HiddenRacePointTextBox.Name = "HiddenRacePointTextBox"
        Me.HiddenRacePointTextBox.Size = New System.Drawing.Size(28, 20)
        Me.HiddenRacePointTextBox.TabIndex = 105
        '
        'RacePointsBindingSource
        '
        Me.RacePointsBindingSource.DataMember = "RacePoints"
        Me.RacePointsBindingSource.DataSource = Me.DataSet1
        '
        'RacePointsTableAdapter
        '
        Me.RacePointsTableAdapter.ClearBeforeFill = True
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
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(638, 405)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(204, 17)
        Me.CheckBox1.TabIndex = 84
        Me.CheckBox1.Text = "Enable 'Add Club To Outstanding List'"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1012, 678)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Admin"
        Me.Text = "Admin"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClockDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParticipantsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BirdsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.RacePointsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
