' Replaces the outside update service, which can't be had here. The server is the plain feed
' updates.txt in the program's folder: one line a product, such as "Toolbox12 12.1".

Namespace Nexiq.Toolbox.Updates

    Public Enum SoftwareIdentifier
        Toolbox11
        Toolbox12
    End Enum

    Public Class ToolboxUpdater

        ' The same lookup off the UI thread: silent unless a newer version is published.
        Public Function CheckForUpdatesAsync() As Threading.Tasks.Task
            Return Threading.Tasks.Task.Run(Sub() Nexiq.Registration.Gui.SoftwareUpdater.CheckForUpdates(False))
        End Function

    End Class

End Namespace

Namespace Nexiq.Registration.Gui

    Public Class SoftwareUpdater

        Public Shared Sub CheckForUpdates(userRequested As Boolean)
            Dim published As Version = PublishedVersion(RegistrationContext.Product.ToString())
            If published Is Nothing Then
                If userRequested Then MessageBox.Show("The update service could not be reached.", "Software Updates")
            ElseIf published > RegistrationContext.Version Then
                MessageBox.Show("Version " & published.ToString() & " is available.", "Software Updates")
            ElseIf userRequested Then
                MessageBox.Show("The software is up to date.", "Software Updates")
            End If
        End Sub

        ' The version the feed publishes for the product, or Nothing when there is no feed or no line.
        Private Shared Function PublishedVersion(product As String) As Version
            Dim feed As String = IO.Path.Combine(Application.StartupPath, "updates.txt")
            If Not IO.File.Exists(feed) Then Return Nothing
            For Each line As String In IO.File.ReadAllLines(feed)
                Dim fields() As String = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If fields.Length = 2 AndAlso fields(0) = product Then Return New Version(fields(1))
            Next
            Return Nothing
        End Function

    End Class

End Namespace
