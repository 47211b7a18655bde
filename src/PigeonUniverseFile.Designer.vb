<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PigeonUniverseFile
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
        Dim RaceNameLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Me.DataSet1 = New VelriRel.DataSet1()
        Me.TempRaceResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceResultsTableAdapter = New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter()
        Me.TableAdapterManager = New VelriRel.DataSet1TableAdapters.TableAdapterManager()
        Me.MembersTableAdapter = New VelriRel.DataSet1TableAdapters.MembersTableAdapter()
        Me.MembersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceProgramTableAdapter = New VelriRel.DataSet1TableAdapters.RaceProgramTableAdapter()
        Me.RaceNameComboBox = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PigeonUniverseDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HiddenRaceNoTextBox = New System.Windows.Forms.TextBox()
        Me.UnionInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnionInfoTableAdapter = New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter()
        Me.ClubsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubsTableAdapter = New VelriRel.DataSet1TableAdapters.ClubsTableAdapter()
        Me.ClubComboBox = New System.Windows.Forms.ComboBox()
        Me.HiddenFedTextBox = New System.Windows.Forms.TextBox()
        RaceNameLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempRaceResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PigeonUniverseDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RaceNameLabel
        '
        RaceNameLabel.AutoSize = True
        RaceNameLabel.Location = New System.Drawing.Point(45, 197)
        RaceNameLabel.Name = "RaceNameLabel"
        RaceNameLabel.Size = New System.Drawing.Size(67, 13)
        RaceNameLabel.TabIndex = 2
        RaceNameLabel.Text = "Race Name:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(45, 112)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(31, 13)
        Label3.TabIndex = 8
        Label3.Text = "Club:"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TempRaceResultsBindingSource
        '
        Me.TempRaceResultsBindingSource.DataMember = "TempRaceResults"
        Me.TempRaceResultsBindingSource.DataSource = Me.DataSet1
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
        Me.TableAdapterManager.MembersTableAdapter = Me.MembersTableAdapter
        Me.TableAdapterManager.ParticipantsTableAdapter = Nothing
        Me.TableAdapterManager.RacePointsTableAdapter = Nothing
        Me.TableAdapterManager.RaceProgramTableAdapter = Nothing
        Me.TableAdapterManager.RaceResultsTableAdapter = Me.RaceResultsTableAdapter
        Me.TableAdapterManager.SchemesTableAdapter = Nothing
        Me.TableAdapterManager.UnionInfoTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VelriRel.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MembersTableAdapter
        '
        Me.MembersTableAdapter.ClearBeforeFill = True
        '
        'MembersBindingSource
        '
        Me.MembersBindingSource.DataMember = "Members"
        Me.MembersBindingSource.DataSource = Me.DataSet1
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
        'RaceNameComboBox
        '
        Me.RaceNameComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.RaceNameComboBox.DataSource = Me.RaceProgramBindingSource
        Me.RaceNameComboBox.DisplayMember = "RaceName"
        Me.RaceNameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RaceNameComboBox.FormattingEnabled = True
        Me.RaceNameComboBox.Location = New System.Drawing.Point(118, 194)
        Me.RaceNameComboBox.Name = "RaceNameComboBox"
        Me.RaceNameComboBox.Size = New System.Drawing.Size(293, 21)
        Me.RaceNameComboBox.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(190, 309)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Create Xml File"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PigeonUniverseDataBindingSource
        '
        Me.PigeonUniverseDataBindingSource.DataSource = Me.DataSet1
        Me.PigeonUniverseDataBindingSource.Position = 0
        '
        'HiddenRaceNoTextBox
        '
        Me.HiddenRaceNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RaceProgramBindingSource, "RaceNo", True))
        Me.HiddenRaceNoTextBox.Location = New System.Drawing.Point(128, 194)
        Me.HiddenRaceNoTextBox.Name = "HiddenRaceNoTextBox"
        Me.HiddenRaceNoTextBox.Size = New System.Drawing.Size(40, 20)
        Me.HiddenRaceNoTextBox.TabIndex = 13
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
        'ClubComboBox
        '
        Me.ClubComboBox.DataSource = Me.ClubsBindingSource
        Me.ClubComboBox.DisplayMember = "ClubName"
        Me.ClubComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ClubComboBox.FormattingEnabled = True
        Me.ClubComboBox.Location = New System.Drawing.Point(118, 109)
        Me.ClubComboBox.Name = "ClubComboBox"
        Me.ClubComboBox.Size = New System.Drawing.Size(194, 21)
        Me.ClubComboBox.TabIndex = 14
        '
        'HiddenFedTextBox
        '
        Me.HiddenFedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClubsBindingSource, "Fed", True))
        Me.HiddenFedTextBox.Location = New System.Drawing.Point(119, 109)
        Me.HiddenFedTextBox.Name = "HiddenFedTextBox"
        Me.HiddenFedTextBox.Size = New System.Drawing.Size(147, 20)
        Me.HiddenFedTextBox.TabIndex = 15
        '
        'PigeonUniverseFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(507, 373)
        Me.Controls.Add(Me.ClubComboBox)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(RaceNameLabel)
        Me.Controls.Add(Me.RaceNameComboBox)
        Me.Controls.Add(Me.HiddenRaceNoTextBox)
        Me.Controls.Add(Me.HiddenFedTextBox)
        Me.Name = "PigeonUniverseFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PigeonUniverseXmlFile"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempRaceResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PigeonUniverseDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet1 As VelriRel.DataSet1
    Friend WithEvents TempRaceResultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RaceResultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RaceResultsTableAdapter As VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter
    Friend WithEvents TableAdapterManager As VelriRel.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents MembersTableAdapter As VelriRel.DataSet1TableAdapters.MembersTableAdapter
    Friend WithEvents MembersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RaceProgramBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RaceProgramTableAdapter As VelriRel.DataSet1TableAdapters.RaceProgramTableAdapter
    Friend WithEvents RaceNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PigeonUniverseDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HiddenRaceNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnionInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnionInfoTableAdapter As VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter
    Friend WithEvents ClubsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClubsTableAdapter As VelriRel.DataSet1TableAdapters.ClubsTableAdapter
    Friend WithEvents ClubComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents HiddenFedTextBox As System.Windows.Forms.TextBox
End Class
