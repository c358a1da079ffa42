' Stand-in for the outside registration (licence) library, which can't be had here. It only
' keeps the registration context and always refuses: nothing lets it answer Valid.

Namespace Nexiq.Registration

    Friend Module RegistrationContext
        Friend Product As Nexiq.Toolbox.Updates.SoftwareIdentifier
        Friend Version As New Version(0, 0)

        Friend Sub Initialize(product As Nexiq.Toolbox.Updates.SoftwareIdentifier, major As Integer, minor As Integer)
            RegistrationContext.Product = product
            Version = New Version(major, minor)
        End Sub
    End Module

End Namespace

Namespace Nexiq.Registration.Gui

    Public Class RegistrationWizard

        Public Shared Sub Initialize(product As Nexiq.Toolbox.Updates.SoftwareIdentifier, major As Integer, minor As Integer)
            RegistrationContext.Initialize(product, major, minor)
        End Sub

        ' Refuses: reports a status that is not Valid to the handlers, and returns False.
        Public Shared Function Run(ByRef challengeCode As ULong) As Boolean
            API.RegistrationAccess.Instance.OnValidatedCompleted(API.ActivationStatus.NotActivated)
            Return False
        End Function

    End Class

End Namespace

Namespace Nexiq.Registration.API

    Public Enum ActivationStatus
        NotActivated
        Valid
    End Enum

    Public Class RegistrationFlow

        Public Shared Sub Initialize(product As Nexiq.Toolbox.Updates.SoftwareIdentifier, major As Integer, minor As Integer)
            RegistrationContext.Initialize(product, major, minor)
        End Sub

        Public Shared ReadOnly Property RegistrationValid As Boolean
            Get
                Return False
            End Get
        End Property

    End Class

    Public Class RegistrationAccess

        Public Shared ReadOnly Property Instance As New RegistrationAccess

        Public Event RegisteredCompleted As EventHandler
        Public Event ValidatedCompleted As EventHandler(Of EventArgsActivationStatus)

        Friend Sub OnValidatedCompleted(status As ActivationStatus)
            RaiseEvent ValidatedCompleted(Me, New EventArgsActivationStatus With {.Status = status})
        End Sub

        ' Nothing is registered here, so there is no licence to give up.
        Public Sub InvalidateSoftwareLicense()
        End Sub

        Public Class EventArgsActivationStatus
            Inherits EventArgs
            Public Property Status As ActivationStatus
        End Class

    End Class

End Namespace
