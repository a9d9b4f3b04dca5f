''' <summary>
''' Checks the start: what loading writes and shows in the tray, that a second process quits while
''' the first runs, and the About box text.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub LoadWritesTopAndPutsUpTheTrayMenu()
        RemoveSettings()
        Dim frm As frmOSD = LoadForm()
        Try
            Assert.Equal("Top", Setting("scr.pos"))
            Assert.Equal("DKOSD - Caps Lock Status", frm.niMain.Text)
            Assert.True(frm.niMain.Visible)
            ' The menu order here is the one PlacementTests relies on when it clicks items by
            ' index.
            Assert.Equal({"&About", "&Center of screen", "&Bottom of screen", "&Show in Screen 2", "-", "&Exit"},
                         frm.niMain.ContextMenu.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text))
        Finally
            CloseForm(frm)
        End Try
    End Sub

    <Fact>
    Public Sub ASecondStartExitsAtOnce()
        RemoveSettings()
        ' The path is quoted so that spaces in it stay one argument.
        Dim exe As String = """" & Path.Combine(SettingsFolder, "OSDCapsLock.exe") & """"
        Dim first As Process = Process.Start("mono", exe)
        Try
            Dim waited As Integer = 0
            ' The first instance is taken as loaded once scr.pos exists, with a 30 second limit.
            Do Until File.Exists(Path.Combine(SettingsFolder, "scr.pos")) OrElse waited > 30000
                Threading.Thread.Sleep(100)
                waited += 100
            Loop
            Dim second As Process = Process.Start("mono", exe)
            Assert.True(second.WaitForExit(15000))
            Assert.False(first.HasExited)
        Finally
            ' The first instance is killed in Finally so it cannot outlive the test.
            first.Kill()
            RemoveSettings()
        End Try
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        RemoveSettings()
        Dim frm As frmOSD = LoadForm()
        Try
            Dim text As String = BoxText(Sub() frm.niMain.ContextMenu.MenuItems(0).PerformClick())
            Assert.Contains("Version: " & Application.ProductVersion, text)
        Finally
            CloseForm(frm)
        End Try
    End Sub

End Class
