Imports System.IO

''' <summary>
''' Clicks the utilities menu's links and checks what each one opened, through the files laid by
''' LayStandIn and the message box texts.
''' </summary>
Public Class UtilitiesMenuTests

    <Fact>
    Public Sub ExitPictureClosesTheMenu()
        Dim menu As New UtilitiesMenu
        menu.Show()
        ' picExit must dispose the shown menu, not just hide it.
        Click(menu, "picExit")
        Assert.True(menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub RevisionHistoryOpensItsPageFromTheProgramFolder()
        Dim page As String = Path.Combine(Application.StartupPath, "RevisionHistory.html")
        LayStandIn(page)
        Using menu As New UtilitiesMenu
            ' Disposing the menu right after the click is fine, since only the process it started
            ' is checked.
            Click(menu, "lblRevHistory")
        End Using
        Assert.NotNull(ArgumentsOf(page))
    End Sub

    <Fact>
    Public Sub ManualsOpenFromTheUtilitiesFolderBesideTheProgramFolder()
        ' The program's folder is .../MainTools/Main: only its last folder becomes Utilities.
        Dim utilities As String = Path.Combine(Path.GetDirectoryName(Application.StartupPath), "Utilities")
        Dim guide As String = Path.Combine(utilities, "OM-1618_TOOLBOX Quick Start Guide.pdf")
        Dim lookup As String = Path.Combine(utilities, "DTC_Lookup.exe")
        LayStandIn(guide)
        LayStandIn(lookup)
        Using menu As New UtilitiesMenu
            Click(menu, "lblQuickStartManual")
            Click(menu, "lblLookup")
        End Using
        Assert.NotNull(ArgumentsOf(guide))
        Assert.NotNull(ArgumentsOf(lookup))
    End Sub

    <Fact>
    Public Sub CheckForSoftwareUpdatesAnswersFromTheFeed()
        ' The start sets the registration context, Toolbox12 12.0, before the refusal.
        Dim main As New frmToolboxMain
        ' Show runs Load, which sets the registration context that the update check reads its
        ' product and version from.
        main.Show()
        Dim feed As String = Path.Combine(Application.StartupPath, "updates.txt")
        Dim check As Action = Sub()
                                  Using menu As New UtilitiesMenu
                                      Click(menu, "lblSWUpdates")
                                  End Using
                              End Sub
        Try
            File.WriteAllText(feed, "Toolbox11 11.5" & vbLf & "Toolbox12 12.1" & vbLf)
            ' 12.1 is newer than 12.0, so the message names it; the Toolbox11 line is skipped
            ' because its first field differs.
            Assert.Contains("12.1", Answering(check, Nothing).Single())
            File.WriteAllText(feed, "Toolbox12 12.0" & vbLf)
            ' An equal version is not newer, so the check reports the software as up to date.
            Assert.Contains("up to date", Answering(check, Nothing).Single())
            File.WriteAllText(feed, "Toolbox11 11.5" & vbLf)
            ' A feed with no Toolbox12 line gives Nothing, reported as unreachable, the same as a
            ' missing feed.
            Assert.Contains("could not be reached", Answering(check, Nothing).Single())
            File.Delete(feed)
            Assert.Contains("could not be reached", Answering(check, Nothing).Single())
        Finally
            ' Restores a feed with the current version, so later checks find nothing newer.
            File.WriteAllText(feed, "Toolbox12 12.0" & vbLf)
        End Try
    End Sub

    <Fact>
    Public Sub RegistrationOptionsShowsTheRegistrationNotValidAndRegisterRunsTheWizard()
        Dim refused As Boolean
        ' Records whether any status other than Valid is raised during the click.
        Dim onRefusal As EventHandler(Of Nexiq.Registration.API.RegistrationAccess.EventArgsActivationStatus) =
            Sub(sender, e) refused = e.Status <> Nexiq.Registration.API.ActivationStatus.Valid
        Using menu As New UtilitiesMenu
            Click(menu, "lblRegInfo")
        End Using
        ' The click returned with the options form still open, so it is found among the open forms
        ' and closed at the end.
        Dim options As frmRegOptions = Application.OpenForms.OfType(Of frmRegOptions).Single()
        Dim status As Control = options.Controls.Find("lblStatus", True)(0)
        Assert.Equal("Not registered", status.Text)
        AddHandler Nexiq.Registration.API.RegistrationAccess.Instance.ValidatedCompleted, onRefusal
        Click(options, "lblRegister")
        ' Removed at once because Instance is shared by all tests.
        RemoveHandler Nexiq.Registration.API.RegistrationAccess.Instance.ValidatedCompleted, onRefusal
        Assert.True(refused)
        ' The label is re-read after the wizard and still shows the refusal.
        Assert.Equal("Not registered", status.Text)
        options.Close()
    End Sub

End Class
