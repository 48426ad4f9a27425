''' <summary>
''' Answers the modal dialogs that a handler shows, as a user does: each reply in turn is typed into the dialog's
''' text or file-name field and the dialog is accepted. A dialog beyond the replies is cancelled, so Answer() cancels
''' them all, and a handler that asks more than the test expects goes on and fails the test's checks.
''' Dispose the returned timer once the handler has run.
''' </summary>
Module Dialogs

    Function Answer(ByVal ParamArray replies() As String) As Timer
        Dim pending As New Queue(Of String)(replies)
        Dim answered As Form = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f IsNot answered)
                If dialog Is Nothing Then Return
                answered = dialog
                If pending.Count = 0 Then
                    dialog.DialogResult = DialogResult.Cancel
                    Return
                End If
                Dim reply = pending.Dequeue()
                For Each field In dialog.Controls.Cast(Of Control)().Where(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))
                    field.Text = reply
                Next
                dialog.BeginInvoke(New MethodInvoker(AddressOf dialog.AcceptButton.PerformClick))
            End Sub
        timer.Start()
        Return timer
    End Function

End Module
