Imports System.Reflection

' The forms share one message loop and the program's folder, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Acts as a user on the forms: clicks, answers to dialogs, and stand-ins for the programs that
' the forms start.
Module Ui

    ' Raises the control's Click event, as a user's click does.
    Sub Click(form As Form, name As String)
        Dim control As Control = form.Controls.Find(name, True)(0)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ' Runs the action and answers each dialog it shows: a message box with the next of the answers
    ' (OK when none is left), the file dialog by choosing the file, or with Cancel when the file is
    ' Nothing. Gives back the texts of the message boxes.
    Function Answering(action As Action, file As String, ParamArray answers() As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not answered.Add(dialog) Then Continue For
                    If dialog.GetType().Name = "MessageBoxForm" Then
                        texts.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                        dialog.DialogResult = If(texts.Count <= answers.Length, answers(texts.Count - 1), DialogResult.OK)
                    ElseIf dialog.GetType().Name = "DialogForm" AndAlso file Is Nothing Then
                        dialog.DialogResult = DialogResult.Cancel
                    ElseIf dialog.GetType().Name = "DialogForm" Then
                        dialog.Controls.OfType(Of ComboBox).First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                        dialog.Controls.OfType(Of Button).First(Function(button) button.Text = "Open").PerformClick()
                    Else
                        answered.Remove(dialog)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        Return texts
    End Function

    ' Lays an executable stand-in at the path, that writes the arguments it is started with, one a
    ' line, to the path and ".args".
    Sub LayStandIn(path As String)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        IO.File.Delete(path & ".args")
        IO.File.WriteAllText(path, "#!/bin/sh" & vbLf & "printf '%s\n' ""$@"" > '" & path & ".part' && mv '" & path & ".part' '" & path & ".args'" & vbLf)
        Process.Start("chmod", "+x """ & path & """").WaitForExit()
    End Sub

    ' The arguments that the stand-in at the path was started with, or Nothing when it did not
    ' start within the seconds.
    Function ArgumentsOf(path As String, Optional seconds As Integer = 10) As String()
        For tenth As Integer = 1 To seconds * 10
            Threading.Thread.Sleep(100)
            If IO.File.Exists(path & ".args") Then Return IO.File.ReadAllLines(path & ".args")
        Next
        Return Nothing
    End Function

End Module
