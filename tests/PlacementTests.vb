''' <summary>
''' Checks that the tray menu's placement items write scr.pos and scr.num and move the next Caps
''' Lock message. Items are reached by index, in the order StartTests asserts. MessagePlace waits
''' for that next message and reads the form's location.
''' </summary>
Public Class PlacementTests

    ''' <summary>
    ''' Runs the form until its next message is up and gives back where it stands.
    ''' </summary>
    Private Shared Function MessagePlace(ByVal frm As frmOSD) As Point
        ' The prefix match accepts either state.
        Assert.True(Pump(3000, Function() frm.Visible AndAlso frm.niMain.Text.StartsWith("DKOSD - Caps Lock is")))
        Return frm.Location
    End Function

    Private Shared Sub ClickTrayItem(ByVal frm As frmOSD, ByVal index As Integer)
        frm.niMain.ContextMenu.MenuItems(index).PerformClick()
    End Sub

    <Fact>
    Public Sub CenterOfScreenWritesTopAndScreen1()
        RemoveSettings()
        ' scr.pos starts as Bottom, so the Top read afterwards comes from the click.
        File.WriteAllText(Path.Combine(SettingsFolder, "scr.pos"), "Bottom")
        Dim frm As frmOSD = LoadForm()
        Try
            ClickTrayItem(frm, 1)
            Assert.Equal("Top", Setting("scr.pos"))
            Assert.Equal("Screen1", Setting("scr.num"))
        Finally
            CloseForm(frm)
        End Try
    End Sub

    <Fact>
    Public Sub BottomOfScreenWritesBottomAndPlacesTheNextMessage()
        RemoveSettings()
        Dim frm As frmOSD = LoadForm()
        Try
            ClickTrayItem(frm, 2)
            Assert.Equal("Bottom", Setting("scr.pos"))
            Assert.Equal("Screen1", Setting("scr.num"))
            Dim primary As Rectangle = Screen.PrimaryScreen.Bounds
            Dim size As Single = Control.DefaultFont.SizeInPoints
            ' For a 1920 by 1080 screen and an 8.25 point font: 960 − 16.5 − 250 = 693.5, which
            ' CInt rounds to 694. The height gives 1080 − 8.25 − 115 = 956.75, which rounds to
            ' 957.
            Assert.Equal(New Point(CInt(primary.Width / 2 - size * 2 - 250), CInt(primary.Height - size - 115)), MessagePlace(frm))
        Finally
            CloseForm(frm)
        End Try
    End Sub

    <Fact>
    Public Sub ShowInScreen2WritesScreen2AndPlacesTheNextMessageThere()
        RemoveSettings()
        Dim frm As frmOSD = LoadForm()
        Try
            ClickTrayItem(frm, 3)
            Assert.Equal("Screen2", Setting("scr.num"))
            Assert.Equal(New Point(1670, 330), MessagePlace(frm))
        Finally
            CloseForm(frm)
        End Try
    End Sub

    <Fact>
    Public Sub StartWithScreen2PlacesTheMessageThere()
        RemoveSettings()
        ' Both files are written before the form loads, so loading reads them.
        File.WriteAllText(Path.Combine(SettingsFolder, "scr.pos"), "Top")
        File.WriteAllText(Path.Combine(SettingsFolder, "scr.num"), "Screen2")
        Dim frm As frmOSD = LoadForm()
        Try
            Assert.Equal(New Point(1670, 330), MessagePlace(frm))
        Finally
            CloseForm(frm)
        End Try
    End Sub

End Class
