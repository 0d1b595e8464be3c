''' <summary>
''' Holds two private key names; load performs no work.
''' </summary>
Module MyRomInfo
#Region " Public Constants "

    Private Const co As String = "cloneof"
    Private Const de As String = "description"
#End Region

    Sub load()


    End Sub
End Module
