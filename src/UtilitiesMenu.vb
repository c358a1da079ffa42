Imports Nexiq.Registration.Gui
Imports System.Runtime.InteropServices

Public Class UtilitiesMenu

    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" _
        (ByVal hwnd As Long, _
         ByVal lpOperation As String, _
         ByVal lpFile As String, _
         ByVal lpParameters As String, _
         ByVal lpDirectory As String, _
         ByVal nShowCmd As Long) As Long

    Private Sub UtilitiesMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load runs after InitializeComponent, so this RGB 0,107,182 overrides the SteelBlue set
        ' in the designer. Change the colour here, not there.
        lblQuickStartManual.BackColor = System.Drawing.Color.FromArgb(0, 107, 182)
        lblAdapterSelection.BackColor = System.Drawing.Color.FromArgb(0, 107, 182)
        lblJ1939BusMonitor.BackColor = System.Drawing.Color.FromArgb(0, 107, 182)
        lblSWUpdates.BackColor = System.Drawing.Color.FromArgb(0, 107, 182)
        lblRevHistory.BackColor = System.Drawing.Color.FromArgb(0, 107, 182)
        lblRegInfo.BackColor = System.Drawing.Color.FromArgb(0, 107, 182)
        lblLookup.BackColor = System.Drawing.Color.FromArgb(0, 107, 182)

    End Sub

    Private Sub picExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picExit.Click

        Me.Close()

    End Sub

    Private Sub lblQuickStartManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuickStartManual.Click
        Dim usrManual As String
        ' Application.StartupPath is the folder holding the running executable, with no trailing
        ' backslash, so the file name below is joined with an explicit "\".
        usrManual = Application.StartupPath
        ' Only the last folder "Main" is swapped: "C:\MainTools\Main" becomes "C:\MainTools\Utilities".
        If System.IO.Path.GetFileName(usrManual) = "Main" Then usrManual = usrManual.Remove(usrManual.Length - 4) & "Utilities"

        ' Process.Start opens the PDF in whatever program Windows has registered for .pdf; if the
        ' guide is not at this path, Process.Start raises an exception out of this handler.
        Process.Start(usrManual & "\OM-1618_TOOLBOX Quick Start Guide.pdf")
    End Sub

    Private Sub lblAdapterSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAdapterSelection.Click

        ' Only the file name is passed here; the folder the program is started from is chosen
        ' inside LoadTBExe.
        LoadExe.LoadTBExe("Adapter_Selection.exe")
    End Sub

    Private Sub lblJ1939BusMonitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJ1939BusMonitor.Click

        LoadExe.LoadTBExe("J1939 Bus Monitor.exe")

    End Sub

    Private Sub lblSWUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSWUpdates.Click

        SoftwareUpdater.CheckForUpdates(True)

    End Sub

    Private Sub lblRevHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRevHistory.Click
        Dim strpath = ""
        Dim strInstdir As String
        Dim strSubdir As String

        ' Unlike the quick start guide and DTC lookup handlers, this path does not swap a final
        ' "Main" folder for "Utilities", so the revision history file must sit beside the
        ' executable itself.
        strInstdir = Application.StartupPath
        strSubdir = "RevisionHistory"
        ' With StartupPath "C:\Toolbox\Main" this gives "C:\Toolbox\Main\RevisionHistory.html".
        ' Process.Start opens it in the program registered for .html.
        strpath = strInstdir + "\" + strSubdir + ".html"
        Process.Start(strpath)

    End Sub

    Private Sub lblRegInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRegInfo.Click
        ' Show on the VB default form instance is modeless, so this menu stays usable while the
        ' registration form is open, and a second click shows the same instance unless it has been
        ' closed.
        frmRegOptions.Show()
    End Sub

    Private Sub lblLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLookup.Click
        Dim usrManual As String
        usrManual = Application.StartupPath
        ' This uses the same folder rule as the quick start guide, so DTC_Lookup.exe must sit in
        ' the Utilities folder.
        If System.IO.Path.GetFileName(usrManual) = "Main" Then usrManual = usrManual.Remove(usrManual.Length - 4) & "Utilities"
        ' Shell starts the program without waiting for it to exit and gives its window normal size
        ' with focus; the menu keeps running alongside it.
        Call Shell(usrManual & "\DTC_Lookup.exe", vbNormalFocus)
    End Sub
End Class
