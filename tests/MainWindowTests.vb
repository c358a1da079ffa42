Imports System.IO

''' <summary>
''' Drives the main window through Ui's helpers: the real start runs once as a process, and the
''' other tests build the form directly and click controls by name.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartRunsTheRegistrationCheckAndItsRefusalClosesTheMainWindow()
        Using program As Process = Process.Start(Path.Combine(Application.StartupPath, "J1939TOOLBOXMain.exe"))
            ' The refusal at start must close the program by itself, within 30 seconds and with
            ' exit code 0.
            Assert.True(program.WaitForExit(30000), "the program did not close by itself")
            Assert.Equal(0, program.ExitCode)
        End Using
        Dim main As New frmToolboxMain
        main.Show()
        ' Show runs Load, and after the refusal the form is no longer visible.
        Assert.False(main.Visible)
        ' Load stopped at the refusal, before the title gets its version.
        Assert.Equal("Solmeza MIRABEX TOOLBOX", main.Text)
    End Sub

    ' Behind the registration check: the forms are made without their start.

    <Fact>
    Public Sub UtilitiesButtonAndPictureOpenTheUtilitiesMenu()
        Using main As New frmToolboxMain
            For Each name As String In {"Button_Utilities", "picUtilities"}
                Click(main, name)
                ' Single fails if no menu opened or an earlier one was left open, so each menu is
                ' closed before the next click.
                Dim menu As UtilitiesMenu = Application.OpenForms.OfType(Of UtilitiesMenu).Single()
                Assert.True(menu.Visible)
                menu.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitButtonAndPictureCloseTheMainWindow()
        For Each name As String In {"tbExit", "picExit"}
            ' A new window each pass, since the first click disposes it.
            Dim main As New frmToolboxMain
            Click(main, name)
            Assert.True(main.IsDisposed, name)
        Next
    End Sub

    <Fact>
    Public Sub ToolButtonsAndUtilitiesLabelsStartTheirToolFromTheProgramFolder()
        Dim ecas As String = Path.Combine(Application.StartupPath, "ECAS CAN2 Calibration.exe")
        Dim monitor As String = Path.Combine(Application.StartupPath, "J1939 Bus Monitor.exe")
        LayStandIn(ecas)
        LayStandIn(monitor)
        ' Each click starts a file laid in the program's folder, and ArgumentsOf waits up to 10
        ' seconds for it to write its arguments.
        Using main As New frmToolboxMain, menu As New UtilitiesMenu
            Click(main, "picECAS_CAN2")
            Click(menu, "lblJ1939BusMonitor")
        End Using
        Assert.NotNull(ArgumentsOf(ecas))
        Assert.NotNull(ArgumentsOf(monitor))
    End Sub

    ' Under Mono the handler reads its folder as "file:/.../MainTools/Main", a path relative to the
    ' working folder; the rule swaps its last folder for AMProg.
    Private ReadOnly AMProg As String = Path.GetFullPath(Path.GetDirectoryName(Path.GetDirectoryName(GetType(frmToolboxMain).Assembly.GetName().CodeBase)) & "/AMProg/MW_AMProg.exe")

    <Fact>
    Public Sub AftermarketProgrammingHandsTheChosenFileAndChallengeCodeToMW_AMProgAsOneArgument()
        ' Sets the module field through reflection, so the expected argument ends in ";4660".
        GetType(frmToolboxMain).Assembly.GetType("J1939TOOLBOXMain.LoadExe").GetField("ulChallengeCode").SetValue(Nothing, 4660UL)
        Dim chosen As String = Path.Combine(Application.StartupPath, "Program Files", "unit.e4")
        Directory.CreateDirectory(Path.GetDirectoryName(chosen))
        File.WriteAllText(chosen, "")
        LayStandIn(AMProg)
        Using main As New frmToolboxMain
            ' The file dialog gets the chosen file, the first message box gets Yes, and exactly
            ' two message boxes must appear.
            Dim texts As List(Of String) = Answering(Sub() Click(main, "Button_ECUProg"), chosen, DialogResult.Yes)
            Assert.Equal(2, texts.Count)
        End Using
        ' Path and code arrive joined by ";" as one argument, such as ".../Program
        ' Files/unit.e4;4660".
        Assert.Equal({chosen & ";4660"}, ArgumentsOf(AMProg))
    End Sub

    <Fact>
    Public Sub AftermarketProgrammingWithNoFileChosenSaysSoAndStartsNothing()
        LayStandIn(AMProg)
        Using main As New frmToolboxMain
            ' Nothing makes the helper cancel the file dialog, and the last message must say that
            ' no file was chosen.
            Dim texts As List(Of String) = Answering(Sub() Click(main, "Button_ECUProg"), Nothing, DialogResult.Yes)
            Assert.StartsWith("No file selected", texts.Last())
        End Using
        ' Waits only 2 seconds, as nothing should start.
        Assert.Null(ArgumentsOf(AMProg, 2))
    End Sub

End Class
