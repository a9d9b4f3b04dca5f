Module Module1

    ''' <summary>
    ''' False until set.
    ''' </summary>
    Public OSDCleared As Boolean


    Sub MAIN()

        ' Uses the form's default instance, creating it if needed.
        frmOSD.Hide()
    End Sub

End Module
