''' <summary>
''' The main screen: Encode opens the lock screen.
''' </summary>
Public Class welcome

    Private Sub uxEncode_Click(sender As Object, e As EventArgs) Handles uxEncode.Click
        lock.Show()
    End Sub

End Class
