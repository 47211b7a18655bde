' Checks a typed password against the mode held in the shared SelectedUI value, and opens the
' matching feature when the password is right. Three modes compare against fixed text and always
' leave PWverified False. Every other mode compares against the shared PW and sets PWverified True
' on a match. A wrong entry clears the box and keeps the form open for another try.
Imports System.Windows.Forms

Public Class Password
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If SelectedUI = "ChangeUnion" Then
            If PWTextBox.Text = "<CHANGE_UNION_PASSWORD>" Then
                Me.Close()
                Me.Refresh()
                Dim iResponse As MsgBoxResult = MsgBox("Are you absolutely sure you want to change the Union Name ?", MsgBoxStyle.YesNo)
                If iResponse = MsgBoxResult.No Then
                    PWTextBox.Clear()
                    Close()
                    Exit Sub
                Else
                    SetUnionName.Show()
                    Me.Close()
                End If
            Else
                PWTextBox.Clear()
                MsgBox("Wrong Password.. Try Again !", MsgBoxStyle.Information)
                Exit Sub
            End If
        End If
        ' Reached only after a correct password and a Yes answer, since every other path above
        ' exits first. It resets PWverified, so this mode never counts as a general login.
        If SelectedUI = "ChangeUnion" Then
            PWverified = False
            PWTextBox.Clear()
            Exit Sub
        End If

        If SelectedUI = "Limitations" Then
            If PWTextBox.Text = "<LIMITATIONS_PASSWORD>" Then
                MsgBox("Please remember to make a back-up before you continue !")
                Dim newMDIChildForm3 As New ClubLimitations()
                newMDIChildForm3.MdiParent = Form1
                newMDIChildForm3.Show()
                Me.Close()
            Else
                PWTextBox.Clear()
                MsgBox("Wrong Password.. Try Again !", MsgBoxStyle.Information)
                Exit Sub
            End If
        End If
        If SelectedUI = "Limitations" Then
            PWverified = False
            PWTextBox.Clear()
            Exit Sub
        End If

        If SelectedUI = "DordevanSecret" Then
            If PWTextBox.Text = "<SECRET_PASSWORD>" Then

                ' Flips the saved enjoy flag each time the correct text is entered and saves it at
                ' once. The message below says the change applies after a restart.
                If Settings1.Default.enjoy = False Then
                    Settings1.Default.enjoy = True
                    Settings1.Default.Save()
                Else
                    If Settings1.Default.enjoy = True Then
                        Settings1.Default.enjoy = False
                        Settings1.Default.Save()
                    End If
                End If
                MsgBox("Congratulations !, Please restart the program to apply changes !")
                Me.Close()

            Else
                PWTextBox.Clear()
                MsgBox("Wrong Password.. Try Again !", MsgBoxStyle.Information)
                Exit Sub
            End If
        End If
        If SelectedUI = "DordevanSecret" Then
            PWverified = False
            PWTextBox.Clear()
            Exit Sub
        End If
        ' Every mode not handled above, such as Admin or Members, is checked against the shared
        ' PW.
        If PWTextBox.Text = PW Then
        Else
            MsgBox("Wrong Password.. Try Again !", MsgBoxStyle.Information)
            PWTextBox.Clear()
            PWverified = False
            Exit Sub
        End If

        If SelectedUI = "Admin" Then

            PWTextBox.Clear()
            Me.Close()
            ' Creates a new Admin child each time, hosts it inside Form1, and then disposes the
            ' union info form.
            fAdmin = New Admin
            fAdmin.MdiParent = Form1
            fAdmin.Show()
            fUnionInfo.Dispose()
            fUnionInfo.Close()
        End If
        If SelectedUI = "Members" Then
        End If

        PWverified = True
        PWTextBox.Clear()
        Me.Close()
    End Sub

    Private Sub Password_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets the Enter key submit the password through Button1_Click.
        Me.AcceptButton = Button1
    End Sub
End Class
