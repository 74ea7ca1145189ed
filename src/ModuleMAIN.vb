Public Module ModuleMAIN

    'FrameServe settings: set by FormFRAMESERVE, read by the rest of the program
    Public _INDEX_FRAMESERVEAUDIO As Byte = 0
    Public _AC3 As String = " -DD=1"
    Public _FORCEFILM As String = " -FO=0"
    Public FrameServe As Boolean = False

    Sub Main(ByVal args() As String)
        Application.Run(New FormMAIN(args))
    End Sub

End Module
