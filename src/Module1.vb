Module Module1

    ''' <summary>
    ''' False until set.
    ''' </summary>
    Public OSDCleared As Boolean

    ''' <summary>
    ''' VB6's colour constant for green.
    ''' </summary>
    Public Const vbGreen As Integer = &HFF00


    Sub MAIN()

        ' Uses the form's default instance, creating it if needed.
        frmOSD.Hide()
    End Sub

End Module
