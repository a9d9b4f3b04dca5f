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
    ''' Loads a new frmOSD the way the program starts it, with the settings files it is given.
    ''' </summary>
    Friend Function LoadForm() As frmOSD
        Dim frm As New frmOSD
        frm.Show()
        Return frm
    End Function

    Friend Sub CloseForm(ByVal frm As frmOSD)
        frm.niMain.Visible = False
        frm.Close()
        RemoveSettings()
    End Sub

    ''' <summary>
    ''' Runs the action and gives back the text of the message box it put up (Nothing without
    ''' one), closing the box from a timer.
    ''' </summary>
    Friend Function BoxText(ByVal action As Action) As String
        Dim text As String = Nothing
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        t.Dispose()
        Return text
    End Function

End Module
