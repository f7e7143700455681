''' <summary>
''' Lets the user pick a listed past save folder, by button or double-click, and hands it to the
''' caller through shared variables.
''' </summary>
Public Class Rireki

    ''' <summary>
    ''' 選んだ履歴を保存先にする、Form1はShowDialogの後のTextSetで保存先に表示する
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, ListBox1.DoubleClick
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        DragSavePath = ListBox1.Text
        DragFlg = True
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
