''' <summary>
''' On load, shows the application's title and its version prefixed with "Ver:".
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title
        Label2.Text = String.Format("Ver:{0}", My.Application.Info.Version.ToString)
    End Sub

End Class
