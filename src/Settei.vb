''' <summary>
''' Edits settings in a dialog. Loading copies the ten template folders, the Max_K and Min_K limits,
''' the old folder name and two flags into controls. Button1 writes them back, saves and closes with
''' OK. The template names only label the rows and are never written back.
''' </summary>
Public Class Settei

    Private Sub Settei_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '定形文字1～10の名前と関連付けたフォルダ
        For i As Integer = 1 To 10
            ' Controls(name) finds only direct children, so these labels and boxes must sit on the
            ' form itself; a name it does not find gives Nothing.
            Controls("Label" & i).Text = i & " " & My.Settings("str" & i)
            Controls("TextBox" & (100 + i)).Text = My.Settings("PathStr" & i)
        Next
        NumericUpDown1.Value = My.Settings.Max_K
        NumericUpDown2.Value = My.Settings.Min_K
        TextBox1.Text = My.Settings.OldFolderName
        CheckBox1.Checked = My.Settings.QuitFlg
        CheckBox2.Checked = My.Settings.PdfSelectFlg
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        For i As Integer = 1 To 10
            My.Settings("PathStr" & i) = Controls("TextBox" & (100 + i)).Text
        Next
        My.Settings.Max_K = NumericUpDown1.Value
        My.Settings.Min_K = NumericUpDown2.Value
        My.Settings.OldFolderName = TextBox1.Text
        My.Settings.QuitFlg = CheckBox1.Checked
        My.Settings.PdfSelectFlg = CheckBox2.Checked
        My.Settings.Save()
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
