' Stand-in for AutoUpdater.NET (not served here): only what Form1.CheckForUpdate uses.
' Start fetches the update XML (<item><version/><url/><changelog/></item>), compares <version> with
' the running program's version and tells the user whether an update is offered.
Imports System.Net
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Xml.Linq
Imports Microsoft.VisualBasic

Namespace AutoUpdaterDotNET

    Public Enum RemindLaterFormat
        Minutes
        Hours
        Days
    End Enum

    Public Class AutoUpdater
        Public Shared LetUserSelectRemindLater As Boolean
        Public Shared RemindLaterTimeSpan As RemindLaterFormat
        Public Shared RemindLaterAt As Integer
        Public Shared OpenDownloadPage As Boolean

        Private Shared _updateAvailable As Boolean

        ' What the last Start found: True when the server offered a newer version than the running one.
        Public Shared ReadOnly Property UpdateAvailable As Boolean
            Get
                Return _updateAvailable
            End Get
        End Property

        ' The running program is the entry assembly; where there is none (a test host under Mono), the caller.
        <MethodImpl(MethodImplOptions.NoInlining)>
        Public Shared Sub Start(url As String)
            Dim item As XElement
            Using client As New WebClient(), stream = client.OpenRead(url)
                item = XDocument.Load(stream).Root
            End Using
            Dim offered As New Version(item.Element("version").Value.Trim())
            Dim running As Version = If(Assembly.GetEntryAssembly(), Assembly.GetCallingAssembly()).GetName().Version
            _updateAvailable = IsNewer(offered, running)
            If _updateAvailable Then
                MsgBox("Version " & offered.ToString() & " is available (you have version " & running.ToString() & ")." & vbCrLf & vbCrLf &
                       "What has changed: " & item.Element("changelog").Value.Trim() & vbCrLf &
                       "Download: " & item.Element("url").Value.Trim(), MsgBoxStyle.Information, "Update available")
            Else
                MsgBox("There is no update available. You have the latest version (" & running.ToString() & ").",
                       MsgBoxStyle.Information, "No update available")
            End If
        End Sub

        Private Shared Function IsNewer(offered As Version, running As Version) As Boolean
            Return offered > running
        End Function
    End Class

End Namespace
