Module LoadExe

    ' Handed to the registration wizard at start and to Aftermarket Programming.
    Public ulChallengeCode As ULong

    ' Starts a tool that is installed beside this program.
    Public Sub LoadTBExe(ByVal exeName As String)
        Process.Start(Application.StartupPath & "\" & exeName)
    End Sub

End Module
