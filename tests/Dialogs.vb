''' <summary>
''' Answers the next modal dialog as a user would: a timer, started before the click that opens the
''' dialog, finds the modal form and accepts it (its AcceptButton, else DialogResult OK) or cancels it.
''' </summary>
Module Dialogs
    Public Sub Answer(ByVal accept As Boolean, Optional ByVal seen As Action(Of Form) = Nothing)
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                timer.Dispose()
                If seen IsNot Nothing Then seen(dialog)
                Dim button = If(accept, dialog.AcceptButton, dialog.CancelButton)
                If button IsNot Nothing Then
                    button.PerformClick()
                Else
                    dialog.DialogResult = If(accept, DialogResult.OK, DialogResult.Cancel)
                End If
            End Sub
        timer.Start()
    End Sub
End Module
