''' <summary>
''' On load, the check box copies FullText's WordWrap from the default Form1. Each later change of
''' the box writes straight back to FullText, so the two stay in step until Close.
''' </summary>
Public Class Preferences
    Private Sub Preferences_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WordWrapCheckBox.Checked = Form1.FullText.WordWrap
    End Sub

    Private Sub WordWrapCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordWrapCheckBox.CheckedChanged
        Form1.FullText.WordWrap = WordWrapCheckBox.Checked
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
