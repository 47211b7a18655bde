' Runs the application's main MDI window, which opens every other tool as a child or dialog. The
' shared constructor runs once, before the first Form1 is built: it points DataDirectory at the
' per-user application data folder and copies the database to a backup file. Load then checks the
' regional formats and exits on the first mismatch; otherwise it opens the Menu child and restores
' the juniors option. Most menu handlers close every child except Menu before opening one new
' child, so the Menu window stays open throughout.
Imports System.Data.SqlServerCe
Imports System.Globalization
Imports System.Net
Imports AutoUpdaterDotNET


Public Class Form1

#Region "This section deals with backing up the SDF database on startup"

    ''' <summary>
    ''' Runs before Load, so the backup is taken before anything in this form can open the database.
    ''' </summary>
    Shared Sub New()
        Dim path As String

        'Set our datadirectory appdomain to the appdata folder
        Dim CorrectPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        ' Connection strings that use |DataDirectory| resolve to this folder. Here the folder has
        ' no trailing backslash, while the path built below adds one before the file names.
        System.AppDomain.CurrentDomain.SetData("DataDirectory", CorrectPath & "\VelriRel")

        'Create the path to our folder
        path = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\VelriRel\"

        'Create the path to our original database
        Dim DBPath As String = path & "LanraRenDB.sdf"

        'Save the database backup there
        Try
            ' Overwrite is True, so each launch replaces the previous backup with the current
            ' database. A missing file or a locked database raises an error, which is shown and
            ' then ignored, so startup continues without a fresh backup.
            IO.File.Copy(DBPath, path & "LanraRenDB_BackUp.sdf", True)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Only the first mismatch is reported. Application.Exit does not return from this handler,
        ' so each branch returns after it.
        If CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern <> "dd/MM/yyyy" Then
            ' For example, a culture whose short date pattern is M/d/yyyy fails here, and the time
            ' and number checks are never reached.
            MsgBox("Your PC is not set to the correct Date Format. Please change your date format settings in 'Control Panel'" & vbCrLf & "Contact your Race Secretary for more info")
            Application.Exit()
            Return
        ElseIf CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern <> "HH:mm:ss" Then
            ' Only a 24-hour pattern with seconds passes; a pattern such as h:mm:ss tt fails.
            MsgBox("Your PC is not set to the correct Time Format. Please change your Time format settings in 'Control Panel'" & vbCrLf & "Contact your Race Secretary for more info")
            Application.Exit()
            Return
        ElseIf CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator <> "." Then
            ' A culture that uses a comma as its decimal separator fails here.
            MsgBox("Your PC is not set to the correct Number Format. Please change your Number format settings in 'Control Panel'" & vbCrLf & "Contact your Race Secretary for more info")
            Application.Exit()
            Return
        End If


        ' Starts disabled; the close handler below switches it off again and re-enables the
        ' secondary display item.
        CloseResultsOnTVToolStripMenuItem.Enabled = False

        ' The tool handlers below close every other child form but keep the one named Menu.
        Dim MenuForm As New Menu
        MenuForm.MdiParent = Me
        MenuForm.Show()
        MenuForm.Refresh()

        ' Any failure here is ignored, so Load still goes on to restore the juniors option.
        Try ' Blank out last result report
            ChecklistRprt.SetDataSource("")
            Reports.Refresh()
            ChecklistRprt.Dispose()
            ChecklistRprt.Close()
        Catch ex As Exception
        End Try

        ' Default all to Main Results
        If Settings1.Default.IncludeJuniors = True Then
            IncludeJuniorsInMainResultsToolStripMenuItem.Checked = True
        ElseIf Settings1.Default.IncludeJuniors = False Then
            IncludeJuniorsInMainResultsToolStripMenuItem.Checked = False
        End If

    End Sub

    Private Sub CoordinateConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoordinateConverterToolStripMenuItem.Click
        ' Other children are not closed, and each click opens another converter.
        Dim Co_Ord As New CoordinateConverter
        Co_Ord.MdiParent = Me
        Co_Ord.Show()
    End Sub

    Private Sub ExportResultsToFlashdriveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportResultsToFlashdriveToolStripMenuItem.Click

        ' Children are matched by their Name, so only a form named Menu survives; the export form
        ' then opens on its own.
        For Each ChildForm As Form In Me.MdiChildren
            ' Close each child form, except the Menu.
            If Not ChildForm.FindForm.Name = "Menu" Then
                ChildForm.Close()
            End If
        Next
        Dim ExportResultsForm As New ExportResults
        ExportResultsForm.MdiParent = Me
        ExportResultsForm.Show()

    End Sub

    Private Sub ImportResultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportResultsToolStripMenuItem.Click

        For Each ChildForm As Form In Me.MdiChildren
            ' Close each child form, except the Menu.
            If Not ChildForm.FindForm.Name = "Menu" Then
                ChildForm.Close()
            End If
        Next


        Dim ImportResultsForm As New ImportResults
        ImportResultsForm.MdiParent = Me
        ImportResultsForm.Show()

    End Sub

    Private Sub BirdSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BirdSearchToolStripMenuItem.Click
        Dim BirdSearchForm As New BirdSearch
        BirdSearchForm.MdiParent = Me
        BirdSearchForm.Show()
    End Sub

    Private Sub SecondaryDisplayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondaryDisplayToolStripMenuItem.Click
        ' Uses the default form instance, so repeated clicks show the same window rather than a
        ' new one.
        SelectResults.MdiParent = Me
        SelectResults.Show()
    End Sub

    ''' <summary>
    ''' Closes all three display sizes whichever one is open, and swaps the two menu items back to
    ''' their starting state.
    ''' </summary>
    Private Sub CloseResultsOnTVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseResultsOnTVToolStripMenuItem.Click
        CloseResultsOnTVToolStripMenuItem.Enabled = False
        SecondaryDisplayToolStripMenuItem.Enabled = True
        DisplayExt_800x600.Close()
        DisplayExt_1280x720.Close()
        DisplayExt_1920x1080.Close()
    End Sub

    Private Sub AdminUnionRaceSecretaryOnlyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdminUnionRaceSecretaryOnlyToolStripMenuItem.Click

        ' SelectedUI is assigned before the password dialog opens; the limitations handler uses
        ' the same dialog with a different value.
        SelectedUI = "Admin"
        Password.ShowDialog()

    End Sub

    Private Sub DownloadLatestDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadLatestDatabaseToolStripMenuItem.Click
        For Each ChildForm As Form In Me.MdiChildren
            ' Close each child form, except the Menu.
            If Not ChildForm.FindForm.Name = "Menu" Then
                ChildForm.Close()
            End If
        Next


        Dim DownloadLatestDatabaseForm As New RestoreDatabase
        DownloadLatestDatabaseForm.MdiParent = Me
        DownloadLatestDatabaseForm.Show()
    End Sub

    Private Sub UnionMembersReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnionMembersReportToolStripMenuItem.Click
        ' Modal, so the main window is blocked until the list is closed.
        UnionMemberList.ShowDialog()
    End Sub
    Private Sub CheckForSoftwareUpdateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CheckForSoftwareUpdateToolStripMenuItem.Click
        CheckForUpdate()
    End Sub

    ' Uses AutoUpdater.NET to check if there's an update available
    Public Sub CheckForUpdate()
        Try
            Dim request As WebRequest = WebRequest.Create("http://updates.example/Downloads/Update.xml")
            ' A cheap reachability probe: if the server cannot be reached, GetResponse throws, the
            ' message is shown, and the updater never starts.
            request.Method = "HEAD" ' Retrieve only header
            Dim response As WebResponse = request.GetResponse()
            response.Close()
            'where xml file is any valid URL where your 'AutoUpdate.xml' file will lie
            ' The xml file will contain no less and no more than this:
            '<?xml version="1.0" encoding="utf-8"?>
            ' <item>
            '<version>3.2.1.0</version>
            '<url>http://yoursite.com/yourfile.exe</url>
            '<changelog>http://yoursite.com/changelog.html</changelog>
            '</item>

            AutoUpdaterDotNET.AutoUpdater.LetUserSelectRemindLater = False
            ' The user cannot pick a reminder delay, so these two lines fix it at one day.
            AutoUpdaterDotNET.AutoUpdater.RemindLaterTimeSpan = RemindLaterFormat.Days
            AutoUpdaterDotNET.AutoUpdater.RemindLaterAt = 1
            AutoUpdaterDotNET.AutoUpdater.OpenDownloadPage = True
            ' Runs only after the header request above has succeeded.
            AutoUpdaterDotNET.AutoUpdater.Start("http://updates.example/Downloads/Update.xml")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RecalculateRaceResultsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RecalculateRaceResultsToolStripMenuItem.Click
        For Each ChildForm As Form In Me.MdiChildren
            ' Close each child form, except the Menu.
            If Not ChildForm.FindForm.Name = "Menu" Then
                ChildForm.Close()
            End If
        Next
        Dim RecalculateForm As New Recalculate
        RecalculateForm.MdiParent = Me
        RecalculateForm.Show()
    End Sub

    Private Sub CreatePigeonUniverseXmlFileToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CreatePigeonUniverseXmlFileToolStripMenuItem.Click
        ' Shown without MdiParent, so it opens as a separate window outside the MDI area.
        PigeonUniverseFile.Show()
    End Sub

    Private Sub ClubLimitationsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ClubLimitationsToolStripMenuItem.Click
        SelectedUI = "Limitations"
        Password.ShowDialog()
    End Sub

    Private Sub IncludeJuniorsInMainResultsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IncludeJuniorsInMainResultsToolStripMenuItem.Click
        ' Flips the stored value and saves it, so the choice persists across launches; this
        ' handler does not set the menu item's Checked state itself.
        If Settings1.Default.IncludeJuniors = False Then
            Settings1.Default.IncludeJuniors = True
            Settings1.Default.Save()
        ElseIf Settings1.Default.IncludeJuniors = True Then
            Settings1.Default.IncludeJuniors = False
            Settings1.Default.Save()
        End If
    End Sub
End Class
