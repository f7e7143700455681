Public Class CompStrForm

    ''' <summary>
    ''' Each time the form becomes visible, refreshes both labels: Label1 from CompStrMsg2, Label2
    ''' from CompStrMsg1.
    ''' </summary>
    Private Sub CompStrForm_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        '表示のたびに質問と保存先フォルダを反映、リストはForm1が設定とクリアをする
        If Me.Visible Then
            Label1.Text = CompStrMsg2
            Label2.Text = CompStrMsg1
        End If
    End Sub

End Class
