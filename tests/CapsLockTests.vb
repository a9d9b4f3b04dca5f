''' <summary>
''' Drives a loaded frmOSD through Caps Lock changes and checks that each change puts the form up,
''' with tray text naming the new state, and that the form is later removed. The tests share module
''' state from Helpers: the settings files, Boxes and the box-closing timer. So each test starts
''' with RemoveSettings and ends with CloseForm in a Finally. Shows and Removed each wait up to
''' three seconds, so a show, remove, show sequence follows the form's own timers in order.
''' </summary>
Public Class CapsLockTests

    ' The Windows stand-in counts the fonts that are made and not yet deleted.
    Private Declare Function GetGuiResources Lib "win32" (ByVal hProcess As IntPtr, ByVal uiFlags As Integer) As Integer

    ''' <summary>
    ''' Polls through Pump until the form is visible and the tray text matches exactly. It gives
    ''' False on timeout, so the assertion fails instead of hanging.
    ''' </summary>
    Private Shared Function Shows(ByVal frm As frmOSD, ByVal state As String) As Boolean
        Return Pump(3000, Function() frm.Visible AndAlso frm.niMain.Text = "DKOSD - Caps Lock is " & state)
    End Function

    Private Shared Function Removed(ByVal frm As frmOSD) As Boolean
        ' Removal counts only once the form is hidden and OSDCleared is also set.
        Return Pump(3000, Function() Not frm.Visible AndAlso OSDCleared)
    End Function

    <Fact>
    Public Sub EachChangeShowsTheStateAtLoadsPlace()
        RemoveSettings()
        Dim frm As frmOSD = LoadForm()
        Try
            Assert.True(frm.tmrTestCaps.Enabled)
            Assert.True(Shows(frm, "OFF"))
            Assert.True(Removed(frm))
            ' The key is pressed only after removal, because a change made while a message is up
            ' waits for the removal tick.
            PressCapsLock()
            Assert.True(Shows(frm, "ON"))
            Assert.True(frm.TopMost)
            Assert.NotNull(frm.Region)
            Dim primary As Rectangle = Screen.PrimaryScreen.Bounds
            ' The expected place is half the primary screen's size less fixed offsets, using
            ' integer division.
            Assert.Equal(primary.Height \ 2 - 164, frm.Top)
            Assert.Equal(primary.Width \ 2 - 314, frm.Left)
            Assert.True(Removed(frm))
            PressCapsLock()
            Assert.True(Shows(frm, "OFF"))
            ' No message box may come up during the whole sequence.
            Assert.Empty(Boxes)
        Finally
            CloseForm(frm)
        End Try
    End Sub

    <Fact>
    Public Sub ALoadErrorStillStartsTheCapsLockCheck()
        RemoveSettings()
        ' scr.pos cannot be written when a folder stands in its place.
        Dim folder As String = Path.Combine(SettingsFolder, "scr.pos")
        ' A folder with the settings file's name makes the write fail, so loading meets an error.
        Directory.CreateDirectory(folder)
        Dim frm As frmOSD = LoadForm()
        Try
            Assert.True(Shows(frm, "OFF"))
        Finally
            ' The folder is removed before CloseForm, because its RemoveSettings treats scr.pos as
            ' a file.
            Directory.Delete(folder)
            CloseForm(frm)
        End Try
    End Sub

    <Fact>
    Public Sub TheSameStateIsShownOnce()
        RemoveSettings()
        Dim frm As frmOSD = LoadForm()
        Try
            Assert.True(Shows(frm, "OFF"))
            Assert.True(Removed(frm))
            ' With no key press, 1500 ms pass without the form coming back: an unchanged state is
            ' not shown again.
            Assert.False(Pump(1500, Function() frm.Visible))
        Finally
            CloseForm(frm)
        End Try
    End Sub

    <Fact>
    Public Sub AChangeWhileShownWaitsForTheRemovalTick()
        RemoveSettings()
        Dim frm As frmOSD = LoadForm()
        Try
            Assert.True(Shows(frm, "OFF"))
            PressCapsLock()
            ' Within 300 ms of the press, the tray text must not yet end with ON.
            Assert.False(Pump(300, Function() frm.niMain.Text.EndsWith("ON")))
            Assert.True(Removed(frm))
            Assert.True(Shows(frm, "ON"))
            Assert.True(Removed(frm))
            ' A second press returns the key to off, since its state outlasts the test.
            PressCapsLock()
        Finally
            CloseForm(frm)
        End Try
    End Sub

    <Theory>
    <InlineData("cmdShow")>
    <InlineData("cmdCapNum")>
    <InlineData("cmdRemove")>
    Public Sub HiddenButtonRunsWithoutItsErrorBoxAndKeepsNoFont(ByVal name As String)
        RemoveSettings()
        Dim frm As frmOSD = LoadForm()
        Try
            Dim button As Button = frm.Controls(name)
            ' PerformClick does nothing on a hidden button, so the button is shown first.
            button.Visible = True
            ' The count is taken before the click, so a font made during the click and never
            ' deleted raises it.
            Dim fonts As Integer = GetGuiResources(Process.GetCurrentProcess().Handle, 0)
            Assert.Null(BoxText(Sub() button.PerformClick()))
            Assert.Equal(fonts, GetGuiResources(Process.GetCurrentProcess().Handle, 0))
        Finally
            CloseForm(frm)
        End Try
    End Sub

End Class
