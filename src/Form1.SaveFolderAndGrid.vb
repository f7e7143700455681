' Part of the main form that manages save-folder options, the rename switch, a grid filled from
' dropped files, and a recent-folder history. Most handlers write a flag into My.Settings, adjust
' related controls, then call TextSet and CreateFileName so the proposed name reflects the change.
' Dropping files fills DataGridView1 and sets the shared DefPath. Selecting a row builds
' DefFullPath from DefPath and shows the file through Pdfv. Lb1flg is held False while the grid or
' history is rebuilt, so SelectionChanged ignores the intermediate selections, and it is set True
' once the explicit refresh is done.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The box stays checked only when TextBox110 has text and the PathStr10 setting is non-empty,
    ''' and the message appears only in the second case. Unchecking it here raises this handler
    ''' again, and that pass takes the unchecked path. The final state is stored in PathStrFlg10
    ''' either way.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox23.CheckedChanged
        DragFlg = False
        If sender.checked = True Then
            If TextBox110.Text = "" Then
                sender.checked = False
            Else
                If My.Settings.PathStr10 = "" Then
                    MsgBox("定形文字に関係したパスが設定されていません" + vbCrLf + "先に「設定」で定形文字に関係したフォルダの設定をしてください")
                    sender.checked = False
                End If
            End If
        End If
        My.Settings.PathStrFlg10 = sender.checked
        TextSet()
    End Sub

    ''' <summary>
    ''' DatePos mirrors this radio button, and L_Set rearranges the panels to match. The file name
    ''' is regenerated after the state is saved.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If sender.checked = True Then
            My.Settings.DatePos = True
            L_Set(True)
        Else
            My.Settings.DatePos = False
            L_Set(False)
        End If
        Savestate()
        CreateFileName()

    End Sub

    ''' <summary>
    ''' True stacks Panel15, Panel16 and Panel14 from the top at 3, 25 and 47. False moves Panel14
    ''' to the top at 3 and puts Panel16 at 119 and Panel15 at 142, which reverses their vertical
    ''' order.
    ''' </summary>
    Sub L_Set(Flg As Boolean)
        If Flg Then
            Panel15.Top = 3
            Panel16.Top = 25
            Panel14.Top = 47
        Else
            Panel15.Top = 142
            Panel16.Top = 119
            Panel14.Top = 3
        End If

    End Sub

    ''' <summary>
    ''' Turning renaming off makes Label16 show the selected file's name from Label19, and
    ''' ComPareStr is recomputed from that name with any date stripped. Turning it on generates a
    ''' new name instead.
    ''' </summary>
    Private Sub CheckBox25_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox25.CheckedChanged
        My.Settings.ReNameFlg = sender.checked
        RenameUse(sender.checked)
        If sender.checked Then
            CreateFileName()
        Else
            Label16.Text = Label19.Text
            ComPareStr = ChkComPareStr()
        End If
        TextSet()
    End Sub
    'リネームしない場合のファイル名
    Public Function ChkComPareStr() As String
        ' Strips a 6- or 8-digit date from the start or end of Label16.Text. The checks run in
        ' this order: leading 6, leading 8, trailing 6, trailing 8, and the first candidate that
        ' IsDate accepts wins. If none matches, the text is returned unchanged.
        Dim Str As String
        Dim DateParts(4) As String
        Dim wS As String

        Str = Label16.Text
        ' While KidouFlg is set, no comparison string is produced. An empty label also yields an
        ' empty result.
        If KidouFlg = True Then
            ChkComPareStr = ""
            Exit Function
        End If
        If Str = "" Then
            ChkComPareStr = ""
            Exit Function
        End If

        ' Left and Right return the whole string when it is shorter than requested, so the length
        ' checks below blank out candidates that are too short. IsDate then rejects the empty
        ' string.
        DateParts(1) = Microsoft.VisualBasic.Left(Str, 6)
        DateParts(2) = Microsoft.VisualBasic.Left(Str, 8)
        DateParts(3) = Microsoft.VisualBasic.Right(Str, 6)
        DateParts(4) = Microsoft.VisualBasic.Right(Str, 8)
        ' Slashes turn digits into a date pattern. For example, "240115" becomes "24/01/15" and
        ' "20240115" becomes "2024/01/15". The second Insert index accounts for the slash already
        ' added.
        If Len(DateParts(1)) = 6 Then DateParts(1) = DateParts(1).Insert(2, "/").Insert(5, "/") Else DateParts(1) = ""
        If Len(DateParts(2)) = 8 Then DateParts(2) = DateParts(2).Insert(4, "/").Insert(7, "/") Else DateParts(2) = ""
        If Len(DateParts(3)) = 6 Then DateParts(3) = DateParts(3).Insert(2, "/").Insert(5, "/") Else DateParts(3) = ""
        If Len(DateParts(4)) = 8 Then DateParts(4) = DateParts(4).Insert(4, "/").Insert(7, "/") Else DateParts(4) = ""

        If IsDate(DateParts(1)) = True Then
            ' Replace removes every occurrence of the matched digits in the string, not only the
            ' prefix or suffix. For example, "240115Report" gives "Report" when IsDate accepts
            ' "24/01/15".
            wS = Str.Replace(Microsoft.VisualBasic.Left(Str, 6), "")
        ElseIf IsDate(DateParts(2)) = True Then
            wS = Str.Replace(Microsoft.VisualBasic.Left(Str, 8), "")
        ElseIf IsDate(DateParts(3)) = True Then
            wS = Str.Replace(Microsoft.VisualBasic.Right(Str, 6), "")
        ElseIf IsDate(DateParts(4)) = True Then
            wS = Str.Replace(Microsoft.VisualBasic.Right(Str, 8), "")
        Else
            wS = Str
        End If
        LogWrite(0, wS + vbCrLf + "ファイル名を変更しない場合の日付を除いた文字を抽出しました", False)
        Return wS
    End Function

    Private Sub CheckBox26_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox26.CheckedChanged

        Savefolderset(CheckBox26)
        TextSet()
    End Sub
    ''' <summary>
    ''' Checked enables the default-folder controls Button13, Button14 and TextBox7. The flag is
    ''' assigned to the settings here but not saved.
    ''' </summary>
    Public Sub Savefolderset(Ctl As CheckBox)
        If Ctl.Checked = True Then
            Button13.Enabled = True
            Button14.Enabled = True
            TextBox7.Enabled = True
        Else
            Button13.Enabled = False
            Button14.Enabled = False
            TextBox7.Enabled = False

        End If
        My.Settings.SaveFolderSetFlg = Ctl.Checked
    End Sub
    '保存先の保存フォルダーの設定方法(0は初期化中、1フォルダーの権利設定1、背景毎、2常にデフォルトフォルダー、3はサブフォルダーと設定された背景毎で常にデフォルト)
    Public Function SaveFolderType(Ctl As TextBox, Cbox As CheckBox, Flg As Boolean) As Integer
        ' Flg short-circuits to 0. Result 1 needs all of the following: renaming on, CheckBox5 on,
        ' the TextBox tagged "SaveFolderYes", and a non-null, checked Cbox. If any of these fails,
        ' the result falls back to CheckBox26: 2 when it is checked, otherwise 3. For example,
        ' with renaming on but CheckBox5 off and CheckBox26 checked, the result is 2.
        If Flg = True Then Return 0
        If CheckBox25.Checked Then
            If CheckBox5.Checked Then
                If Ctl.Tag = "SaveFolderYes" Then
                    If IsNothing(Cbox) = False Then
                        If Cbox.Checked = True Then
                            Return 1
                        End If
                    End If
                End If
            End If
        End If
        If CheckBox26.Checked Then
            Return 2
        Else
            Return 3
        End If
    End Function

    Private Sub TextBox7_Validated(sender As System.Object, e As System.EventArgs) Handles TextBox7.Validated
        ' The default folder is persisted as soon as the box loses focus after validation, unlike
        ' Savefolderset, which only assigns the flag.
        My.Settings.SaveDefFolder = TextBox7.Text
        My.Settings.Save()
    End Sub

    Private Sub TextBox7_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub TextBox21_Validated(sender As System.Object, e As System.EventArgs) Handles TextBox21.Validated
        My.Settings.TargetFolder = TextBox21.Text
        My.Settings.Save()
    End Sub

    Private Sub CheckBox27_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox27.CheckedChanged
        Savestate()
    End Sub

    Public Sub RenameUse(Flg As Boolean)

        ' Enables or disables each direct child of Panel1 as one group. The loop variable is
        ' late-bound, so Enabled is set through Object.
        For Each Ctl In Panel1.Controls
            If Flg Then
                Ctl.enabled = True
            Else
                Ctl.enabled = False
            End If

        Next
    End Sub

    Private Sub CheckBox28_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox28.CheckedChanged
        ' The log window is reused rather than recreated. Unchecking hides it, and checking again
        ' shows it or brings it to the front if it is already visible.
        If sender.checked Then
            Log.StartPosition = FormStartPosition.CenterParent
            If Not Log.Visible Then
                Log.Show()
            Else
                Log.Activate()
            End If

        Else
            Log.Hide()
        End If
    End Sub

    Private Sub CheckBox24_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox24.CheckedChanged
        ' The check is skipped during startup so saved state can be restored without prompting.
        ' Outside startup, the box cannot stay checked while TextBox2 is empty.
        If KidouFlg Then Exit Sub
        If sender.checked Then
            If TextBox2.Text = "" Then
                sender.checked = False
                MsgBox("サブフォルダ名を入力してください")

                Exit Sub
            End If
        End If

    End Sub

    Private Sub Form1_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Log is closed and then disposed, and the Rireki form is disposed, when the main form has
        ' closed.
        Log.Close()
        Rireki.Dispose()
        Log.Dispose()

    End Sub


    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        'パスの存在する場合、パスが透過して開く
        Dim Str As String
        Str = Label5.Text
        ' Process.Start on a folder path opens it in the shell, so the path is checked first to
        ' show a readable message instead of an exception.
        If PathExist(Str) = False Then
            MsgBox(Str + vbCrLf + "指定フォルダがありません")
            Exit Sub
        End If
        System.Diagnostics.Process.Start(Str)

    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label5_DragEnter(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles Label5.DragEnter
        'DragEnterイベントハンドラ

        'ドラッグされているデータがFileDropか調べる
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            'FileDropならコピーとする
            e.Effect = DragDropEffects.Copy
        Else
            'それ以外なら何も受け付けない
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub Label5_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles Label5.DragDrop
        'DragDropイベントハンドラ
        Dim DefPath As String = ""

        ' Both flags are cleared while the drop is processed. DragFlg is set back to True before
        ' TextSet and CreateFileName, so those calls see a drag-set folder.
        Lb1flg = False
        DragFlg = False 'フォームが移動する場合

        'ドロップされたすべてのファイル名を取得する
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            LogWrite(0, "保存先のフォルダがドラッグされて設定されました", False)
            Dim fileName As String() = CType(e.Data.GetData(DataFormats.FileDrop, False), String())

            'すべてのファイルに対して処理する
            For Each file As String In fileName
                ' With several dropped items, each overwrites DragSavePath, so only the last
                ' item's folder is kept.
                DragSavePath = MyPathfromPath(file)
            Next
        End If
        ' The history update runs even when the drop carried no file data. In that case the
        ' previous DragSavePath is re-added.
        RirekiFileSet()
        DragFlg = True
        TextSet()
        CreateFileName()
        Lb1flg = True
    End Sub


    Private Sub TextBox20_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub


    Private Sub Panel16_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel16.Paint

    End Sub

    Private Sub ListBox1_Format(sender As System.Object, e As System.Windows.Forms.ListControlConvertEventArgs) Handles ListBox1.Format

    End Sub

    Private Sub CheckBox30_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox30.CheckedChanged
        My.Settings.OldFolderFlg = sender.checked
        My.Settings.Save()
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click

        Rireki.StartPosition = FormStartPosition.CenterParent
        ' The history dialog is modal, so the name refresh below runs only after it closes.
        Rireki.ShowDialog()
        TextSet()
        CreateFileName()
        Lb1flg = True
    End Sub
    Private Sub RirekiFileSet()

        ' Keeps the history as a most-recent-last list of at most 10 paths. An existing equal
        ' entry is removed first so the path moves to the end. For example, 10 entries plus a new
        ' path drops index 0 and adds at the end, still 10. With 10 entries and a path already
        ' present, the removal leaves 9, nothing is trimmed, and the count returns to 10.
        Dim Entry As Object
        Dim lb1 As ListBox = Rireki.ListBox1
        For Each Entry In lb1.Items
            If DragSavePath = Entry Then
                ' Leaving the loop right after Remove avoids continuing to enumerate a collection
                ' that has just changed.
                lb1.Items.Remove(Entry)
                Exit For
            End If
        Next
        If lb1.Items.Count > 9 Then lb1.Items.RemoveAt(0)
        lb1.Items.Add(DragSavePath)
    End Sub
    Public Sub RbuttonEnablChk()
        Dim Rb As RadioButton

        ' Visits only controls two levels below TabControl1, meaning the direct children of each
        ' tab page. The GetType comparison matches exact TextBox instances only.
        For Each ctrlOut In TabControl1.Controls
            For Each ctrlIn In ctrlOut.Controls
                ' Rb is reset each pass so a TextBox without a mapping cannot reuse the radio
                ' button found for a previous one.
                Rb = Nothing
                If ctrlIn.GetType() Is GetType(TextBox) Then
                    Select Case ctrlIn.name
                        Case "TextBox101"
                            Rb = RadioButton101
                        Case "TextBox102"
                            Rb = RadioButton102
                        Case "TextBox103"
                            Rb = RadioButton103
                        Case "TextBox104"
                            Rb = RadioButton104
                        Case "TextBox105"
                            Rb = RadioButton105
                        Case "TextBox106"
                            Rb = RadioButton106
                        Case "TextBox107"
                            Rb = RadioButton107
                        Case "TextBox108"
                            Rb = RadioButton108
                        Case "TextBox109"
                            Rb = RadioButton109
                        Case "TextBox110"
                            Rb = RadioButton110
                        Case "TextBox201"
                            Rb = RadioButton201
                        Case "TextBox202"
                            Rb = RadioButton202
                        Case "TextBox203"
                            Rb = RadioButton203
                        Case "TextBox204"
                            Rb = RadioButton204
                        Case "TextBox205"
                            Rb = RadioButton205
                        Case "TextBox206"
                            Rb = RadioButton206
                        Case "TextBox207"
                            Rb = RadioButton207
                        Case "TextBox208"
                            Rb = RadioButton208
                        Case "TextBox209"
                            Rb = RadioButton209
                        Case "TextBox210"
                            Rb = RadioButton210
                        Case "TextBox301"
                            Rb = RadioButton301
                        Case "TextBox302"
                            Rb = RadioButton302
                        Case "TextBox303"
                            Rb = RadioButton303
                        Case "TextBox304"
                            Rb = RadioButton304
                        Case "TextBox305"
                            Rb = RadioButton305
                        Case "TextBox306"
                            Rb = RadioButton306
                        Case "TextBox307"
                            Rb = RadioButton307
                        Case "TextBox308"
                            Rb = RadioButton308
                        Case "TextBox309"
                            Rb = RadioButton309
                        Case "TextBox310"
                            Rb = RadioButton310
                    End Select
                    ' A mapped radio button is usable only while its TextBox holds text.
                    If Not IsNothing(Rb) Then
                        If ctrlIn.Text <> "" Then
                            Rb.Enabled = True
                        Else
                            Rb.Enabled = False
                        End If
                    End If

                End If
            Next
        Next
    End Sub
    Private Sub TabPage2_Click(sender As System.Object, e As System.EventArgs) Handles TabPage2.Click

    End Sub
    '検索された履歴一覧データグリッドビューの初期設定
    Public Sub Maindgvini()

        ' The grid handlers read cells by the column names Name, DateTime and FileSize added here.
        ' The fixed widths total 652 pixels.
        With DataGridView1
            .ColumnHeadersHeight = 50                          'ヘッダー高さ
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray       '交互に色
            .BorderStyle = BorderStyle.FixedSingle
            .RowHeadersDefaultCellStyle.ForeColor = Color.Red 'ヘッダー文字色
            .RowHeadersVisible = False                         'ヘッダー表示・非表示
            .RowTemplate.Height = 20                           '各行高さ

            .ColumnHeadersDefaultCellStyle.BackColor = Color.Red
            .MultiSelect = False          '複数選択を禁止する
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns.Add("Name", "Name")
            .Columns.Add("DateTime", "DateTime")
            .Columns.Add("FileSize", "FileSize")
            .Columns("Name").Width = 477
            .Columns("DateTime").Width = 115
            .Columns("FileSize").Width = 60
            .Columns("FileSize").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .ReadOnly = True
            .AllowUserToResizeRows = False   '行の高さ変更
            .AllowUserToResizeColumns = True '列幅の変更
            .AllowUserToAddRows = False  '最終行に追加行を表示しない
            .AllowUserToDeleteRows = False  '行の削除を禁止
            'ソートの禁止
            For Each column As DataGridViewColumn In DataGridView1.Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_DragEnter(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView1.DragEnter
        'DragEnterイベントハンドラ

        'ドラッグされているデータがFileDropか調べる
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            'FileDropならコピーとする
            e.Effect = DragDropEffects.Copy
        Else
            'それ以外なら何も受け付けない
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub DataGridView1_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView1.DragDrop
        'DragDropイベントハンドラ
        Dim OldPath As String = ""
        ' DefPath here is the form-level field shared with SelectionChanged, not a local variable.
        ' Lb1flg stays False while rows are cleared and added, so selection events during the
        ' rebuild do nothing.
        With DataGridView1
            Lb1flg = False
            DragFlg = False 'フォームが移動する場合

            'ドロップされたすべてのファイル名を取得する
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim fileName As String() = CType(e.Data.GetData(DataFormats.FileDrop, False), String())

                'すべてのファイルに対して処理する
                .Rows.Clear()
                Label1.Text = ""
                LogWrite(0, "ドラッグされてファイルを読み込みました", False)
                For Each file As String In fileName
                    DefPath = MyPathfromPath(file)
                    ' The first file fixes OldPath, and any later file from a different folder
                    ' clears the grid and aborts the whole drop.
                    If OldPath <> "" Then
                        If OldPath <> DefPath Then
                            MsgBox("ドラッグするファイルは同じフォルダでなければなりません")
                            .Rows.Clear()
                            Lb1flg = True
                            Exit Sub
                        End If
                    End If
                    OldPath = DefPath
                    ' A folder anywhere in the drop stops processing. Rows already added stay in
                    ' the grid, and choosing one of them updates the path as usual.
                    If IO.Directory.Exists(file) Then
                        MsgBox("フォルダは指定できません")
                        Lb1flg = True
                        Exit Sub
                    End If

                    ' Executables are skipped without a message.
                    If MyPathfromExt(file) <> ".exe" Then

                        Dim aFile As New IO.FileInfo(file)
                        Dim myFileSize As Long = aFile.Length
                        ' Size is shown in units of 1000 bytes, rounded. For example, 1,536,000
                        ' bytes gives 1536, shown as "1,536KB". Files under about 500 bytes round
                        ' to 0, which the "###,###" pattern formats as an empty string, leaving
                        ' just "KB".
                        .Rows.Add(MyPathfromFile(file), IO.File.GetLastWriteTime(file),
                         Format(Math.Round(myFileSize / 1000), "###,###") & "KB")
                    End If

                Next
                ' Label1 shows the folder of the last processed file. If every dropped file was
                ' skipped, the label is still set but no row is selected below.
                Label1.Text = DefPath

            End If
            ' Because Lb1flg is still False, SelectionChanged ignored the new rows, so the first
            ' row is selected and the path, name and preview are refreshed explicitly here.
            If .Rows.Count > 0 Then
                .Rows(0).Selected = True
                DefFullPath = DefPath & "\" & .Item("Name", .CurrentCell.RowIndex).Value
                Label19.Text = MyPathfromFileExt(DefFullPath)
                Button2.Enabled = True
                PdfVShow()
                TextSet()
                CreateFileName()

            End If

        End With
        Lb1flg = True
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' PdfSelectFlg chooses which viewer inside Pdfv is cleared when nothing is selected: the
        ' WebBrowser control or the Acrobat control.
        Dim PdfSelectFlg As Boolean = My.Settings.PdfSelectFlg
        With DataGridView1
            Try
                ' An empty grid always hides the viewer, even while Lb1flg is False.
                If .Rows.Count = 0 Then
                    Pdfv.Hide()
                    Exit Sub
                End If


                If Lb1flg = True Then
                    ToolStripStatusLabel1.Text = ""
                    DefFullPath = DefPath & "\" & .Item("Name", .CurrentCell.RowIndex).Value
                    Label19.Text = MyPathfromFileExt(DefFullPath)
                    Button2.Enabled = True
                    ' With renaming on, a new name is generated. Otherwise, the proposed name is
                    ' the selected file's name as shown in Label19.
                    If CheckBox25.Checked = True Then
                        CreateFileName()
                    Else
                        Label16.Text = Label19.Text
                    End If
                    If .SelectedRows.Count <> 0 Then
                        PdfVShow()
                    Else
                        If PdfSelectFlg = True Then
                            Pdfv.WebBrowser1.Navigate("")
                            Pdfv.Hide()
                        Else
                            Pdfv.AxAcroPDF1.LoadFile("")
                            Pdfv.Hide()
                        End If
                        Pdfv.ToolStripStatusLabel1.Text = ""
                    End If



                End If
            Catch ex As Exception
                ' Any exception in the refresh goes to ErrMsg instead of escaping the event.
                ErrMsg(ex.Message, ex.StackTrace, ex.TargetSite.ToString)
            End Try
        End With
    End Sub

    Private Sub 全削除ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 全削除ToolStripMenuItem.Click
        ' Clearing triggers SelectionChanged with zero rows, which hides the viewer.
        DataGridView1.Rows.Clear()
    End Sub

    Private Sub 件削除ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles 件削除ToolStripMenuItem1.Click
        Dim r As DataGridViewRow

        ' With MultiSelect off, SelectedRows holds at most one row. The IsNewRow check skips the
        ' placeholder row if user additions are ever allowed.
        For Each r In DataGridView1.SelectedRows
            If Not r.IsNewRow Then
                DataGridView1.Rows.Remove(r)
            End If
        Next
    End Sub


End Class
