''' <summary>
''' Locks the message box text with AES under a key derived from the typed pass text, replacing it
''' with Base64 ciphertext, and unlocks by reversing those steps. Both handlers stop at NoKey when
''' no key is typed, then build a fresh cipher from KeyedAes, so unlocking needs the same key text.
''' </summary>
Public Class lock

    Private Sub uxLock_Click(sender As Object, e As EventArgs) Handles uxLock.Click
        If NoKey() Then Return
        Using cipher = KeyedAes(), encryptor = cipher.CreateEncryptor()
            Dim message = Encoding.UTF8.GetBytes(uxMessage.Text)
            ' Base64 lets the ciphertext sit in the text box and be copied; with default padding a
            ' 5-byte message becomes 16 bytes, shown as 24 characters.
            uxMessage.Text = Convert.ToBase64String(encryptor.TransformFinalBlock(message, 0, message.Length))
        End Using
    End Sub

    Private Sub uxUnlock_Click(sender As Object, e As EventArgs) Handles uxUnlock.Click
        If NoKey() Then Return
        Try
            Using cipher = KeyedAes(), decryptor = cipher.CreateDecryptor()
                Dim locked = Convert.FromBase64String(uxMessage.Text)
                ' Strict UTF-8 also refuses the rare wrong key whose padding happens to look right.
                uxMessage.Text = New UTF8Encoding(False, True).GetString(decryptor.TransformFinalBlock(locked, 0, locked.Length))
            End Using
        Catch
            ' Bad Base64, failed padding and invalid UTF-8 all land here and share one message.
            MessageBox.Show("This key does not unlock this message, or the message was never locked.")
        End Try
    End Sub

    Private Sub uxBackButton_Click(sender As Object, e As EventArgs) Handles uxBackButton.Click
        Close()
    End Sub

    Private Sub uxCopy_Click(sender As Object, e As EventArgs) Handles uxCopy.Click
        If uxMessage.Text <> "" Then Clipboard.SetText(uxMessage.Text)
    End Sub

    Private Function NoKey() As Boolean
        If uxPass.Text <> "" Then Return False
        MessageBox.Show("Type a key first.")
        Return True
    End Function

    ' The same key always gives the same AES key and IV, so the same message locks to the same text.
    Private Function KeyedAes() As Aes
        Dim derived As New Rfc2898DeriveBytes(uxPass.Text, Encoding.UTF8.GetBytes("SETool.lock"), 10000)
        Dim cipher = Aes.Create()
        ' Each GetBytes call continues one stream, so the key is the first 32 bytes and the IV the
        ' next 16; swapping these lines changes both.
        cipher.Key = derived.GetBytes(32)
        cipher.IV = derived.GetBytes(16)
        Return cipher
    End Function

End Class
