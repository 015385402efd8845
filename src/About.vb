Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InfoLabel.Text = My.Application.Info.ProductName & vbNewLine & "Version " & My.Application.Info.Version.ToString
    End Sub
End Class
