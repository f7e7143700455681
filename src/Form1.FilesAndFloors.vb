' Part of the main form that closes the PDF viewer, loads a set of files into a list and picks a
' current file, steps a floor number up and down, and keeps the fixed-text check boxes in step
' with the settings. Files come either from a drop onto ListBox1 or from the configured target
' folder into DataGridView1. Either way DefPath holds the folder and DefFullPath is built as
' DefPath plus "\" plus the selected name. Lb1flg is cleared while a drop loads, so the selection
' handler ignores the list changes until it is set again. KaiSet holds the current floor, and
' KaiviewSet renders it into TextBox1 before CreateFileName runs.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.Diagnostics.Process
Imports System.Collections

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposes the viewer's Acrobat control and browser first, then the log, then the viewer form
    ''' itself.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Pdfv.AxAcroPDF1.Dispose()
        Pdfv.WebBrowser1.Dispose()
        Log.Dispose()
        Pdfv.Dispose()
    End Sub

#Region "Drag&Drop"
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ListView1_DragEnter(sender As Object, e As DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub


    ''' <summary>
    ''' Accepts only file drops, shown as a copy; any other data is refused.
    ''' </summary>
    Private Sub ListBox1_DragEnter(sender As Object, e As DragEventArgs) Handles ListBox1.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Lb1flg stays False for the whole load, so clearing and selecting items below does not run
    ''' the selection handler. An early Exit Sub leaves it False until a later load sets it True
    ''' again.
    ''' </summary>
    Private Sub ListBox1_DragDrop(sender As Object, e As DragEventArgs) Handles ListBox1.DragDrop
        Dim OldPath As String = ""
        Lb1flg = False
        DragFlg = False
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim files = e.Data.GetData(DataFormats.FileDrop, False)
            ListBox1.Items.Clear()
            Label1.Text = ""
            LogWrite(0, "ドラッグされてファイルを読み込みました", False)

            For Each fn As String In CType(files, String())
                ' DefPath is reassigned from every dropped file, so it always holds the folder of
                ' the file being checked.
                DefPath = File.MyPathfromPath(fn)
                ' The first file has no folder to compare with. After it, a file from another
                ' folder clears the list and stops: dropping C:\a\x.pdf then C:\b\y.pdf gives
                ' "C:\b" <> "C:\a".
                If OldPath = "" Then
                Else
                    If OldPath <> DefPath Then
                        MsgBox("ドラッグするファイルは同じフォルダでなければなりません")
                        ListBox1.Items.Clear()
                        Exit Sub
                    End If
                End If
                OldPath = DefPath
                ' The folder test comes after the folder comparison, so files from earlier in the
                ' loop stay listed when the load stops here.
                If System.IO.Directory.Exists(fn) Then
                    MsgBox("フォルダは指定できません")
                    Exit Sub
                End If
                ' Only the file name goes into the list, because the folder is kept in DefPath.
                ' Entries whose extension text is ".exe" are skipped.
                If File.MyPathfromExt(fn) <> ".exe" Then
                    ListBox1.Items.Add(File.MyPathfromFile(fn))

                    Dim fi As New System.IO.FileInfo(fn)
                    MsgBox(System.IO.File.GetLastWriteTime(fn))
                    Dim fs As Long
                    fs = fi.Length
                    MsgBox(fs)
                End If

            Next

            ' The folder check above means every listed file shares this folder.
            Label1.Text = DefPath
        End If
        ' SetSelected does not do the work while Lb1flg is False, so the first item's path, label
        ' and file name are set up here directly.
        If ListBox1.Items.Count > 0 Then
            ListBox1.SetSelected(0, True)
            ' ListBox1.Text is the selected item's text, so DefPath "C:\scan" and item "a.pdf"
            ' give "C:\scan\a.pdf".
            DefFullPath = DefPath & "\" & ListBox1.Text
            Label19.Text = File.MyPathfromFileExt(DefFullPath)
            Button2.Enabled = True
            TextSet()
            CreateFileName()
        End If
        Lb1flg = True
    End Sub
#End Region

    Private Sub ListBox1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles ListBox1.DrawItem

    End Sub

    ''' <summary>
    ''' Runs only once Lb1flg is True. It rebuilds DefFullPath from the selected name, and can then
    ''' refresh the PDF preview.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim PDfSelect As Boolean = My.Settings.PdfSelectFlg
        Try
            If Lb1flg = True Then
                ToolStripStatusLabel1.Text = ""
                DefFullPath = DefPath & "\" & ListBox1.Text
                Label19.Text = File.MyPathfromFileExt(DefFullPath)
                Button2.Enabled = True
                ' When CheckBox25 is checked the output name is regenerated. Otherwise Label16
                ' simply copies the current file's label.
                If CheckBox25.Checked = True Then
                    CreateFileName()
                Else
                    Label16.Text = Label19.Text
                End If

                If CheckBox10.Checked = True Then '最初からチェックが入っていたら
                    ' Only ".pdf" files are previewed. PdfSelectFlg chooses between the web
                    ' browser and the Acrobat control, and the chosen one is shown while the other
                    ' is hidden. Both load File.TmpFilePath(DefFullPath), not the path itself.
                    If File.MyPathfromExt(DefFullPath) = ".pdf" Then
                        If Pdfv.Visible = False Then
                            Pdfv.Show()
                        Else
                            Pdfv.Activate()
                        End If
                        If PDfSelect = True Then
                            Pdfv.AxAcroPDF1.Visible = False
                            Pdfv.WebBrowser1.Visible = True
                            Pdfv.WebBrowser1.Navigate(File.TmpFilePath(DefFullPath))
                            Pdfv.WebBrowser1.Focus()
                        Else
                            Pdfv.WebBrowser1.Visible = False
                            Pdfv.AxAcroPDF1.Visible = True
                            Pdfv.AxAcroPDF1.LoadFile(File.TmpFilePath(DefFullPath))
                            Pdfv.AxAcroPDF1.Focus()
                        End If
                        Pdfv.ToolStripStatusLabel1.Text = DefFullPath
                    Else
                        ' For any file that is not a PDF, the active viewer is given an empty path
                        ' and the status text is cleared, but the viewer form stays open.
                        If PDfSelect = True Then
                            Pdfv.WebBrowser1.Navigate("")
                        Else
                            Pdfv.AxAcroPDF1.LoadFile("")
                        End If
                        Pdfv.ToolStripStatusLabel1.Text = ""
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception is reported through File.ErrMsg with its message, stack trace and
            ' failing method.
            File.ErrMsg(ex.Message, ex.StackTrace, ex.TargetSite.ToString)

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Stores the preview choice in PdfVierFlg without calling Save. Checking it opens the viewer
    ''' only when the grid has a selected row. Unchecking it empties whichever viewer PdfSelectFlg
    ''' uses and hides the form.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        Dim PDfSelect As Boolean = My.Settings.PdfSelectFlg
        My.Settings.PdfVierFlg = sender.checked
        If sender.checked = True Then
            If DataGridView1.SelectedRows.Count <> 0 Then
                PdfVShow()
            End If
        Else
            If PDfSelect = True Then
                Pdfv.WebBrowser1.Navigate("")
                Pdfv.Hide()
            Else
                Pdfv.AxAcroPDF1.LoadFile("")
                Pdfv.Hide()
            End If
            Pdfv.ToolStripStatusLabel1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Puts the literal token "&lt;$D&gt;" on the clipboard for the user to paste.
    ''' </summary>
    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        Clipboard.SetText("<$D>")
    End Sub

    ''' <summary>
    ''' Puts the literal token "&lt;$F&gt;" on the clipboard for the user to paste.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Clipboard.SetText("<$F>")
    End Sub

    Private Sub TextBox1_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
    End Sub

    ''' <summary>
    ''' Moves up one floor, and KaiSet may reach Max_K + 2, which KaiviewSet shows as PH. With Max_K
    ''' = 10, KaiSet 11 passes (10 &gt; 9) and becomes 12, while at 12 the test fails (10 &gt; 10).
    ''' Going up from -1 skips 0 and lands on 1.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim K As Integer = My.Settings.Max_K
        If K > KaiSet - 2 Then
            KaiSet += 1
            If KaiSet = 0 Then KaiSet = 1
            KaiviewSet()
            CreateFileName()
        Else
            MsgBox("最高階高は PHF 以下にしてください")
        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim K As Integer = My.Settings.Min_K
        ' This gives -Min_K, so Min_K = 3 makes K = -3.
        K = K - K * 2
        ' Moves down while KaiSet is above -Min_K. With Min_K = 3, KaiSet -2 becomes -3, but at -3
        ' the test -3 < -3 fails and the message names B3F. Going down from 1 skips 0 and lands on
        ' -1.
        If K < KaiSet Then
            KaiSet -= 1
            If KaiSet = 0 Then KaiSet = -1
            KaiviewSet()
            CreateFileName()
        Else
            MsgBox("最下階は B" & Math.Abs(K) & "F 以上にしてください")
        End If
    End Sub

    ''' <summary>
    ''' The floor style changes the generated name, so both the text and the name are refreshed and
    ''' the settings are saved.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        My.Settings.KaiFormat = sender.checked
        KaiviewSet()
        CreateFileName()
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Only the width of the floor text changes here. The name is not regenerated until a later
    ''' CreateFileName call.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        My.Settings.ZenkakuFlg = sender.checked
        KaiviewSet()
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Builds the floor text from KaiSet and Max_K. CheckBox11 picks the "階" suffix or the "F"
    ''' suffix. Max_K + 1 is shown as R, Max_K + 2 as PH, a negative value as B plus its absolute
    ''' value, and anything else as the plain number. With Max_K = 10 and the F style, KaiSet -2
    ''' gives "B2F" and 11 gives "RF".
    ''' </summary>
    Sub KaiviewSet()
        Dim kaiflg As Boolean
        Dim zenflg As Boolean
        Dim KaiData As String
        Dim MaxK As Integer = My.Settings.Max_K
        kaiflg = CheckBox11.Checked
        zenflg = CheckBox12.Checked
        KaiData = ""

        If kaiflg = True Then
            ' Cases are tried in order, so the R and PH values are matched before the plain-number
            ' case.
            Select Case KaiSet
                Case MaxK + 1
                    KaiData = "R階"
                Case MaxK + 2
                    KaiData = "PH階"
                Case Is < 0
                    KaiData = "B" & Math.Abs(KaiSet) & "階"
                Case Else
                    KaiData = KaiSet & "階"
            End Select
        Else
            Select Case KaiSet
                Case MaxK + 1
                    KaiData = "RF"

                Case MaxK + 2
                    KaiData = "PHF"
                Case Is < 0
                    KaiData = "B" & Math.Abs(KaiSet) & "F"
                Case Else
                    KaiData = KaiSet & "F"
            End Select
        End If
        ' StrConv Wide turns "B2F" into full-width characters, and Narrow turns them back.
        ' Characters with no other width, such as 階, stay as they are.
        If zenflg = True Then
            KaiData = StrConv(KaiData, VbStrConv.Wide)

        Else
            KaiData = StrConv(KaiData, VbStrConv.Narrow)

        End If

        TextBox1.Text = KaiData
    End Sub
#Region "抽出ファイル選択"
    ''' <summary>
    ''' Fills the grid with every top-level file in the target folder, giving its name, last write
    ''' time and size. The rows are cleared before the folder test, so a missing folder leaves an
    ''' empty grid and Lb1flg unchanged.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        With DataGridView1
            LogWrite(0, "ファイルを取得ボタンを押されました", False)
            DragFlg = False
            DefPath = My.Settings.TargetFolder
            Label1.Text = DefPath
            .Rows.Clear()
            If PathExist(DefPath) = False Then
                MsgBox(DefPath & vbCrLf & "指定フォルダがありません")
                LogWrite(1, "指定フォルダが有りません、処理を中止しました", False)
                Exit Sub
            End If

            Dim files As IEnumerable(Of String)
            files = System.IO.Directory.EnumerateFiles(DefPath, "*", System.IO.SearchOption.TopDirectoryOnly)
            LogWrite(0, DefPath & " からファイルを読み込みます", False)
            For Each str As String In files
                If File.MyPathfromExt(str) <> ".exe" Then
                    Dim fi As New System.IO.FileInfo(str)
                    Dim fs As Long
                    fs = fi.Length
                    ' The size is bytes / 1000, rounded, with "###,###" formatting. 1,234,567
                    ' bytes become "1,235KB". Math.Round rounds halves to even, so 500 bytes give
                    ' 0, which this format prints as empty and the cell shows only "KB".
                    .Rows.Add(File.MyPathfromFile(str), System.IO.File.GetLastWriteTime(str), Format(Math.Round(fs / 1000), "###,###") & "KB")
                    LogWrite(0, File.MyPathfromFileExt(File.MyPathfromFile(str)) & " を追加しました", True)
                End If
            Next


            If .Rows.Count > 0 Then
                .Rows.Item(0).Selected = True
                ' Takes the name from the "Name" column of the current cell's row.
                DefFullPath = DefPath & "\" & (DataGridView1.Item("Name", DataGridView1.CurrentCell.RowIndex).Value)
                Label19.Text = File.MyPathfromFileExt(DefFullPath)
                Button2.Enabled = True
                PdfVShow()
                TextSet()
                CreateFileName()
            End If

            ' Set even when no files were found, so later selections are handled.
            Lb1flg = True
        End With
    End Sub
#End Region
    ''' <summary>
    ''' Clears only the list and the file label. DefFullPath and DefPath keep their last values.
    ''' </summary>
    Private Sub 削除ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 削除ToolStripMenuItem.Click
        ListBox1.Items.Clear()
        Label19.Text = ""
    End Sub

    Private Sub 件削除ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the target folder in the shell, but only after checking that it exists.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim T_Fol As String,
            Msg As String
        T_Fol = My.Settings.TargetFolder
        If PathExist(T_Fol) = False Then
            Msg = T_Fol & vbCrLf & "指定フォルダがありません"
            MsgBox(Msg)
            Exit Sub
        End If
        Process.Start(T_Fol)

    End Sub

    ''' <summary>
    ''' Opens the default save folder in the same way, after the same existence check.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Dim S_Fol As String
        Dim Msg As String

        S_Fol = My.Settings.SaveDefFolder
        If PathExist(S_Fol) = False Then
            Msg = S_Fol & vbCrLf & "指定フォルダがありません"
            MsgBox(Msg)
            Exit Sub
        End If
        Process.Start(S_Fol)
    End Sub

    <System.Security.Permissions.UIPermission(System.Security.Permissions.SecurityAction.Demand, Window:=System.Security.Permissions.UIPermissionWindow.AllWindows)>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        'Enterキーならば、TabキーのShift状態を反転してSendKeysメソッドを呼び出す
        If (keyData And Keys.KeyCode) = Keys.Enter AndAlso
            (keyData And (Keys.Alt Or Keys.Control)) = Keys.None Then
            ' The argument is True for forward when Shift is not held, so Enter moves to the next
            ' control and Shift+Enter to the previous one. Returning True consumes the key, while
            ' Alt or Ctrl combinations and other keys go to the base handling.
            Me.ProcessTabKey((keyData And Keys.Shift) <> Keys.Shift)
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' CheckBox14 goes with TextBox101, PathStr1 and PathStrFlg1. A check is undone when the text
    ''' box is empty, or, with a message, when the linked path setting is empty. Setting Checked
    ''' back to False raises this event again, so the unchecked path stores False and calls TextSet
    ''' before the outer call does the same.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        DragFlg = False
        If sender.checked = True Then
            If TextBox101.Text = "" Then
                sender.checked = False
            Else
                If My.Settings.PathStr1 = "" Then
                    MsgBox("定形文字に関係したパスが設定されていません" & vbCrLf & "先に「設定」で定形文字に関係したフォルダの設定をしてください")
                    sender.checked = False
                End If
            End If
        End If
        My.Settings.PathStrFlg1 = sender.checked
        TextSet()
    End Sub

    ''' <summary>
    ''' Same rule for the ninth pair: TextBox109, PathStr9 and PathStrFlg9.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox22.CheckedChanged
        DragFlg = False
        If sender.checked = True Then
            If TextBox109.Text = "" Then
                sender.checked = False
            Else
                If My.Settings.PathStr9 = "" Then
                    MsgBox("定形文字に関係したパスが設定されていません" & vbCrLf & "先に「設定」で定形文字に関係したフォルダの設定をしてください")
                    sender.checked = False
                End If
            End If
        End If
        My.Settings.PathStrFlg9 = sender.checked
        TextSet()
    End Sub

    ''' <summary>
    ''' Same rule for the eighth pair: TextBox108, PathStr8 and PathStrFlg8.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox21.CheckedChanged
        DragFlg = False
        If sender.checked = True Then
            If TextBox108.Text = "" Then
                sender.checked = False
            Else
                If My.Settings.PathStr8 = "" Then
                    MsgBox("定形文字に関係したパスが設定されていません" & vbCrLf & "先に「設定」で定形文字に関係したフォルダの設定をしてください")
                    sender.checked = False
                End If
            End If
        End If
        My.Settings.PathStrFlg8 = sender.checked
        TextSet()
    End Sub

    ''' <summary>
    ''' Same rule for the seventh pair: TextBox107, PathStr7 and PathStrFlg7.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        DragFlg = False
        If sender.checked = True Then
            If TextBox107.Text = "" Then
                sender.checked = False
            Else
                If My.Settings.PathStr7 = "" Then
                    MsgBox("定形文字に関係したパスが設定されていません" & vbCrLf & "先に「設定」で定形文字に関係したフォルダの設定をしてください")
                    sender.checked = False
                End If
            End If
        End If
        My.Settings.PathStrFlg7 = sender.checked
        TextSet()
    End Sub

    ''' <summary>
    ''' Same rule for the sixth pair: TextBox106, PathStr6 and PathStrFlg6.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        DragFlg = False
        If sender.checked = True Then
            If TextBox106.Text = "" Then
                sender.checked = False
            Else
                If My.Settings.PathStr6 = "" Then
                    MsgBox("定形文字に関係したパスが設定されていません" & vbCrLf & "先に「設定」で定形文字に関係したフォルダの設定をしてください")
                    sender.checked = False
                End If
            End If
        End If
        My.Settings.PathStrFlg6 = sender.checked
        TextSet()
    End Sub

    ''' <summary>
    ''' Same rule for the fifth pair: TextBox105, PathStr5 and PathStrFlg5.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        DragFlg = False
        If sender.checked = True Then
            If TextBox105.Text = "" Then
                sender.checked = False
            Else
                If My.Settings.PathStr5 = "" Then
                    MsgBox("定形文字に関係したパスが設定されていません" & vbCrLf & "先に「設定」で定形文字に関係したフォルダの設定をしてください")
                    sender.checked = False
                End If
            End If
        End If
        My.Settings.PathStrFlg5 = sender.checked
        TextSet()
    End Sub

    ''' <summary>
    ''' Same rule for the fourth pair: TextBox104, PathStr4 and PathStrFlg4.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        DragFlg = False
        If sender.checked = True Then
            If TextBox104.Text = "" Then
                sender.checked = False
            Else
                If My.Settings.PathStr4 = "" Then
                    MsgBox("定形文字に関係したパスが設定されていません" & vbCrLf & "先に「設定」で定形文字に関係したフォルダの設定をしてください")
                    sender.checked = False
                End If
            End If
        End If
        My.Settings.PathStrFlg4 = sender.checked
        TextSet()
    End Sub

    ''' <summary>
    ''' Same rule for the third pair: TextBox103, PathStr3 and PathStrFlg3.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        DragFlg = False
        If sender.checked = True Then
            If TextBox103.Text = "" Then
                sender.checked = False
            Else
                If My.Settings.PathStr3 = "" Then
                    MsgBox("定形文字に関係したパスが設定されていません" & vbCrLf & "先に「設定」で定形文字に関係したフォルダの設定をしてください")
                    sender.checked = False
                End If
            End If
        End If
        My.Settings.PathStrFlg3 = sender.checked
        TextSet()
    End Sub

    ''' <summary>
    ''' Same rule for the second pair: TextBox102, PathStr2 and PathStrFlg2. The flag is stored
    ''' without calling Save, and TextSet then rebuilds from the new state.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        DragFlg = False
        If sender.checked = True Then
            If TextBox102.Text = "" Then
                sender.checked = False
            Else
                If My.Settings.PathStr2 = "" Then
                    MsgBox("定形文字に関係したパスが設定されていません" & vbCrLf & "先に「設定」で定形文字に関係したフォルダの設定をしてください")
                    sender.checked = False
                End If
            End If
        End If
        My.Settings.PathStrFlg2 = sender.checked
        TextSet()
    End Sub
End Class
