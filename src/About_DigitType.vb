''' <summary>
''' On load, fills NameVersion with the assembly name, a space and the version string, and the OK
''' button closes the window.
''' </summary>
Public Class About_DigitType
    Private Sub About_DigitType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NameVersion.Text = My.Application.Info.AssemblyName & " " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
