Imports System.Text
Imports System.Security.Cryptography
Public Class Activation

    ''' <summary>
    ''' Fixed initialization vector for the TripleDES cipher, so the same club name always yields
    ''' the same ciphertext and therefore the same expected key.
    ''' </summary>
    Dim lbtVector() As Byte = {&HF0, 3, &H2D, &H1D, 0, &H4C, &HAD, &H3C}
    Dim lscryptoKey As String = ""
    Private Sub ActivateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateButton.Click


        ' The five boxes are joined in order into the shared ActivationKey that psEncrypt compares
        ' against.
        ActivationKey = TextBox1.Text + TextBox2.Text + TextBox3.Text + TextBox4.Text + TextBox5.Text

        ' Either field being empty stops here, so psEncrypt is never reached with an empty entered
        ' key.
        If ClubNameTextBox.Text = "" Or ActivationKey = "" Then
            MsgBox("You must enter both the Club FullName and Activation Key")
            Return
        End If

        ' The return value is ignored; the result arrives through SWunlocked, which psEncrypt
        ' sets.
        psEncrypt(ClubNameTextBox.Text)

        If SWunlocked = False Then
            MsgBox("Activation Failed - Enter the correct Activation Key or check if you enterded Club FullName correctly !")
        ElseIf SWunlocked = True Then
            MsgBox("Club Activated !")
            fUnionInfo.ClubFullNameTextBox.Text = ClubName
            Me.Dispose()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Derives the expected key from the club name and, as a side effect, sets SWunlocked and
    ''' ClubName and may fill the hidden key field.
    ''' </summary>
    Public Function psEncrypt(ByVal sInputVal As String) As String
        Dim bytIn As Byte()
        Dim provider As New TripleDESCryptoServiceProvider
        Dim provider_hash As New MD5CryptoServiceProvider
        Dim c_char As String
        Dim c_ascii As String
        Dim n As Integer


        lscryptoKey = sInputVal
        psEncrypt = ""
        Try
            bytIn = System.Text.ASCIIEncoding.ASCII.GetBytes(sInputVal)
            ' The club name is its own key; its MD5 hash gives 16 bytes, a valid TripleDES key
            ' size.
            provider.Key = provider_hash.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(lscryptoKey))
            provider.IV = lbtVector

            sInputVal = Convert.ToBase64String(provider.CreateEncryptor().TransformFinalBlock(bytIn, 0, bytIn.Length))

            psEncrypt = sInputVal

        Catch cryptoException As CryptographicException
            ' After any caught error psEncrypt stays empty, so the derived key is empty and cannot
            ' match a non-empty entry.
            MsgBox(cryptoException.Message)
        Catch formatException As FormatException
            MsgBox(formatException.Message)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            provider.Clear()
            provider_hash.Clear()
            provider = Nothing
            provider_hash = Nothing
        End Try

        c_ascii = ""
        c_char = psEncrypt

        ' Each Base64 character becomes its decimal ASCII code, e.g. "QU" gives 81 and 85, making
        ' "8185".
        For n = 1 To Len(c_char)
            c_ascii = c_ascii & Asc(Mid(c_char, n, 1))
        Next
        ' Keeps at most the first 25 digits, matching five boxes of five characters.
        c_ascii = Mid(c_ascii, 1, 25)

        If c_ascii = ActivationKey Then
            SWunlocked = True
            ClubName = ClubNameTextBox.Text
            fUnionInfo.HiddenActivationKeyTextBox.Text = c_ascii
        Else
            SWunlocked = False
            ClubName = ""
        End If

    End Function

    Private Sub TextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        ' Each box moves focus to the next once it holds five characters.
        If TextBox1.Text.Length = 5 Then TextBox2.Focus()
    End Sub
    Private Sub TextBox2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp
        If TextBox2.Text.Length = 5 Then TextBox3.Focus()
    End Sub
    Private Sub TextBox3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyUp
        If TextBox3.Text.Length = 5 Then TextBox4.Focus()
    End Sub
    Private Sub TextBox4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyUp
        If TextBox4.Text.Length = 5 Then TextBox5.Focus()
    End Sub

    Private Sub Activation_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
End Class
