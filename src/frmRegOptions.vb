''' <summary>
''' Shows the registration state in lblStatus when opened, and lets the user run the registration
''' wizard with the shared challenge code.
''' </summary>
Public Class frmRegOptions

    Private Sub frmRegOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ShowStatus()

    End Sub

    Private Sub lblRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRegister.Click

        Nexiq.Registration.Gui.RegistrationWizard.Run(ulChallengeCode)
        ' Re-read so the label reflects whatever the wizard changed.
        ShowStatus()

    End Sub

    Private Sub ShowStatus()

        If Nexiq.Registration.API.RegistrationFlow.RegistrationValid Then
            lblStatus.Text = "Registration is valid"
        Else
            lblStatus.Text = "Not registered"
        End If

    End Sub

End Class
