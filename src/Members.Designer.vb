<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Members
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
        Dim MemberNoLabel As System.Windows.Forms.Label
        Dim SurnameLabel As System.Windows.Forms.Label
        Dim FullNamesLabel As System.Windows.Forms.Label
        Dim InitialsLabel As System.Windows.Forms.Label
        Dim IdNoLabel As System.Windows.Forms.Label
        Dim LoftNameLabel As System.Windows.Forms.Label
        Dim LoftAddress1Label As System.Windows.Forms.Label
        Dim LoftAddress3Label As System.Windows.Forms.Label
        Dim LoftZipLabel As System.Windows.Forms.Label
        Dim PostalAdr1Label As System.Windows.Forms.Label
        Dim PostalAdr3Label As System.Windows.Forms.Label
        Dim ClubFullNameLabel As System.Windows.Forms.Label
        Dim ClubAbrevLabel As System.Windows.Forms.Label
        Dim OrgFullNameLabel As System.Windows.Forms.Label
        Dim OrgAbrevLabel As System.Windows.Forms.Label
        Dim LeagueLabel As System.Windows.Forms.Label
        Dim TelHLabel As System.Windows.Forms.Label
        Dim TelWLabel As System.Windows.Forms.Label
        Dim CellLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim PositionLabel As System.Windows.Forms.Label
        Dim LatitudeLabel As System.Windows.Forms.Label
        Dim LongitudeLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Button1 = New System.Windows.Forms.Button
        Me.MemberNoTextBox = New System.Windows.Forms.TextBox
        Me.TempMembersMembersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempMembersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New VelriRel.DataSet1
        Me.SurnameTextBox = New System.Windows.Forms.TextBox
        Me.FullNamesTextBox = New System.Windows.Forms.TextBox
        Me.InitialsTextBox = New System.Windows.Forms.TextBox
        Me.IdNoTextBox = New System.Windows.Forms.TextBox
        Me.LoftNameTextBox = New System.Windows.Forms.TextBox
        Me.LoftAddress1TextBox = New System.Windows.Forms.TextBox
        Me.LoftAddress2TextBox = New System.Windows.Forms.TextBox
        Me.LoftAddress3TextBox = New System.Windows.Forms.TextBox
        Me.LoftZipTextBox = New System.Windows.Forms.TextBox
        Me.PostalAdr1TextBox = New System.Windows.Forms.TextBox
        Me.PostalAdr3TextBox = New System.Windows.Forms.TextBox
        Me.PostalZipTextBox = New System.Windows.Forms.TextBox
        Me.ClubFullNameTextBox = New System.Windows.Forms.TextBox
        Me.OrgFullNameTextBox = New System.Windows.Forms.TextBox
        Me.OrgAbrevTextBox = New System.Windows.Forms.TextBox
        Me.TelHTextBox = New System.Windows.Forms.TextBox
        Me.TelWTextBox = New System.Windows.Forms.TextBox
        Me.CellTextBox = New System.Windows.Forms.TextBox
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.LatitudeTextBox = New System.Windows.Forms.TextBox
        Me.LongitudeTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ClockUsedComboBox = New System.Windows.Forms.ComboBox
        Me.BenzingLivePanel = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ClubsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CombinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.AddMemberButton = New System.Windows.Forms.Button
        Me.CancelUpdateMemberButton = New System.Windows.Forms.Button
        Me.AcceptChangesButton = New System.Windows.Forms.Button
        Me.DeleteMemberButton = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.PrintDistancesButton = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ShowAllMembersButton = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.ClubSearchComboBox = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.TempMembersDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClubAbrev = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.HiddenUnionNameTextBox = New System.Windows.Forms.TextBox
        Me.UnionInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HiddenUnionAbrevTextBox = New System.Windows.Forms.TextBox
        Me.MembersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MembersTableAdapter = New VelriRel.DataSet1TableAdapters.MembersTableAdapter
        Me.TableAdapterManager = New VelriRel.DataSet1TableAdapters.TableAdapterManager
        Me.ClubsTableAdapter = New VelriRel.DataSet1TableAdapters.ClubsTableAdapter
        Me.UnionInfoTableAdapter = New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter
        Me.RacePointsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RacePointsTableAdapter = New VelriRel.DataSet1TableAdapters.RacePointsTableAdapter
        Me.DistancesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceResultsTableAdapter = New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter
        Me.CombinesTableAdapter = New VelriRel.DataSet1TableAdapters.CombinesTableAdapter
        MemberNoLabel = New System.Windows.Forms.Label
        SurnameLabel = New System.Windows.Forms.Label
        FullNamesLabel = New System.Windows.Forms.Label
        InitialsLabel = New System.Windows.Forms.Label
        IdNoLabel = New System.Windows.Forms.Label
        LoftNameLabel = New System.Windows.Forms.Label
        LoftAddress1Label = New System.Windows.Forms.Label
        LoftAddress3Label = New System.Windows.Forms.Label
        LoftZipLabel = New System.Windows.Forms.Label
        PostalAdr1Label = New System.Windows.Forms.Label
        PostalAdr3Label = New System.Windows.Forms.Label
        ClubFullNameLabel = New System.Windows.Forms.Label
        ClubAbrevLabel = New System.Windows.Forms.Label
        OrgFullNameLabel = New System.Windows.Forms.Label
        OrgAbrevLabel = New System.Windows.Forms.Label
        LeagueLabel = New System.Windows.Forms.Label
        TelHLabel = New System.Windows.Forms.Label
        TelWLabel = New System.Windows.Forms.Label
        CellLabel = New System.Windows.Forms.Label
        FaxLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        PositionLabel = New System.Windows.Forms.Label
        LatitudeLabel = New System.Windows.Forms.Label
        LongitudeLabel = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        CType(Me.TempMembersMembersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempMembersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.BenzingLivePanel.SuspendLayout()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CombinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TempMembersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RacePointsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistancesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MemberNoLabel
        '
        MemberNoLabel.AutoSize = True
        MemberNoLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MemberNoLabel.ForeColor = System.Drawing.Color.MidnightBlue
        MemberNoLabel.Location = New System.Drawing.Point(14, 31)
        MemberNoLabel.Name = "MemberNoLabel"
        MemberNoLabel.Size = New System.Drawing.Size(71, 14)
        MemberNoLabel.TabIndex = 2
        MemberNoLabel.Text = "Member No"
        '
        'SurnameLabel
        '
        SurnameLabel.AutoSize = True
        SurnameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SurnameLabel.ForeColor = System.Drawing.Color.MidnightBlue
        SurnameLabel.Location = New System.Drawing.Point(14, 167)
        SurnameLabel.Name = "SurnameLabel"
        SurnameLabel.Size = New System.Drawing.Size(57, 14)
        SurnameLabel.TabIndex = 4
        SurnameLabel.Text = "Surname"
        '
        'FullNamesLabel
        '
        FullNamesLabel.AutoSize = True
        FullNamesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FullNamesLabel.ForeColor = System.Drawing.Color.MidnightBlue
        FullNamesLabel.Location = New System.Drawing.Point(14, 195)
        FullNamesLabel.Name = "FullNamesLabel"
        FullNamesLabel.Size = New System.Drawing.Size(67, 14)
        FullNamesLabel.TabIndex = 6
        FullNamesLabel.Text = "Full Names"
        '
        'InitialsLabel
        '
        InitialsLabel.AutoSize = True
        InitialsLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitialsLabel.ForeColor = System.Drawing.Color.MidnightBlue
        InitialsLabel.Location = New System.Drawing.Point(14, 223)
        InitialsLabel.Name = "InitialsLabel"
        InitialsLabel.Size = New System.Drawing.Size(43, 14)
        InitialsLabel.TabIndex = 8
        InitialsLabel.Text = "Initials"
        '
        'IdNoLabel
        '
        IdNoLabel.AutoSize = True
        IdNoLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdNoLabel.ForeColor = System.Drawing.Color.MidnightBlue
        IdNoLabel.Location = New System.Drawing.Point(170, 223)
        IdNoLabel.Name = "IdNoLabel"
        IdNoLabel.Size = New System.Drawing.Size(34, 14)
        IdNoLabel.TabIndex = 10
        IdNoLabel.Text = "Id No"
        '
        'LoftNameLabel
        '
        LoftNameLabel.AutoSize = True
        LoftNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoftNameLabel.ForeColor = System.Drawing.Color.MidnightBlue
        LoftNameLabel.Location = New System.Drawing.Point(338, 108)
        LoftNameLabel.Name = "LoftNameLabel"
        LoftNameLabel.Size = New System.Drawing.Size(63, 14)
        LoftNameLabel.TabIndex = 12
        LoftNameLabel.Text = "Loft Name"
        '
        'LoftAddress1Label
        '
        LoftAddress1Label.AutoSize = True
        LoftAddress1Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoftAddress1Label.ForeColor = System.Drawing.Color.MidnightBlue
        LoftAddress1Label.Location = New System.Drawing.Point(14, 263)
        LoftAddress1Label.Name = "LoftAddress1Label"
        LoftAddress1Label.Size = New System.Drawing.Size(80, 14)
        LoftAddress1Label.TabIndex = 14
        LoftAddress1Label.Text = "Loft Address"
        '
        'LoftAddress3Label
        '
        LoftAddress3Label.AutoSize = True
        LoftAddress3Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoftAddress3Label.ForeColor = System.Drawing.Color.MidnightBlue
        LoftAddress3Label.Location = New System.Drawing.Point(14, 319)
        LoftAddress3Label.Name = "LoftAddress3Label"
        LoftAddress3Label.Size = New System.Drawing.Size(37, 14)
        LoftAddress3Label.TabIndex = 18
        LoftAddress3Label.Text = "Town"
        '
        'LoftZipLabel
        '
        LoftZipLabel.AutoSize = True
        LoftZipLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoftZipLabel.ForeColor = System.Drawing.Color.MidnightBlue
        LoftZipLabel.Location = New System.Drawing.Point(3, 69)
        LoftZipLabel.Name = "LoftZipLabel"
        LoftZipLabel.Size = New System.Drawing.Size(145, 14)
        LoftZipLabel.TabIndex = 20
        LoftZipLabel.Text = "TOPigeon Clock Serial No"
        '
        'PostalAdr1Label
        '
        PostalAdr1Label.AutoSize = True
        PostalAdr1Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PostalAdr1Label.ForeColor = System.Drawing.Color.MidnightBlue
        PostalAdr1Label.Location = New System.Drawing.Point(338, 264)
        PostalAdr1Label.Name = "PostalAdr1Label"
        PostalAdr1Label.Size = New System.Drawing.Size(92, 14)
        PostalAdr1Label.TabIndex = 22
        PostalAdr1Label.Text = "Postal Address"
        '
        'PostalAdr3Label
        '
        PostalAdr3Label.AutoSize = True
        PostalAdr3Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PostalAdr3Label.ForeColor = System.Drawing.Color.MidnightBlue
        PostalAdr3Label.Location = New System.Drawing.Point(338, 291)
        PostalAdr3Label.Name = "PostalAdr3Label"
        PostalAdr3Label.Size = New System.Drawing.Size(37, 14)
        PostalAdr3Label.TabIndex = 26
        PostalAdr3Label.Text = "Town"
        '
        'ClubFullNameLabel
        '
        ClubFullNameLabel.AutoSize = True
        ClubFullNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ClubFullNameLabel.ForeColor = System.Drawing.Color.MidnightBlue
        ClubFullNameLabel.Location = New System.Drawing.Point(338, 376)
        ClubFullNameLabel.Name = "ClubFullNameLabel"
        ClubFullNameLabel.Size = New System.Drawing.Size(88, 14)
        ClubFullNameLabel.TabIndex = 32
        ClubFullNameLabel.Text = "Club Full Name"
        '
        'ClubAbrevLabel
        '
        ClubAbrevLabel.AutoSize = True
        ClubAbrevLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ClubAbrevLabel.ForeColor = System.Drawing.Color.MidnightBlue
        ClubAbrevLabel.Location = New System.Drawing.Point(14, 74)
        ClubAbrevLabel.Name = "ClubAbrevLabel"
        ClubAbrevLabel.Size = New System.Drawing.Size(32, 14)
        ClubAbrevLabel.TabIndex = 34
        ClubAbrevLabel.Text = "Club"
        '
        'OrgFullNameLabel
        '
        OrgFullNameLabel.AutoSize = True
        OrgFullNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OrgFullNameLabel.ForeColor = System.Drawing.Color.MidnightBlue
        OrgFullNameLabel.Location = New System.Drawing.Point(338, 432)
        OrgFullNameLabel.Name = "OrgFullNameLabel"
        OrgFullNameLabel.Size = New System.Drawing.Size(83, 14)
        OrgFullNameLabel.TabIndex = 36
        OrgFullNameLabel.Text = "Org Full Name"
        '
        'OrgAbrevLabel
        '
        OrgAbrevLabel.AutoSize = True
        OrgAbrevLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OrgAbrevLabel.ForeColor = System.Drawing.Color.MidnightBlue
        OrgAbrevLabel.Location = New System.Drawing.Point(338, 459)
        OrgAbrevLabel.Name = "OrgAbrevLabel"
        OrgAbrevLabel.Size = New System.Drawing.Size(63, 14)
        OrgAbrevLabel.TabIndex = 38
        OrgAbrevLabel.Text = "Org Abrev"
        '
        'LeagueLabel
        '
        LeagueLabel.AutoSize = True
        LeagueLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LeagueLabel.ForeColor = System.Drawing.Color.MidnightBlue
        LeagueLabel.Location = New System.Drawing.Point(338, 74)
        LeagueLabel.Name = "LeagueLabel"
        LeagueLabel.Size = New System.Drawing.Size(93, 14)
        LeagueLabel.TabIndex = 40
        LeagueLabel.Text = "Scheme/JUNIOR"
        '
        'TelHLabel
        '
        TelHLabel.AutoSize = True
        TelHLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TelHLabel.ForeColor = System.Drawing.Color.MidnightBlue
        TelHLabel.Location = New System.Drawing.Point(14, 360)
        TelHLabel.Name = "TelHLabel"
        TelHLabel.Size = New System.Drawing.Size(41, 14)
        TelHLabel.TabIndex = 42
        TelHLabel.Text = "Tel (H)"
        '
        'TelWLabel
        '
        TelWLabel.AutoSize = True
        TelWLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TelWLabel.ForeColor = System.Drawing.Color.MidnightBlue
        TelWLabel.Location = New System.Drawing.Point(14, 388)
        TelWLabel.Name = "TelWLabel"
        TelWLabel.Size = New System.Drawing.Size(44, 14)
        TelWLabel.TabIndex = 44
        TelWLabel.Text = "Tel (W)"
        '
        'CellLabel
        '
        CellLabel.AutoSize = True
        CellLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellLabel.ForeColor = System.Drawing.Color.MidnightBlue
        CellLabel.Location = New System.Drawing.Point(199, 360)
        CellLabel.Name = "CellLabel"
        CellLabel.Size = New System.Drawing.Size(28, 14)
        CellLabel.TabIndex = 46
        CellLabel.Text = "Cell"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FaxLabel.ForeColor = System.Drawing.Color.MidnightBlue
        FaxLabel.Location = New System.Drawing.Point(338, 523)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(58, 14)
        FaxLabel.TabIndex = 48
        FaxLabel.Text = "Sanpo No"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EmailLabel.ForeColor = System.Drawing.Color.MidnightBlue
        EmailLabel.Location = New System.Drawing.Point(14, 416)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(36, 14)
        EmailLabel.TabIndex = 50
        EmailLabel.Text = "Email"
        '
        'PositionLabel
        '
        PositionLabel.AutoSize = True
        PositionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PositionLabel.ForeColor = System.Drawing.Color.MidnightBlue
        PositionLabel.Location = New System.Drawing.Point(338, 404)
        PositionLabel.Name = "PositionLabel"
        PositionLabel.Size = New System.Drawing.Size(93, 14)
        PositionLabel.TabIndex = 52
        PositionLabel.Text = "Position in Club"
        '
        'LatitudeLabel
        '
        LatitudeLabel.AutoSize = True
        LatitudeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LatitudeLabel.ForeColor = System.Drawing.Color.MidnightBlue
        LatitudeLabel.Location = New System.Drawing.Point(338, 136)
        LatitudeLabel.Name = "LatitudeLabel"
        LatitudeLabel.Size = New System.Drawing.Size(52, 14)
        LatitudeLabel.TabIndex = 54
        LatitudeLabel.Text = "Latitude"
        '
        'LongitudeLabel
        '
        LongitudeLabel.AutoSize = True
        LongitudeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LongitudeLabel.ForeColor = System.Drawing.Color.MidnightBlue
        LongitudeLabel.Location = New System.Drawing.Point(338, 164)
        LongitudeLabel.Name = "LongitudeLabel"
        LongitudeLabel.Size = New System.Drawing.Size(63, 14)
        LongitudeLabel.TabIndex = 56
        LongitudeLabel.Text = "Longitude"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Label9.Location = New System.Drawing.Point(14, 436)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(266, 14)
        Label9.TabIndex = 66
        Label9.Text = "Benzing Live User Info or Topigeon Access Key"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Label10.Location = New System.Drawing.Point(14, 99)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(57, 14)
        Label10.TabIndex = 67
        Label10.Text = "Section 1"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Label11.Location = New System.Drawing.Point(14, 129)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(57, 14)
        Label11.TabIndex = 70
        Label11.Text = "Section 2"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SeaGreen
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(949, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 26)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Menu"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'MemberNoTextBox
        '
        Me.MemberNoTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.MemberNoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MemberNoTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MemberNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "MemberNo", True))
        Me.MemberNoTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemberNoTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.MemberNoTextBox.Location = New System.Drawing.Point(95, 28)
        Me.MemberNoTextBox.MaxLength = 5
        Me.MemberNoTextBox.Name = "MemberNoTextBox"
        Me.MemberNoTextBox.ReadOnly = True
        Me.MemberNoTextBox.Size = New System.Drawing.Size(78, 21)
        Me.MemberNoTextBox.TabIndex = 3
        '
        'TempMembersMembersBindingSource
        '
        Me.TempMembersMembersBindingSource.DataMember = "TempMembers_Members"
        Me.TempMembersMembersBindingSource.DataSource = Me.TempMembersBindingSource
        '
        'TempMembersBindingSource
        '
        Me.TempMembersBindingSource.DataMember = "TempMembers"
        Me.TempMembersBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SurnameTextBox
        '
        Me.SurnameTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.SurnameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SurnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "Surname", True))
        Me.SurnameTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurnameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.SurnameTextBox.Location = New System.Drawing.Point(95, 163)
        Me.SurnameTextBox.MaxLength = 30
        Me.SurnameTextBox.Name = "SurnameTextBox"
        Me.SurnameTextBox.Size = New System.Drawing.Size(217, 21)
        Me.SurnameTextBox.TabIndex = 5
        '
        'FullNamesTextBox
        '
        Me.FullNamesTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.FullNamesTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FullNamesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "FullNames", True))
        Me.FullNamesTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullNamesTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.FullNamesTextBox.Location = New System.Drawing.Point(95, 191)
        Me.FullNamesTextBox.MaxLength = 50
        Me.FullNamesTextBox.Name = "FullNamesTextBox"
        Me.FullNamesTextBox.Size = New System.Drawing.Size(217, 21)
        Me.FullNamesTextBox.TabIndex = 7
        '
        'InitialsTextBox
        '
        Me.InitialsTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.InitialsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "Initials", True))
        Me.InitialsTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialsTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.InitialsTextBox.Location = New System.Drawing.Point(95, 219)
        Me.InitialsTextBox.MaxLength = 10
        Me.InitialsTextBox.Name = "InitialsTextBox"
        Me.InitialsTextBox.Size = New System.Drawing.Size(61, 21)
        Me.InitialsTextBox.TabIndex = 9
        '
        'IdNoTextBox
        '
        Me.IdNoTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.IdNoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IdNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "IdNo", True))
        Me.IdNoTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdNoTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.IdNoTextBox.Location = New System.Drawing.Point(206, 219)
        Me.IdNoTextBox.MaxLength = 15
        Me.IdNoTextBox.Name = "IdNoTextBox"
        Me.IdNoTextBox.Size = New System.Drawing.Size(106, 21)
        Me.IdNoTextBox.TabIndex = 11
        '
        'LoftNameTextBox
        '
        Me.LoftNameTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.LoftNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoftNameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LoftNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "LoftName", True))
        Me.LoftNameTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoftNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LoftNameTextBox.Location = New System.Drawing.Point(434, 104)
        Me.LoftNameTextBox.MaxLength = 50
        Me.LoftNameTextBox.Name = "LoftNameTextBox"
        Me.LoftNameTextBox.Size = New System.Drawing.Size(211, 21)
        Me.LoftNameTextBox.TabIndex = 13
        '
        'LoftAddress1TextBox
        '
        Me.LoftAddress1TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.LoftAddress1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoftAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "LoftAddress1", True))
        Me.LoftAddress1TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoftAddress1TextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LoftAddress1TextBox.Location = New System.Drawing.Point(95, 259)
        Me.LoftAddress1TextBox.MaxLength = 100
        Me.LoftAddress1TextBox.Name = "LoftAddress1TextBox"
        Me.LoftAddress1TextBox.Size = New System.Drawing.Size(217, 21)
        Me.LoftAddress1TextBox.TabIndex = 15
        '
        'LoftAddress2TextBox
        '
        Me.LoftAddress2TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.LoftAddress2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoftAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "LoftAddress2", True))
        Me.LoftAddress2TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoftAddress2TextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LoftAddress2TextBox.Location = New System.Drawing.Point(95, 287)
        Me.LoftAddress2TextBox.MaxLength = 100
        Me.LoftAddress2TextBox.Name = "LoftAddress2TextBox"
        Me.LoftAddress2TextBox.Size = New System.Drawing.Size(217, 21)
        Me.LoftAddress2TextBox.TabIndex = 17
        '
        'LoftAddress3TextBox
        '
        Me.LoftAddress3TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.LoftAddress3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoftAddress3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "LoftAddress3", True))
        Me.LoftAddress3TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoftAddress3TextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LoftAddress3TextBox.Location = New System.Drawing.Point(95, 315)
        Me.LoftAddress3TextBox.MaxLength = 100
        Me.LoftAddress3TextBox.Name = "LoftAddress3TextBox"
        Me.LoftAddress3TextBox.Size = New System.Drawing.Size(217, 21)
        Me.LoftAddress3TextBox.TabIndex = 19
        '
        'LoftZipTextBox
        '
        Me.LoftZipTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.LoftZipTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoftZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "LoftZip", True))
        Me.LoftZipTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoftZipTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LoftZipTextBox.Location = New System.Drawing.Point(170, 66)
        Me.LoftZipTextBox.MaxLength = 10
        Me.LoftZipTextBox.Name = "LoftZipTextBox"
        Me.LoftZipTextBox.Size = New System.Drawing.Size(123, 21)
        Me.LoftZipTextBox.TabIndex = 21
        '
        'PostalAdr1TextBox
        '
        Me.PostalAdr1TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.PostalAdr1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostalAdr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "PostalAdr1", True))
        Me.PostalAdr1TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalAdr1TextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.PostalAdr1TextBox.Location = New System.Drawing.Point(434, 260)
        Me.PostalAdr1TextBox.MaxLength = 100
        Me.PostalAdr1TextBox.Name = "PostalAdr1TextBox"
        Me.PostalAdr1TextBox.Size = New System.Drawing.Size(217, 21)
        Me.PostalAdr1TextBox.TabIndex = 23
        '
        'PostalAdr3TextBox
        '
        Me.PostalAdr3TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.PostalAdr3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostalAdr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "PostalAdr3", True))
        Me.PostalAdr3TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalAdr3TextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.PostalAdr3TextBox.Location = New System.Drawing.Point(434, 287)
        Me.PostalAdr3TextBox.MaxLength = 100
        Me.PostalAdr3TextBox.Name = "PostalAdr3TextBox"
        Me.PostalAdr3TextBox.Size = New System.Drawing.Size(217, 21)
        Me.PostalAdr3TextBox.TabIndex = 27
        '
        'PostalZipTextBox
        '
        Me.PostalZipTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.PostalZipTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostalZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "PostalZip", True))
        Me.PostalZipTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalZipTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.PostalZipTextBox.Location = New System.Drawing.Point(221, 8)
        Me.PostalZipTextBox.MaxLength = 10
        Me.PostalZipTextBox.Name = "PostalZipTextBox"
        Me.PostalZipTextBox.Size = New System.Drawing.Size(72, 21)
        Me.PostalZipTextBox.TabIndex = 29
        '
        'ClubFullNameTextBox
        '
        Me.ClubFullNameTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.ClubFullNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClubFullNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "ClubFullName", True))
        Me.ClubFullNameTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClubFullNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.ClubFullNameTextBox.Location = New System.Drawing.Point(434, 372)
        Me.ClubFullNameTextBox.Name = "ClubFullNameTextBox"
        Me.ClubFullNameTextBox.ReadOnly = True
        Me.ClubFullNameTextBox.Size = New System.Drawing.Size(217, 21)
        Me.ClubFullNameTextBox.TabIndex = 33
        '
        'OrgFullNameTextBox
        '
        Me.OrgFullNameTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.OrgFullNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrgFullNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "OrgFullName", True))
        Me.OrgFullNameTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgFullNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.OrgFullNameTextBox.Location = New System.Drawing.Point(434, 428)
        Me.OrgFullNameTextBox.Name = "OrgFullNameTextBox"
        Me.OrgFullNameTextBox.ReadOnly = True
        Me.OrgFullNameTextBox.Size = New System.Drawing.Size(217, 21)
        Me.OrgFullNameTextBox.TabIndex = 37
        '
        'OrgAbrevTextBox
        '
        Me.OrgAbrevTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.OrgAbrevTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrgAbrevTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "OrgAbrev", True))
        Me.OrgAbrevTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrgAbrevTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.OrgAbrevTextBox.Location = New System.Drawing.Point(434, 456)
        Me.OrgAbrevTextBox.Name = "OrgAbrevTextBox"
        Me.OrgAbrevTextBox.ReadOnly = True
        Me.OrgAbrevTextBox.Size = New System.Drawing.Size(106, 21)
        Me.OrgAbrevTextBox.TabIndex = 39
        '
        'TelHTextBox
        '
        Me.TelHTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.TelHTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TelHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "TelH", True))
        Me.TelHTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelHTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.TelHTextBox.Location = New System.Drawing.Point(95, 356)
        Me.TelHTextBox.MaxLength = 15
        Me.TelHTextBox.Name = "TelHTextBox"
        Me.TelHTextBox.Size = New System.Drawing.Size(84, 21)
        Me.TelHTextBox.TabIndex = 43
        '
        'TelWTextBox
        '
        Me.TelWTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.TelWTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TelWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "TelW", True))
        Me.TelWTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelWTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.TelWTextBox.Location = New System.Drawing.Point(95, 384)
        Me.TelWTextBox.MaxLength = 15
        Me.TelWTextBox.Name = "TelWTextBox"
        Me.TelWTextBox.Size = New System.Drawing.Size(84, 21)
        Me.TelWTextBox.TabIndex = 45
        '
        'CellTextBox
        '
        Me.CellTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.CellTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "Cell", True))
        Me.CellTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.CellTextBox.Location = New System.Drawing.Point(228, 356)
        Me.CellTextBox.MaxLength = 15
        Me.CellTextBox.Name = "CellTextBox"
        Me.CellTextBox.Size = New System.Drawing.Size(84, 21)
        Me.CellTextBox.TabIndex = 47
        '
        'FaxTextBox
        '
        Me.FaxTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.FaxTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "Fax", True))
        Me.FaxTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.FaxTextBox.Location = New System.Drawing.Point(434, 520)
        Me.FaxTextBox.MaxLength = 15
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(106, 21)
        Me.FaxTextBox.TabIndex = 49
        '
        'EmailTextBox
        '
        Me.EmailTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.EmailTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "Email", True))
        Me.EmailTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.EmailTextBox.Location = New System.Drawing.Point(95, 412)
        Me.EmailTextBox.MaxLength = 100
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(217, 21)
        Me.EmailTextBox.TabIndex = 51
        '
        'LatitudeTextBox
        '
        Me.LatitudeTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.LatitudeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LatitudeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "Latitude", True))
        Me.LatitudeTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LatitudeTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LatitudeTextBox.Location = New System.Drawing.Point(434, 132)
        Me.LatitudeTextBox.MaxLength = 15
        Me.LatitudeTextBox.Name = "LatitudeTextBox"
        Me.LatitudeTextBox.Size = New System.Drawing.Size(94, 21)
        Me.LatitudeTextBox.TabIndex = 55
        '
        'LongitudeTextBox
        '
        Me.LongitudeTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.LongitudeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LongitudeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "Longitude", True))
        Me.LongitudeTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LongitudeTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LongitudeTextBox.Location = New System.Drawing.Point(434, 160)
        Me.LongitudeTextBox.MaxLength = 15
        Me.LongitudeTextBox.Name = "LongitudeTextBox"
        Me.LongitudeTextBox.Size = New System.Drawing.Size(94, 21)
        Me.LongitudeTextBox.TabIndex = 57
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label14)
        Me.GroupBox1.Controls.Add(Label13)
        Me.GroupBox1.Controls.Add(Label11)
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.Controls.Add(Me.ClockUsedComboBox)
        Me.GroupBox1.Controls.Add(Label10)
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Controls.Add(Me.BenzingLivePanel)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(MemberNoLabel)
        Me.GroupBox1.Controls.Add(Me.MemberNoTextBox)
        Me.GroupBox1.Controls.Add(SurnameLabel)
        Me.GroupBox1.Controls.Add(Me.SurnameTextBox)
        Me.GroupBox1.Controls.Add(FullNamesLabel)
        Me.GroupBox1.Controls.Add(Me.FullNamesTextBox)
        Me.GroupBox1.Controls.Add(Me.LoftAddress3TextBox)
        Me.GroupBox1.Controls.Add(InitialsLabel)
        Me.GroupBox1.Controls.Add(Me.InitialsTextBox)
        Me.GroupBox1.Controls.Add(LoftAddress3Label)
        Me.GroupBox1.Controls.Add(IdNoLabel)
        Me.GroupBox1.Controls.Add(Me.LoftAddress2TextBox)
        Me.GroupBox1.Controls.Add(Me.IdNoTextBox)
        Me.GroupBox1.Controls.Add(LoftNameLabel)
        Me.GroupBox1.Controls.Add(LoftAddress1Label)
        Me.GroupBox1.Controls.Add(Me.LoftNameTextBox)
        Me.GroupBox1.Controls.Add(Me.LoftAddress1TextBox)
        Me.GroupBox1.Controls.Add(PostalAdr1Label)
        Me.GroupBox1.Controls.Add(Me.PostalAdr1TextBox)
        Me.GroupBox1.Controls.Add(PostalAdr3Label)
        Me.GroupBox1.Controls.Add(Me.PostalAdr3TextBox)
        Me.GroupBox1.Controls.Add(ClubFullNameLabel)
        Me.GroupBox1.Controls.Add(Me.ClubFullNameTextBox)
        Me.GroupBox1.Controls.Add(ClubAbrevLabel)
        Me.GroupBox1.Controls.Add(OrgFullNameLabel)
        Me.GroupBox1.Controls.Add(Me.OrgFullNameTextBox)
        Me.GroupBox1.Controls.Add(OrgAbrevLabel)
        Me.GroupBox1.Controls.Add(Me.OrgAbrevTextBox)
        Me.GroupBox1.Controls.Add(LeagueLabel)
        Me.GroupBox1.Controls.Add(TelHLabel)
        Me.GroupBox1.Controls.Add(Me.TelHTextBox)
        Me.GroupBox1.Controls.Add(TelWLabel)
        Me.GroupBox1.Controls.Add(Me.TelWTextBox)
        Me.GroupBox1.Controls.Add(CellLabel)
        Me.GroupBox1.Controls.Add(Me.CellTextBox)
        Me.GroupBox1.Controls.Add(FaxLabel)
        Me.GroupBox1.Controls.Add(Me.FaxTextBox)
        Me.GroupBox1.Controls.Add(EmailLabel)
        Me.GroupBox1.Controls.Add(Me.EmailTextBox)
        Me.GroupBox1.Controls.Add(PositionLabel)
        Me.GroupBox1.Controls.Add(LatitudeLabel)
        Me.GroupBox1.Controls.Add(Me.LatitudeTextBox)
        Me.GroupBox1.Controls.Add(LongitudeLabel)
        Me.GroupBox1.Controls.Add(Me.LongitudeTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(335, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(670, 570)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.AliceBlue
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "PostalAdr2", True))
        Me.ComboBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.ForeColor = System.Drawing.Color.DarkBlue
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(95, 132)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(217, 23)
        Me.ComboBox4.TabIndex = 69
        '
        'ClockUsedComboBox
        '
        Me.ClockUsedComboBox.BackColor = System.Drawing.Color.AliceBlue
        Me.ClockUsedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "ClockUsed", True))
        Me.ClockUsedComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClockUsedComboBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.ClockUsedComboBox.FormattingEnabled = True
        Me.ClockUsedComboBox.Location = New System.Drawing.Point(95, 103)
        Me.ClockUsedComboBox.Name = "ClockUsedComboBox"
        Me.ClockUsedComboBox.Size = New System.Drawing.Size(217, 23)
        Me.ClockUsedComboBox.TabIndex = 68
        '
        'BenzingLivePanel
        '
        Me.BenzingLivePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BenzingLivePanel.Controls.Add(Me.Label12)
        Me.BenzingLivePanel.Controls.Add(Me.Label8)
        Me.BenzingLivePanel.Controls.Add(Me.Label7)
        Me.BenzingLivePanel.Controls.Add(Me.TextBox4)
        Me.BenzingLivePanel.Controls.Add(Me.TextBox3)
        Me.BenzingLivePanel.Controls.Add(LoftZipLabel)
        Me.BenzingLivePanel.Controls.Add(Me.LoftZipTextBox)
        Me.BenzingLivePanel.Controls.Add(Me.PostalZipTextBox)
        Me.BenzingLivePanel.Location = New System.Drawing.Point(17, 453)
        Me.BenzingLivePanel.Name = "BenzingLivePanel"
        Me.BenzingLivePanel.Size = New System.Drawing.Size(304, 100)
        Me.BenzingLivePanel.TabIndex = 65
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(164, 1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 35)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Club No if different from Uid"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(3, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 30)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "User Token Access Key"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(3, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 14)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "User ID"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "BenzingLivePW", True))
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox4.Location = New System.Drawing.Point(76, 37)
        Me.TextBox4.MaxLength = 30
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(217, 21)
        Me.TextBox4.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "BenzingLiveUserName", True))
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox3.Location = New System.Drawing.Point(76, 8)
        Me.TextBox3.MaxLength = 10
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(72, 21)
        Me.TextBox3.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(529, 164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "(Minus For West)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(529, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "(Minus For South)"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(216, 71)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 23)
        Me.Button4.TabIndex = 61
        Me.Button4.Text = "Set To XMember"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.AliceBlue
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "Position", True))
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.Color.DarkBlue
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"", "Member", "Chairman", "Vice Chairman", "Secretary", "Treasurer", "Race Secretary", "Secretary & Race Secretary"})
        Me.ComboBox3.Location = New System.Drawing.Point(434, 400)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(217, 23)
        Me.ComboBox3.TabIndex = 60
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.AliceBlue
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "League", True))
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.DarkBlue
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"", "Full Team", "Half Team", "5 Bird Sc", "10 Bird Sc", "15 Bird Sc", "20 Bird Sc", "JUNIORS"})
        Me.ComboBox2.Location = New System.Drawing.Point(434, 70)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(106, 23)
        Me.ComboBox2.TabIndex = 59
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempMembersMembersBindingSource, "ClubAbrev", True))
        Me.ComboBox1.DataSource = Me.ClubsBindingSource
        Me.ComboBox1.DisplayMember = "ClubName"
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(95, 70)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(100, 23)
        Me.ComboBox1.TabIndex = 58
        '
        'ClubsBindingSource
        '
        Me.ClubsBindingSource.DataMember = "Clubs"
        Me.ClubsBindingSource.DataSource = Me.DataSet1
        '
        'CombinesBindingSource
        '
        Me.CombinesBindingSource.DataMember = "Combines"
        Me.CombinesBindingSource.DataSource = Me.DataSet1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 19)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "MEMBERS"
        '
        'AddMemberButton
        '
        Me.AddMemberButton.BackColor = System.Drawing.Color.CornflowerBlue
        Me.AddMemberButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddMemberButton.Location = New System.Drawing.Point(82, 17)
        Me.AddMemberButton.Name = "AddMemberButton"
        Me.AddMemberButton.Size = New System.Drawing.Size(93, 28)
        Me.AddMemberButton.TabIndex = 60
        Me.AddMemberButton.Text = "New Member"
        Me.AddMemberButton.UseVisualStyleBackColor = False
        '
        'CancelUpdateMemberButton
        '
        Me.CancelUpdateMemberButton.BackColor = System.Drawing.Color.Coral
        Me.CancelUpdateMemberButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelUpdateMemberButton.Location = New System.Drawing.Point(346, 17)
        Me.CancelUpdateMemberButton.Name = "CancelUpdateMemberButton"
        Me.CancelUpdateMemberButton.Size = New System.Drawing.Size(93, 28)
        Me.CancelUpdateMemberButton.TabIndex = 61
        Me.CancelUpdateMemberButton.Text = "Cancel"
        Me.CancelUpdateMemberButton.UseVisualStyleBackColor = False
        '
        'AcceptChangesButton
        '
        Me.AcceptChangesButton.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.AcceptChangesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptChangesButton.Location = New System.Drawing.Point(214, 17)
        Me.AcceptChangesButton.Name = "AcceptChangesButton"
        Me.AcceptChangesButton.Size = New System.Drawing.Size(93, 28)
        Me.AcceptChangesButton.TabIndex = 62
        Me.AcceptChangesButton.Text = "Accept"
        Me.AcceptChangesButton.UseVisualStyleBackColor = False
        '
        'DeleteMemberButton
        '
        Me.DeleteMemberButton.BackColor = System.Drawing.Color.IndianRed
        Me.DeleteMemberButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteMemberButton.Location = New System.Drawing.Point(478, 17)
        Me.DeleteMemberButton.Name = "DeleteMemberButton"
        Me.DeleteMemberButton.Size = New System.Drawing.Size(93, 28)
        Me.DeleteMemberButton.TabIndex = 63
        Me.DeleteMemberButton.Text = "Delete"
        Me.DeleteMemberButton.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.PrintDistancesButton)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.ShowAllMembersButton)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ClubSearchComboBox)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.TempMembersDataGridView)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(322, 630)
        Me.GroupBox2.TabIndex = 64
        Me.GroupBox2.TabStop = False
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(11, 592)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(164, 28)
        Me.Button7.TabIndex = 13
        Me.Button7.Text = "Members Without Co-ordinates"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(181, 561)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(130, 28)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = "Print Member Numbers"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(11, 561)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(164, 28)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "Print Union Member Register"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PrintDistancesButton
        '
        Me.PrintDistancesButton.Enabled = False
        Me.PrintDistancesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintDistancesButton.Location = New System.Drawing.Point(181, 592)
        Me.PrintDistancesButton.Name = "PrintDistancesButton"
        Me.PrintDistancesButton.Size = New System.Drawing.Size(130, 28)
        Me.PrintDistancesButton.TabIndex = 10
        Me.PrintDistancesButton.Text = "Print Distance Table"
        Me.PrintDistancesButton.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(11, 561)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(164, 28)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Print Club Member Register"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ShowAllMembersButton
        '
        Me.ShowAllMembersButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowAllMembersButton.Location = New System.Drawing.Point(253, 26)
        Me.ShowAllMembersButton.Name = "ShowAllMembersButton"
        Me.ShowAllMembersButton.Size = New System.Drawing.Size(58, 23)
        Me.ShowAllMembersButton.TabIndex = 8
        Me.ShowAllMembersButton.Text = "Show All"
        Me.ShowAllMembersButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(15, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 14)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Club"
        '
        'ClubSearchComboBox
        '
        Me.ClubSearchComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ClubSearchComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClubSearchComboBox.FormattingEnabled = True
        Me.ClubSearchComboBox.Location = New System.Drawing.Point(49, 60)
        Me.ClubSearchComboBox.Name = "ClubSearchComboBox"
        Me.ClubSearchComboBox.Size = New System.Drawing.Size(126, 23)
        Me.ClubSearchComboBox.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(193, 524)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Members"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox2.Location = New System.Drawing.Point(260, 520)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(51, 22)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(15, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 14)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Find"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox1.Location = New System.Drawing.Point(49, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(126, 21)
        Me.TextBox1.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = My.Resources.Resources.FindHS
        Me.Button2.Location = New System.Drawing.Point(181, 26)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TempMembersDataGridView
        '
        Me.TempMembersDataGridView.AllowUserToAddRows = False
        Me.TempMembersDataGridView.AllowUserToDeleteRows = False
        Me.TempMembersDataGridView.AllowUserToResizeColumns = False
        Me.TempMembersDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TempMembersDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TempMembersDataGridView.AutoGenerateColumns = False
        Me.TempMembersDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.TempMembersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TempMembersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.ClubAbrev})
        Me.TempMembersDataGridView.DataSource = Me.TempMembersBindingSource
        Me.TempMembersDataGridView.Location = New System.Drawing.Point(11, 98)
        Me.TempMembersDataGridView.MultiSelect = False
        Me.TempMembersDataGridView.Name = "TempMembersDataGridView"
        Me.TempMembersDataGridView.ReadOnly = True
        Me.TempMembersDataGridView.RowHeadersVisible = False
        Me.TempMembersDataGridView.RowHeadersWidth = 25
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TempMembersDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.TempMembersDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TempMembersDataGridView.Size = New System.Drawing.Size(300, 419)
        Me.TempMembersDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MemberNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Member"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LoftName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "LoftName"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 165
        '
        'ClubAbrev
        '
        Me.ClubAbrev.DataPropertyName = "ClubAbrev"
        Me.ClubAbrev.HeaderText = "Club"
        Me.ClubAbrev.Name = "ClubAbrev"
        Me.ClubAbrev.ReadOnly = True
        Me.ClubAbrev.Width = 83
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DeleteMemberButton)
        Me.GroupBox3.Controls.Add(Me.AcceptChangesButton)
        Me.GroupBox3.Controls.Add(Me.CancelUpdateMemberButton)
        Me.GroupBox3.Controls.Add(Me.AddMemberButton)
        Me.GroupBox3.Location = New System.Drawing.Point(335, 610)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(670, 54)
        Me.GroupBox3.TabIndex = 65
        Me.GroupBox3.TabStop = False
        '
        'HiddenUnionNameTextBox
        '
        Me.HiddenUnionNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "UnionName", True))
        Me.HiddenUnionNameTextBox.Location = New System.Drawing.Point(908, 69)
        Me.HiddenUnionNameTextBox.Name = "HiddenUnionNameTextBox"
        Me.HiddenUnionNameTextBox.Size = New System.Drawing.Size(84, 20)
        Me.HiddenUnionNameTextBox.TabIndex = 60
        '
        'UnionInfoBindingSource
        '
        Me.UnionInfoBindingSource.DataMember = "UnionInfo"
        Me.UnionInfoBindingSource.DataSource = Me.DataSet1
        '
        'HiddenUnionAbrevTextBox
        '
        Me.HiddenUnionAbrevTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "UnionAbrev", True))
        Me.HiddenUnionAbrevTextBox.Location = New System.Drawing.Point(922, 53)
        Me.HiddenUnionAbrevTextBox.Name = "HiddenUnionAbrevTextBox"
        Me.HiddenUnionAbrevTextBox.Size = New System.Drawing.Size(60, 20)
        Me.HiddenUnionAbrevTextBox.TabIndex = 61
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BirdsTableAdapter = Nothing
        Me.TableAdapterManager.ClockDetailTableAdapter = Nothing
        Me.TableAdapterManager.ClubsTableAdapter = Nothing
        Me.TableAdapterManager.CombinesTableAdapter = Nothing
        Me.TableAdapterManager.FederationsTableAdapter = Nothing
        Me.TableAdapterManager.MembersTableAdapter = Me.MembersTableAdapter
        Me.TableAdapterManager.ParticipantsTableAdapter = Nothing
        Me.TableAdapterManager.RacePointsTableAdapter = Nothing
        Me.TableAdapterManager.RaceProgramTableAdapter = Nothing
        Me.TableAdapterManager.RaceResultsTableAdapter = Nothing
        Me.TableAdapterManager.SchemesTableAdapter = Nothing
        Me.TableAdapterManager.UnionInfoTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VelriRel.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClubsTableAdapter
        '
        Me.ClubsTableAdapter.ClearBeforeFill = True
        '
        'UnionInfoTableAdapter
        '
        Me.UnionInfoTableAdapter.ClearBeforeFill = True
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
        'DistancesBindingSource
        '
        Me.DistancesBindingSource.DataMember = "Distances"
        Me.DistancesBindingSource.DataSource = Me.DataSet1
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
        'CombinesTableAdapter
        '
        Me.CombinesTableAdapter.ClearBeforeFill = True
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.MidnightBlue
        Label13.Location = New System.Drawing.Point(14, 111)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(74, 14)
        Label13.TabIndex = 71
        Label13.Text = "(Combine 1)"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Label14.Location = New System.Drawing.Point(14, 141)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(74, 14)
        Label14.TabIndex = 72
        Label14.Text = "(Combine 2)"
        '
        'Members
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1012, 678)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.HiddenUnionAbrevTextBox)
        Me.Controls.Add(Me.HiddenUnionNameTextBox)
        Me.Name = "Members"
        Me.Text = "Members"
        CType(Me.TempMembersMembersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempMembersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.BenzingLivePanel.ResumeLayout(False)
        Me.BenzingLivePanel.PerformLayout()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CombinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TempMembersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RacePointsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistancesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
