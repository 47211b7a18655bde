Imports AutoUpdaterDotNET
Imports VelriRel

<Collection("UI")>
Public Class UpdateTests

    <Fact>
    Public Sub UpdateCheckTellsUpdateFromNoUpdate()
        NewDatabase()
        Dim Root As String = Path.Combine(Path.GetTempPath(), "VelriRel-web-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Root, "Downloads"))
        Dim Server As Process = StartWebServer(Root)
        Try
            Using Main As New Form1
                For Each Version As String In {"9.0.0.0", "1.0.0.0"}
                    ' Update.xml is rewritten before each check, so the server returns the new
                    ' version. The program's request reaches the server through the proxy that
                    ' StartWebServer sets.
                    File.WriteAllText(Path.Combine(Root, "Downloads", "Update.xml"), "<?xml version=""1.0"" encoding=""utf-8""?><item><version>" & Version & "</version><url>http://updates.example/Downloads/VelriRel.exe</url><changelog>http://updates.example/Downloads/changes.html</changelog></item>")
                    Main.CheckForUpdate()
                    Assert.Equal(Version = "9.0.0.0", AutoUpdater.UpdateAvailable)
                Next
            End Using
        Finally
            Server.Kill()
        End Try
    End Sub
End Class
