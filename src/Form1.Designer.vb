<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportResultsToFlashdriveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdminUnionRaceSecretaryOnlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BirdSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoordinateConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadLatestDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnionMembersReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForSoftwareUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecalculateRaceResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreatePigeonUniverseXmlFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClubLimitationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondaryDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseResultsOnTVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncludeJuniorsInMainResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportResultsToFlashdriveToolStripMenuItem, Me.ImportResultsToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExportResultsToFlashdriveToolStripMenuItem
        '
        Me.ExportResultsToFlashdriveToolStripMenuItem.Name = "ExportResultsToFlashdriveToolStripMenuItem"
        Me.ExportResultsToFlashdriveToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ExportResultsToFlashdriveToolStripMenuItem.Text = "Export Results To File"
        '
        'ImportResultsToolStripMenuItem
        '
        Me.ImportResultsToolStripMenuItem.Name = "ImportResultsToolStripMenuItem"
        Me.ImportResultsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ImportResultsToolStripMenuItem.Text = "Import Results From File"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.ViewToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdminUnionRaceSecretaryOnlyToolStripMenuItem, Me.BirdSearchToolStripMenuItem, Me.CoordinateConverterToolStripMenuItem, Me.DownloadLatestDatabaseToolStripMenuItem, Me.UnionMembersReportToolStripMenuItem, Me.CheckForSoftwareUpdateToolStripMenuItem, Me.RecalculateRaceResultsToolStripMenuItem, Me.CreatePigeonUniverseXmlFileToolStripMenuItem, Me.ClubLimitationsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'AdminUnionRaceSecretaryOnlyToolStripMenuItem
        '
        Me.AdminUnionRaceSecretaryOnlyToolStripMenuItem.Name = "AdminUnionRaceSecretaryOnlyToolStripMenuItem"
        Me.AdminUnionRaceSecretaryOnlyToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.AdminUnionRaceSecretaryOnlyToolStripMenuItem.Text = "Admin (Union Race Secretary Only)"
        '
        'BirdSearchToolStripMenuItem
        '
        Me.BirdSearchToolStripMenuItem.Name = "BirdSearchToolStripMenuItem"
        Me.BirdSearchToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.BirdSearchToolStripMenuItem.Text = "Bird Search / Bird Audit"
        '
        'CoordinateConverterToolStripMenuItem
        '
        Me.CoordinateConverterToolStripMenuItem.Name = "CoordinateConverterToolStripMenuItem"
        Me.CoordinateConverterToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.CoordinateConverterToolStripMenuItem.Text = "Co-ordinate Format Converter"
        '
        'DownloadLatestDatabaseToolStripMenuItem
        '
        Me.DownloadLatestDatabaseToolStripMenuItem.Name = "DownloadLatestDatabaseToolStripMenuItem"
        Me.DownloadLatestDatabaseToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.DownloadLatestDatabaseToolStripMenuItem.Text = "Download / Restore Database"
        '
        'UnionMembersReportToolStripMenuItem
        '
        Me.UnionMembersReportToolStripMenuItem.Name = "UnionMembersReportToolStripMenuItem"
        Me.UnionMembersReportToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.UnionMembersReportToolStripMenuItem.Text = "UnionMembersReport"
        '
        'CheckForSoftwareUpdateToolStripMenuItem
        '
        Me.CheckForSoftwareUpdateToolStripMenuItem.Name = "CheckForSoftwareUpdateToolStripMenuItem"
        Me.CheckForSoftwareUpdateToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.CheckForSoftwareUpdateToolStripMenuItem.Text = "Check for Software Update"
        '
        'RecalculateRaceResultsToolStripMenuItem
        '
        Me.RecalculateRaceResultsToolStripMenuItem.Name = "RecalculateRaceResultsToolStripMenuItem"
        Me.RecalculateRaceResultsToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.RecalculateRaceResultsToolStripMenuItem.Text = "Recalculate RaceResults"
        '
        'CreatePigeonUniverseXmlFileToolStripMenuItem
        '
        Me.CreatePigeonUniverseXmlFileToolStripMenuItem.Name = "CreatePigeonUniverseXmlFileToolStripMenuItem"
        Me.CreatePigeonUniverseXmlFileToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.CreatePigeonUniverseXmlFileToolStripMenuItem.Text = "Create Pigeon Universe Xml File"
        '
        'ClubLimitationsToolStripMenuItem
        '
        Me.ClubLimitationsToolStripMenuItem.Name = "ClubLimitationsToolStripMenuItem"
        Me.ClubLimitationsToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ClubLimitationsToolStripMenuItem.Text = "Club Limitations"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SecondaryDisplayToolStripMenuItem, Me.CloseResultsOnTVToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.ViewToolStripMenuItem.Text = "Display"
        '
        'SecondaryDisplayToolStripMenuItem
        '
        Me.SecondaryDisplayToolStripMenuItem.Name = "SecondaryDisplayToolStripMenuItem"
        Me.SecondaryDisplayToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.SecondaryDisplayToolStripMenuItem.Text = "Show Results On Secondary Display"
        '
        'CloseResultsOnTVToolStripMenuItem
        '
        Me.CloseResultsOnTVToolStripMenuItem.Name = "CloseResultsOnTVToolStripMenuItem"
        Me.CloseResultsOnTVToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.CloseResultsOnTVToolStripMenuItem.Text = "Close Results On Secondary Display"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Checked = True
        Me.SettingsToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IncludeJuniorsInMainResultsToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'IncludeJuniorsInMainResultsToolStripMenuItem
        '
        Me.IncludeJuniorsInMainResultsToolStripMenuItem.CheckOnClick = True
        Me.IncludeJuniorsInMainResultsToolStripMenuItem.Name = "IncludeJuniorsInMainResultsToolStripMenuItem"
        Me.IncludeJuniorsInMainResultsToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.IncludeJuniorsInMainResultsToolStripMenuItem.Text = "Include Juniors in Main Results"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 706)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LanraRen"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoordinateConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportResultsToFlashdriveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BirdSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondaryDisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseResultsOnTVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdminUnionRaceSecretaryOnlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadLatestDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnionMembersReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForSoftwareUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecalculateRaceResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreatePigeonUniverseXmlFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClubLimitationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncludeJuniorsInMainResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
