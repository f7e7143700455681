''' <summary>
''' Restores the window's saved bounds on load, and hides the window instead of closing it when the
''' user closes it.
''' </summary>
Public Class Log

    Private Sub Log_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '終了時に保存した位置と大きさを復元
        Me.SetBounds(My.Settings.LogF_Left, My.Settings.LogF_Top, My.Settings.LogF_Width, My.Settings.LogF_Height)
    End Sub

    Private Sub Log_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '閉じるボタンでは隠すだけ、列はdgviniで起動時に一度だけ作られる
        If e.CloseReason = CloseReason.UserClosing Then
            ' Cancelling keeps this same instance alive for the next Show.
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

End Class
