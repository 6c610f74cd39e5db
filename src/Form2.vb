''' <summary>
''' Shows the application's product name and version in a window titled after the application, and
''' closes it when its button is clicked.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Sobre " & My.Application.Info.Title
        LblVersao.Text = My.Application.Info.ProductName & vbCrLf & "Versão " & My.Application.Info.Version.ToString
    End Sub

    Private Sub BtnFechar_Click(sender As Object, e As EventArgs) Handles BtnFechar.Click
        Me.Close()
    End Sub
End Class
