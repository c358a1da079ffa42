Public Class frmToolboxMain

    'Software version 12 will serve as the foundation for all future versions and will
    'be treated like a core code set.  Software upgrades to this version, such as 
    'version 12.0, will be based on the version 12 code set.

    Private ReadOnly Property IsUpgrade As Boolean
        Get
            ' This gates the release of the version 11 licence in both registration handlers
            ' below.
            Return False
        End Get
    End Property

    <Reflection.Obfuscation(Feature:="msil encryption", Exclude:=False)>
    Private Sub frmToolboxMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Registration must be initialized for 12.0 before the handlers are attached and before
        ' Run, so any events raised during Run reach the handlers below.
        Nexiq.Registration.Gui.RegistrationWizard.Initialize(Nexiq.Toolbox.Updates.SoftwareIdentifier.Toolbox12, 12, 0)
        AddHandler Nexiq.Registration.API.RegistrationAccess.Instance.RegisteredCompleted, AddressOf RegistrationAccess_RegisteredCompleted
        AddHandler Nexiq.Registration.API.RegistrationAccess.Instance.ValidatedCompleted, AddressOf RegistrationAccess_ValidatedCompleted
        ' If Run fails, the form closes and Load stops here, before the update checks and the
        ' mutex. createdNew then stays False, so FormClosed never touches the mutex.
        If Not Nexiq.Registration.Gui.RegistrationWizard.Run(ulChallengeCode) Then
            Me.Close()
            Return
        End If
        Nexiq.Registration.Gui.SoftwareUpdater.CheckForUpdates(False)
        ToolboxUpdateChecker.CheckForUpdatesAsync()

        ' This colour replaces the designer's SteelBlue at run time.
        Button_J1939PABS.BackColor = Color.FromArgb(0, 107, 182)
        Button_OnGuard.BackColor = Color.FromArgb(0, 107, 182)
        Button_ECAS_CAN2.BackColor = Color.FromArgb(0, 107, 182)
        Button_J1708Toolbox.BackColor = Color.FromArgb(0, 107, 182)
        Button_Utilities.BackColor = Color.FromArgb(0, 107, 182)
        Button_LDW.BackColor = Color.FromArgb(0, 107, 182)
        Button_ECUProg.BackColor = Color.FromArgb(0, 107, 182)
        Button_EBS.BackColor = Color.FromArgb(0, 107, 182)
        tbExit.BackColor = Color.FromArgb(0, 107, 182)
        ' Chr(32) is a space, so " 12.0" is added to the designer title.
        Me.Text = Me.Text & Chr(32) & 12 & "." & 0

        ' Asks to own the named mutex at once. createdNew is True only when this process created
        ' it, and only then does this thread hold it.
        mutex = New System.Threading.Mutex(True, "{82F1091B-CA75-43BD-B1E1-C870612D5A57}", createdNew)

    End Sub

    Private ReadOnly ToolboxUpdateChecker As New Nexiq.Toolbox.Updates.ToolboxUpdater
    Private mutex As System.Threading.Mutex
    Private createdNew As Boolean

    Private Sub frmToolboxMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        ' ReleaseMutex may only be called by the owning thread. Closing happens on the same UI
        ' thread as Load, so this guard is enough.
        If createdNew Then
            mutex.ReleaseMutex()
        End If

    End Sub

    Private Sub RegistrationAccess_RegisteredCompleted(sender As Object, e As EventArgs)

        If IsUpgrade Then
            ReleaseToolbox11License()
        End If

    End Sub

    Private Sub RegistrationAccess_ValidatedCompleted(sender As Object, e As Nexiq.Registration.API.RegistrationAccess.EventArgsActivationStatus)

        If e.Status = Nexiq.Registration.API.ActivationStatus.Valid AndAlso IsUpgrade Then

            ReleaseToolbox11License()

        End If

    End Sub

    Private Sub ReleaseToolbox11License()

        Try
            ' This switches the registration context to version 11. Every path out of this method
            ' must switch it back to Toolbox12, 12, 0, as the catch does here and the worker does
            ' after invalidating.
            Nexiq.Registration.API.RegistrationFlow.Initialize(Nexiq.Toolbox.Updates.SoftwareIdentifier.Toolbox11, 11, 0)
        Catch ex As System.IO.DirectoryNotFoundException
            Nexiq.Registration.Gui.RegistrationWizard.Initialize(Nexiq.Toolbox.Updates.SoftwareIdentifier.Toolbox12, 12, 0)
            Exit Sub
        End Try

        If Nexiq.Registration.API.RegistrationFlow.RegistrationValid Then
            ' Invalidation runs on a pool thread, so the UI is not blocked. The context is
            ' restored to 12 only after the invalidation has finished.
            System.Threading.ThreadPool.QueueUserWorkItem(AddressOf InvalidateToolbox11License)
        Else
            Nexiq.Registration.Gui.RegistrationWizard.Initialize(Nexiq.Toolbox.Updates.SoftwareIdentifier.Toolbox12, 12, 0)
        End If

    End Sub

    Private Sub InvalidateToolbox11License(state As Object)

        Nexiq.Registration.API.RegistrationAccess.Instance.InvalidateSoftwareLicense()
        Nexiq.Registration.Gui.RegistrationWizard.Initialize(Nexiq.Toolbox.Updates.SoftwareIdentifier.Toolbox12, 12, 0)

    End Sub

        ''' <summary>
        ''' Each picture forwards to its button's handler, so the picture and the button always
        ''' start the same tool.
        ''' </summary>
        Private Sub PicECAS_CAN2_Click(sender As Object, e As EventArgs) Handles picECAS_CAN2.Click
            Call Button_ECAS_CAN2_Click(sender, e)
        End Sub

    Private Sub Button_ECAS_CAN2_Click(sender As Object, e As EventArgs) Handles Button_ECAS_CAN2.Click
        '' Sub to send select ECAS_CAN2 button click event

        LoadTBExe("ECAS CAN2 Calibration.exe")

        Return

    End Sub

        Private Sub PicUtilities_Click(sender As Object, e As EventArgs) Handles picUtilities.Click
            Call Button_Utilities_Click(sender, e)
        End Sub

    Private Sub Button_Utilities_Click(sender As Object, e As EventArgs) Handles Button_Utilities.Click
        UtilitiesMenu.Show()
    End Sub

        Private Sub picOnGuard_Click(sender As Object, e As EventArgs) Handles picOnGuard.Click
            Call Button_OnGuard_Click(sender, e)
        End Sub

    Private Sub Button_OnGuard_Click(sender As Object, e As EventArgs) Handles Button_OnGuard.Click
        '' Sub to send select ON GUARD button click event

        LoadTBExe("OnGuardNextGen.exe")

        Return

    End Sub

    Private Sub picJ1708Toolbox_Click(sender As Object, e As EventArgs) Handles picJ1708Toolbox.Click
        Call Button_J1708Toolbox_Click(sender, e)
    End Sub

    Private Sub Button_J1708Toolbox_Click(sender As Object, e As EventArgs) Handles Button_J1708Toolbox.Click

        LoadTBExe("MW_Main.exe")

        Exit Sub


    End Sub

    Private Sub picJ1939PABS_Click(sender As Object, e As EventArgs) Handles picJ1939PABS.Click
        Call Button_J1939PABS_Click(sender, e)
    End Sub

    Private Sub Button_J1939PABS_Click(sender As Object, e As EventArgs) Handles Button_J1939PABS.Click

        LoadTBExe("E8_PABS.exe")

        Exit Sub


    End Sub

    Private Sub picLDW_Click(sender As Object, e As EventArgs) Handles picLDW.Click
        Call Button_LDW_Click(sender, e)
    End Sub

    Private Sub Button_LDW_Click(sender As Object, e As EventArgs) Handles Button_LDW.Click

        LoadTBExe("MW_LDW.exe")
        Exit Sub


    End Sub
    Private Sub picExit_Click(sender As Object, e As EventArgs) Handles picExit.Click
        Call tbExit_Click(sender, e)
    End Sub
    Private Sub tbExit_Click(sender As Object, e As EventArgs) Handles tbExit.Click
        Me.Close()
    End Sub

    Private Sub picECUProg_Click(sender As Object, e As EventArgs) Handles picECUProg.Click
        Call Button_ECUProg_Click(sender, e)
    End Sub
    Private Sub Button_EBS_Click(sender As Object, e As EventArgs) Handles Button_EBS.Click
        '' Sub to send EBS button click event

        LoadTBExe("EBSDiagnostics.exe")

        Return

    End Sub

    Private Sub picEBS_Click(sender As Object, e As EventArgs) Handles picEBS.Click
        Call Button_EBS_Click(sender, e)
    End Sub

    Private Sub Button_ECUProg_Click(sender As Object, e As EventArgs) Handles Button_ECUProg.Click
        '' Prepare a string to contain the directory name
        Dim sIncomingDataDir As String

        ' This stops the message boxes and the file dialog from being hidden behind the form.
        Me.TopMost = False

        'Get Challenge_Code
        Dim sChallenge_Code As String = ulChallengeCode

        If MsgBox("ATTENTION!" & vbNewLine & vbNewLine &
        "Aftermarket Programming will change ECU parameters." & vbNewLine & vbNewLine &
        "Are you sure you want to proceed? ", vbQuestion + vbYesNo + vbCritical) = vbYes Then

            ''Get current location of datafiles directory
            sIncomingDataDir = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)

            'strip the leading string "file:\" from the directory name
            If InStr(sIncomingDataDir, "file:\") <> 0 Then
                ' This drops the six characters of "file:\". For example, "file:\C:\Tools\Main"
                ' becomes "C:\Tools\Main", and the rule below turns it into "C:\Tools\AMProg".
                sIncomingDataDir = Mid(sIncomingDataDir, 7)
            End If

            'replace part of current directory name with new directory name to call AMProg from new name
            If System.IO.Path.GetFileName(sIncomingDataDir) = "Main" Then sIncomingDataDir = sIncomingDataDir.Remove(sIncomingDataDir.Length - 4) & "AMProg"

            'Show user which file must be downloaded
            MsgBox("Please browse to the file that needs to be downloaded in the next screen.")

            'Show user only Aftermarket Programming files
            OpenFile.InitialDirectory = sIncomingDataDir
            ' MW_AMProg receives one argument: the chosen path, then ";", then the challenge code.
            OpenFile.Filter = "Aftermarket Programming Files (*.e4)|*.e4"

            'Open browse file window and get file selected by user
            If OpenFile.ShowDialog = DialogResult.Cancel Then
                ' Closing the dialog with its close box also returns Cancel and ends here.
                MsgBox("No file selected: Aftermarket Programming will not run." &
                       vbNewLine & vbNewLine &
                       "Please select Aftermarket Programming to try again.")
                Exit Sub
            End If


            'Check to see if selected file is an allowed e4 file
            If InStr(LCase(OpenFile.FileName), ".e4") > 0 Then
                'selected file for download is valid for e4
                Process.Start(sIncomingDataDir & "\MW_AMProg.exe",
                              Chr(34) & OpenFile.FileName & ";" & sChallenge_Code & Chr(34))


            ElseIf InStr(LCase(OpenFile.FileName), ".e8") > 0 Then
                ' selected file for download is valid for e8


            End If


        Else
            Exit Sub
        End If
    End Sub


End Class
