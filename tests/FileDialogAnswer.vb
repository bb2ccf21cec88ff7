' Answers the next file dialog that a click opens: under Mono the dialog is a managed form in
' Application.OpenForms, so a timer started before the click fills it in and presses its button.
Friend Module FileDialogAnswer

    ' A path of Nothing presses Cancel; a typeIndex of 0 leaves the file type as it is. A message
    ' box shown after the dialog is closed, and its caption returned.
    Function ClickAndAnswer(ByVal clicked As Button, ByVal path As String, Optional ByVal typeIndex As Integer = 0) As String
        Dim answered As Boolean = False
        Dim message As String = Nothing
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If dialog Is clicked.FindForm() OrElse Not dialog.Visible Then Continue For
                    If answered Then
                        message = dialog.Text
                        dialog.Close()
                        Return
                    End If
                    Dim controls = AllControls(dialog)
                    Dim fileName = controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                    If fileName Is Nothing Then Continue For
                    answered = True
                    If typeIndex > 0 Then controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDownList).SelectedIndex = typeIndex - 1
                    fileName.Text = path
                    Dim pressed = If(path Is Nothing, {"Cancel"}, {"Open", "Save"})
                    controls.OfType(Of Button)().First(Function(b) pressed.Contains(b.Text.Replace("&", ""))).PerformClick()
                    Return
                Next
            End Sub
        answer.Start()
        clicked.PerformClick()
        answer.Dispose()
        Return message
    End Function

    Private Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

End Module
