''' <summary>
''' Tools › Download / Restore Database: replaces the local database with the one Admin uploaded to
''' the union's web server, or with the backup copy Form1 made at start-up.
''' </summary>
Public Class RestoreDatabase

    ''' <summary>
    ''' The database folder, built as Form1 builds it.
    ''' </summary>
    Private ReadOnly DataPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\VelriRel\"

    Private Sub RestoreDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Location = New Point(0, 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Downloads to a file beside the database, and only after a Yes copies it over the database.
    ''' </summary>
    Private Sub DownloadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadButton.Click
        Dim Downloaded As String = DataPath & "LanraRenDB_Download.sdf"
        PictureBox1.Visible = True
        Me.Refresh()
        Try
            Using Client As New Net.WebClient
                Client.DownloadFile("http://racefiles.example/Database/LanraRenDB.sdf", Downloaded)
            End Using
            PictureBox1.Visible = False
            If MsgBox("The Database has been downloaded. Replace your Database with it ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                IO.File.Copy(Downloaded, DataPath & "LanraRenDB.sdf", True)
                MsgBox("The Database has been replaced. Please restart the program.")
            End If
            IO.File.Delete(Downloaded)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        PictureBox1.Visible = False
    End Sub

    Private Sub RestoreBackupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreBackupButton.Click
        If MsgBox("Replace your Database with the backup made when the program started ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
            Exit Sub
        End If
        Try
            IO.File.Copy(DataPath & "LanraRenDB_BackUp.sdf", DataPath & "LanraRenDB.sdf", True)
            MsgBox("The Database has been restored. Please restart the program.")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
