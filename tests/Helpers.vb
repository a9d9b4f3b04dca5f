<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the settings files beside the program, and the message box.
''' </summary>
Friend Module Helpers

    Friend ReadOnly SettingsFolder As String = My.Application.Info.DirectoryPath

    Friend Sub RemoveSettings()
        File.Delete(Path.Combine(SettingsFolder, "scr.pos"))
        File.Delete(Path.Combine(SettingsFolder, "scr.num"))
    End Sub

    Friend Function Setting(ByVal name As String) As String
        Return File.ReadAllText(Path.Combine(SettingsFolder, name)).Trim()
    End Function

    ''' <summary>
    ''' The texts of the message boxes that came up since the form was loaded. A timer reads and
    ''' closes each box, so that none waits for a click.
    ''' </summary>
    Friend ReadOnly Boxes As New List(Of String)
    Private BoxCloser As Timer

    Private Sub CloseBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Boxes.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Loads a new frmOSD the way the program starts it, with the settings files it is given.
    ''' </summary>
    Friend Function LoadForm() As frmOSD
        Boxes.Clear()
        BoxCloser = New Timer With {.Interval = 200}
        AddHandler BoxCloser.Tick, AddressOf CloseBoxes
        BoxCloser.Start()
        Dim frm As New frmOSD
        frm.Show()
        Return frm
    End Function

    Friend Sub CloseForm(ByVal frm As frmOSD)
        BoxCloser.Dispose()
        frm.niMain.Visible = False
        frm.Close()
        RemoveSettings()
    End Sub

    ''' <summary>
    ''' Runs the form's messages until the condition holds or the time is up.
    ''' </summary>
    Friend Function Pump(ByVal milliseconds As Integer, ByVal condition As Func(Of Boolean)) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            If condition() Then Return True
            Threading.Thread.Sleep(10)
        Loop
        Return False
    End Function

    Friend Sub PressCapsLock()
        Process.Start("xdotool", "key Caps_Lock").WaitForExit()
    End Sub

    ''' <summary>
    ''' Runs the action on a loaded form and gives back the text of the message box it put up
    ''' (Nothing without one).
    ''' </summary>
    Friend Function BoxText(ByVal action As Action) As String
        Boxes.Clear()
        action()
        Return Boxes.FirstOrDefault()
    End Function

End Module
