''' <summary>
''' The screens as the program joins them: welcome opens lock, whose buttons are clicked by name.
''' A message box is closed from a timer and counted.
''' </summary>
Public Class ScreenTests
    Implements IDisposable

    ''' <summary>
    ''' Shown in the constructor; the timer in Click never closes it, so its Visible state can be
    ''' checked after Back.
    ''' </summary>
    Private ReadOnly main As New welcome()
    Private ReadOnly screen As lock
    Private boxes As Integer

    Public Sub New()
        main.Show()
        Click(main, "uxEncode")
        ' Single throws unless the Encode click left exactly one lock form open, so the screen
        ' under test is fixed for every test.
        screen = Application.OpenForms.OfType(Of lock)().Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies OpenForms first, because closing a form removes it from the collection
        ' during the loop.
        For Each open In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
    End Sub

    Private Function Box(name As String) As TextBox
        Return CType(screen.Controls.Find(name, True).Single(), TextBox)
    End Function

    ' Clicks the named button; a message box it opens is closed and counted.
    Private Sub Click(form As Form, name As String)
        ' The timer runs only while PerformClick is running and is disposed when it returns, so a
        ' box opened by the click is closed after about 200 ms.
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        ' Forms other than main and screen are counted as boxes;
                                        ' these are the counts the tests check.
                                        For Each open In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot main AndAlso f IsNot screen).ToList()
                                            boxes += 1
                                            open.Close()
                                        Next
                                    End Sub
            closer.Start()
            CType(form.Controls.Find(name, True).Single(), Button).PerformClick()
        End Using
    End Sub

    Private Function LockWith(message As String, key As String) As String
        Box("uxMessage").Text = message
        Box("uxPass").Text = key
        Click(screen, "uxLock")
        ' Returns whatever the lock button left in uxMessage, which the tests treat as the locked
        ' text.
        Return Box("uxMessage").Text
    End Function

    <Fact>
    Public Sub EncodeOpensTheLockScreen()
        Assert.True(screen.Visible)
    End Sub

    <Fact>
    Public Sub LockThenUnlockGivesTheMessageBack()
        Const message = "Grüße aus Köln" & vbCrLf & "ñandú, 2nd line"
        Dim locked = LockWith(message, "sésame")
        Assert.NotEqual(message, locked)
        ' Locking the same message with the same key must give the same text again.
        Assert.Equal(locked, LockWith(message, "sésame"))
        Assert.NotEqual(locked, LockWith(message, "other"))
        Box("uxMessage").Text = locked
        Box("uxPass").Text = "sésame"
        Click(screen, "uxUnlock")
        Assert.Equal(message, Box("uxMessage").Text)
        Assert.Equal(0, boxes)
    End Sub

    <Fact>
    Public Sub UnlockRefusesAWrongKeyAndTextNeverLocked()
        Dim locked = LockWith("secret plans", "right")
        For Each given In {locked, "never locked"}
            Box("uxMessage").Text = given
            Box("uxPass").Text = "wrong"
            Click(screen, "uxUnlock")
            Assert.Equal(given, Box("uxMessage").Text)
        Next
        ' Each refused unlock opened one box: two inputs, two boxes.
        Assert.Equal(2, boxes)
    End Sub

    <Fact>
    Public Sub AnEmptyKeyIsRefused()
        Assert.Equal("plain", LockWith("plain", ""))
        ' uxPass still holds the empty key, so this unlock opens the second box.
        Click(screen, "uxUnlock")
        Assert.Equal("plain", Box("uxMessage").Text)
        Assert.Equal(2, boxes)
    End Sub

    <Fact>
    Public Sub BackReturnsToTheMainScreen()
        Click(screen, "uxBackButton")
        Assert.True(screen.IsDisposed)
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub CopyPathPutsTheLockedMessageOnTheClipboard()
        Dim locked = LockWith("to copy", "key")
        Click(screen, "uxCopy")
        Assert.Equal(locked, Clipboard.GetText())
        Box("uxMessage").Text = ""
        ' With uxMessage empty, Copy leaves the clipboard holding the earlier locked text.
        Click(screen, "uxCopy")
        Assert.Equal(locked, Clipboard.GetText())
    End Sub

End Class
