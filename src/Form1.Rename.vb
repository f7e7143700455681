' Builds a target file name from placeholder templates in the form's text boxes, then copies or
' moves the selected file into a chosen folder under that name. Text and checkbox changes call
' CreateFileName, which writes the finished name to Label16 and sets the shared fields ComPareStr
' and CountStrFlg. Button2_Click later reads those fields, together with DefFullPath and Label5.
' CreateFileName must therefore run after the last input change and before Button2_Click, or the
' rename uses a stale name and compare string. The remaining handlers store folder and delimiter
' choices in My.Settings, accept dropped files or clipboard text, and open the auxiliary dialogs.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Joins the enabled segments in a fixed order that depends on RadioButton1 and the Lflg
    ''' setting. In each segment, &lt;$C&gt; becomes the Label25 text, &lt;$F&gt; becomes the
    ''' TextBox1 text and &lt;$D&gt; becomes the TextBox3 text. ComPareStr collects every segment
    ''' except string 1 (TextBox3), so it holds the name without its date part. Example:
    ''' RadioButton1 checked, Lflg true, CheckBox25 checked, TextBox3 "X1", TextBox4 "_" and
    ''' TextBox15 "Invoice" enabled, everything else off. The result is "X1_Invoice", and ComPareStr
    ''' is "_Invoice".
    ''' </summary>
    Public Sub CreateFileName()
        Dim filenameStr, MyDate, MyFileStr As String
        MyFileStr = TextBox1.Text
        MyDate = TextBox3.Text
        Dim MySerial = Label25.Text
        filenameStr = "" 'ファイル名格納文字列
        FileReName.ComPareStr = ""
        ' Reset on every rebuild, so the flag ends True only if some enabled segment contains
        ' <$C>. Button2_Click then steps the serial only when the serial was actually used.
        CountStrFlg = False
        ' When Lflg is True, the middle segments go in the order TextBox15, TextBox16, TextBox17.
        ' When it is False, the order is reversed to TextBox17, TextBox16, TextBox15.
        Dim TeikeiMoji As Boolean = My.Settings.Lflg
        '降順が選択されている時の処理************************************
        If RadioButton1.Checked = True Then
            ' String 1 is appended to filenameStr but never to ComPareStr. This leaves the
            ' date-bearing part out of the compare string.
            If CheckBox3.Checked Then
                Dim myStr1 As String = TextBox3.Text '文字列1
                If CountStrFlg = False Then
                    ' The check must come before the Replace calls below, because once <$C> is
                    ' replaced the token can no longer be found.
                    CountStrFlg = myStr1.Contains("<$C>")
                End If
                myStr1 = myStr1.Replace("<$C>", MySerial)
                myStr1 = myStr1.Replace("<$F>", MyFileStr)
                myStr1 = myStr1.Replace("<$D>", MyDate)
                filenameStr = myStr1
            End If
            If CheckBox4.Checked = True Then
                Dim myStr As String = TextBox4.Text 'デリメータ文字1
                If CountStrFlg = False Then
                    CountStrFlg = myStr.Contains("<$C>")
                End If
                myStr = myStr.Replace("<$C>", MySerial)
                myStr = myStr.Replace("<$F>", MyFileStr)
                myStr = myStr.Replace("<$D>", MyDate)
                filenameStr = filenameStr & myStr
                ' Here the value is assigned rather than appended, so any earlier ComPareStr value
                ' is discarded. This branch is the first contributor when RadioButton1 is checked.
                ComPareStr = myStr
            End If
        End If
        If TeikeiMoji = True Then
            '定型文字が指定されている時の処理***************************
            If CheckBox5.Checked = True Then
                Dim myStr As String = TextBox15.Text 'デリメータ入力2
                If CountStrFlg = False Then
                    CountStrFlg = myStr.Contains("<$C>")
                End If
                myStr = myStr.Replace("<$C>", MySerial)
                myStr = myStr.Replace("<$F>", MyFileStr)
                myStr = myStr.Replace("<$D>", MyDate)
                filenameStr = filenameStr & myStr
                ComPareStr = ComPareStr & myStr
            End If
            If CheckBox6.Checked Then
                Dim myStr As String = TextBox16.Text '文字列2
                If CountStrFlg = False Then
                    CountStrFlg = myStr.Contains("<$C>")
                End If
                myStr = myStr.Replace("<$C>", MySerial)
                myStr = myStr.Replace("<$F>", MyFileStr)
                myStr = myStr.Replace("<$D>", MyDate)
                filenameStr = filenameStr & myStr
                ComPareStr = ComPareStr & myStr
            End If
            If CheckBox7.Checked = True Then
                Dim myStr As String = TextBox17.Text '文字列3
                If CountStrFlg = False Then
                    CountStrFlg = myStr.Contains("<$C>")
                End If
                myStr = myStr.Replace("<$C>", MySerial)
                myStr = myStr.Replace("<$F>", MyFileStr)
                myStr = myStr.Replace("<$D>", MyDate)
                filenameStr = filenameStr & myStr
                ComPareStr = ComPareStr & myStr
            End If
        Else
            '定型文字が指定されていない時の処理***************************
            If CheckBox7.Checked Then
                Dim myStr As String = TextBox17.Text '文字列3
                If CountStrFlg = False Then
                    CountStrFlg = myStr.Contains("<$C>")
                End If
                myStr = myStr.Replace("<$C>", MySerial)
                myStr = myStr.Replace("<$F>", MyFileStr)
                myStr = myStr.Replace("<$D>", MyDate)
                filenameStr = filenameStr & myStr
                ComPareStr = ComPareStr & myStr
            End If
            If CheckBox6.Checked Then
                Dim myStr As String = TextBox16.Text '文字列2
                If CountStrFlg = False Then
                    CountStrFlg = myStr.Contains("<$C>")
                End If
                myStr = myStr.Replace("<$C>", MySerial)
                myStr = myStr.Replace("<$F>", MyFileStr)
                myStr = myStr.Replace("<$D>", MyDate)
                filenameStr = filenameStr & myStr
                ComPareStr = ComPareStr & myStr
            End If
            If CheckBox5.Checked Then
                Dim myStr As String = TextBox15.Text 'デリメータ入力2
                If CountStrFlg = False Then
                    CountStrFlg = myStr.Contains("<$C>")
                End If
                myStr = myStr.Replace("<$C>", MySerial)
                myStr = myStr.Replace("<$F>", MyFileStr)
                myStr = myStr.Replace("<$D>", MyDate)
                filenameStr = filenameStr & myStr
                ComPareStr = ComPareStr & myStr
            End If
        End If

        '定型文字の下段チェックボックス**********************************
        If CheckBox8.Checked Then
            ' The lower pair (TextBox18, then TextBox19) always sits after the middle segments,
            ' whichever order was chosen above.
            Dim myStr As String = TextBox18.Text '文字列3
            If CountStrFlg = False Then
                CountStrFlg = myStr.Contains("<$C>")
            End If
            myStr = myStr.Replace("<$C>", MySerial)
            myStr = myStr.Replace("<$F>", MyFileStr)
            myStr = myStr.Replace("<$D>", MyDate)
            filenameStr = filenameStr & myStr
            ComPareStr = ComPareStr & myStr
        End If
        If CheckBox9.Checked Then
            Dim myStr As String = TextBox19.Text 'デリメータ入力3
            If CountStrFlg = False Then
                CountStrFlg = myStr.Contains("<$C>")
            End If
            myStr = myStr.Replace("<$C>", MySerial)
            myStr = myStr.Replace("<$F>", MyFileStr)
            myStr = myStr.Replace("<$D>", MyDate)
            filenameStr = filenameStr & myStr
            ComPareStr = ComPareStr & myStr
        End If
        '昇順が選択されている時の処理************************************************
        If RadioButton1.Checked = False Then
            If CheckBox4.Checked = True Then
                Dim myStr As String = TextBox4.Text 'デリメータ文字1
                If CountStrFlg = False Then
                    CountStrFlg = myStr.Contains("<$C>")
                End If
                myStr = myStr.Replace("<$C>", MySerial)
                myStr = myStr.Replace("<$F>", MyFileStr)
                myStr = myStr.Replace("<$D>", MyDate)
                filenameStr = filenameStr & myStr
                ComPareStr = ComPareStr & myStr
            End If
            If CheckBox3.Checked Then
                Dim myStr As String = TextBox3.Text '文字列1
                If CountStrFlg = False Then
                    CountStrFlg = myStr.Contains("<$C>")
                End If
                myStr = myStr.Replace("<$C>", MySerial)
                myStr = myStr.Replace("<$F>", MyFileStr)
                myStr = myStr.Replace("<$D>", MyDate)
                filenameStr = filenameStr & myStr
            End If
        End If
        ' With CheckBox25 unchecked, the built name is discarded. Label16 takes the Label19 text
        ' and the compare string comes from ChkComPareStr instead.
        If CheckBox25.Checked = True Then
            Label16.Text = filenameStr
        Else
            Label16.Text = Label19.Text
            ComPareStr = ChkComPareStr()
        End If
    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The text is stored when the box loses focus. Save is not called here, unlike in
    ''' CheckBox2_CheckedChanged.
    ''' </summary>
    Private Sub TextBox4_Validated(sender As Object, e As EventArgs) Handles TextBox4.Validated
        My.Settings.Delimiter1 = TextBox4.Text
    End Sub

    Private Sub TextBox16_Validated(sender As Object, e As EventArgs) Handles TextBox16.Validated
        My.Settings.Delimiter2 = TextBox16.Text
    End Sub

    ''' <summary>
    ''' Shows the copy cursor only for a file list and refuses any other kind of data.
    ''' </summary>
    Private Sub TextBox4_DragEnter(sender As Object, e As DragEventArgs) Handles TextBox4.DragEnter
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub Label6_DragDrop(sender As Object, e As DragEventArgs)

    End Sub

    Private Sub TextBox17_TextChanged(sender As Object, e As EventArgs) Handles TextBox17.TextChanged
        CreateFileName()
    End Sub

    ''' <summary>
    ''' Only the first dropped file is used. Setting TextBox17.Text raises TextChanged, which
    ''' rebuilds the name.
    ''' </summary>
    Private Sub TextBox17_DragDrop(sender As Object, e As DragEventArgs) Handles TextBox17.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim Files = DirectCast(e.Data.GetData(DataFormats.FileDrop, False), String())
            For Each FileName As String In Files
                TextBox17.Text = MyPathfromFileExt(FileName)

                Exit For
            Next
        End If
    End Sub

    Private Sub TextBox17_DragEnter(sender As Object, e As DragEventArgs) Handles TextBox17.DragEnter
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub TextBox17_Validated(sender As Object, e As EventArgs) Handles TextBox17.Validated

    End Sub

    Private Sub TextBox19_TextChanged(sender As Object, e As EventArgs) Handles TextBox19.TextChanged
        CreateFileName()
    End Sub

    Private Sub TextBox19_Validated(sender As Object, e As EventArgs) Handles TextBox19.Validated

    End Sub

    Private Sub TextBox17_TabIndexChanged(sender As Object, e As EventArgs) Handles TextBox17.TabIndexChanged

    End Sub

    ''' <summary>
    ''' The pasted text raises TextBox17.TextChanged, so the name is rebuilt from the clipboard
    ''' content.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Clipboard.ContainsText = True Then '※文字列を含んでいるか
            Console.WriteLine(Clipboard.GetText()) '※文字列を返す
            TextBox17.Text = Clipboard.GetText()
        End If
    End Sub

    ''' <summary>
    ''' Switches the date in TextBox3 between six digits (yyMMdd) and eight digits (yyyyMMdd). The
    ''' TextBox3 change triggers CreateFileName. NenKeta is saved immediately because GetSubFolder1
    ''' reads it, so subfolder names use the same date width.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            TextBox3.Text = Format(DateTimePicker1.Value, "yyMMdd")
            My.Settings.NenKeta = True
        Else
            TextBox3.Text = Format(DateTimePicker1.Value, "yyyyMMdd")
            My.Settings.NenKeta = False
        End If
        My.Settings.Save()
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        CreateFileName()
    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        CreateFileName()
    End Sub

    Private Sub TextBox15_TextChanged(sender As Object, e As EventArgs) Handles TextBox15.TextChanged
        CreateFileName()
    End Sub

    Private Sub TextBox16_TextChanged(sender As Object, e As EventArgs) Handles TextBox16.TextChanged
        CreateFileName()
    End Sub

    Private Sub TextBox18_TextChanged(sender As Object, e As EventArgs) Handles TextBox18.TextChanged
        CreateFileName()
    End Sub

    ''' <summary>
    ''' Stores the picked folder as TargetFolder and shows it in TextBox21. Disposing the dialog
    ''' afterwards releases it until its next use.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        FolderBrowserDialog1.Description = "ファイルを保存する場所を指定してください"
        FolderBrowserDialog1.SelectedPath = My.Settings.TargetFolder
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox21.Text = FolderBrowserDialog1.SelectedPath
            My.Settings.TargetFolder = FolderBrowserDialog1.SelectedPath
        End If
        FolderBrowserDialog1.Dispose()
    End Sub

    ''' <summary>
    ''' Label5 is the base folder Button2_Click checks and renames into, so this choice directly
    ''' sets where files go. The blue colour marks that a folder has been picked.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        FolderBrowserDialog1.Description = "ファイルを保存する場所を指定してください"
        FolderBrowserDialog1.SelectedPath = My.Settings.SaveDefFolder
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox7.Text = FolderBrowserDialog1.SelectedPath
            Label5.ForeColor = Color.Blue
            Label5.Text = FolderBrowserDialog1.SelectedPath
            My.Settings.SaveDefFolder = FolderBrowserDialog1.SelectedPath
        End If
        FolderBrowserDialog1.Dispose()
    End Sub

    Private Sub TextBox18_Validated(sender As Object, e As EventArgs) Handles TextBox18.Validated
        My.Settings.Delimiter3 = TextBox18.Text
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click

    End Sub

    ''' <summary>
    ''' Runs the rename in order: confirmations, input checks, optional subfolder creation, a scan
    ''' for same-named dated files, optional moves to the old folder, then the copy or move itself.
    ''' After that it updates the UI and steps the serial. Any Exit Sub before the Try leaves files
    ''' untouched.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        '2020.08.18
        If Label16.Text = "" Then
            MsgBox("保存するファイル名が設定されていません" & vbCrLf & "処理を中止します")
            Exit Sub
        End If
        ' DefSaveFileName holds Label16 from the last successful run, set near the end of this
        ' method. Saving the same name twice therefore asks first, with Cancel as the default
        ' button.
        If DefSaveFileName = Label16.Text Then '前回と同じファイル名保存ならメッセージを表示する
            Dim ret = MessageBox.Show("保存するファイル名が前回と同じです、よろしいですか？", "ファイル名が前回と同じです",
                    MessageBoxButtons.OKCancel,
                   MessageBoxIcon.Exclamation,
                  MessageBoxDefaultButton.Button2)
            If ret = System.Windows.Forms.DialogResult.OK Then
                LogWrite(0, "指定したサブフォルダを作成しました", False)
            ElseIf ret = System.Windows.Forms.DialogResult.Cancel Then
                LogWrite(0, "フォルダ名確認で中止ボタンが押されました、処理を中止しました", False)
                Exit Sub
            End If
        End If

        '保存先がドラッグで入力されていてなおかつCheckBox5がチェックされていたらメッセージを表示する
        If IsNothing(TeikeiCbox) = False Then
            ' The warning appears only when all three conditions hold: the destination came from a
            ' drag (DragFlg), CheckBox5 is checked, and TeikeiCbox is checked. Choosing OK only
            ' logs and carries on.
            If DragFlg = True And CheckBox5.Checked = True And TeikeiCbox.Checked = True Then
                Dim ret2 = MessageBox.Show("定形文字の保存フォルダの設定があるのに、保存先がドラッグされて指定されています、よろしいですか？", "保存先を確認してください",
                    MessageBoxButtons.OKCancel,
                   MessageBoxIcon.Exclamation,
                  MessageBoxDefaultButton.Button2)
                If ret2 = System.Windows.Forms.DialogResult.OK Then
                    LogWrite(0, "定形文字の保存フォルダの設定があるのに、保存先がドラッグされて指定されています", False)
                ElseIf ret2 = System.Windows.Forms.DialogResult.Cancel Then
                    LogWrite(0, "定形文字の保存フォルダの設定があるのに、保存先がドラッグされて指定されていますので処理を中止しました", False)
                    Exit Sub
                End If
            End If
        End If


        '使用回数を記録する
        My.Settings.UseCount += 1
        My.Settings.Save()
        Label20.Text = "今まで" & My.Settings.UseCount & " 回利用しています"
        LogWrite(0, "-+-+-+-+-+-+-+-+-+-+-+-+-+-+-+-+-+-++-+-+-+-+-+-+-+-+-+-+-+-+-+", False)
        LogWrite(0, "実行ボタンが押されました", False)
        Dim sameflg As Boolean = False
        Dim sameflg2 As Boolean = False 'Trueならコピー元とコピー先が同じである 処理を中止する
        Dim targetv As DataGridView = DataGridView1
        Dim Target_Folder As String 'リネームをするフォルダの保存日付を追加しないPath
        Dim After_File_FullPath As String  '変換後のフルパスファイル名
        Dim SubFolderName As String '作成するサブフォルダ名frm1で指定するもの
        Dim MoveFilePath As String 'コピー元のフルパスファイル名
        Dim ComCount As Long

        If Label19.Text = "" Then
            MsgBox("リネームするファイルを指定してください")
            LogWrite(4, "処理するファイルが指定されていません、処理を中止しました", False)
            Exit Sub
        End If
        ' Label5 must name an existing folder. Otherwise the run stops here, before any file
        ' access.
        If PathExist(Label5.Text) = False Then
            MsgBox("保存フォルダ: " & Label5.Text & vbCrLf & "このフォルダは存在しません")
            LogWrite(4, "指定フォルダが有りません、処理を中止しました", False)
            Exit Sub
        End If
        Target_Folder = Label5.Text
        MoveFilePath = MyPathfromPath(DefFullPath)

        Try

            '################ 日付_サブフォルダを作成する時の処理　#########################
            If CheckBox24.Checked = True Then
                SubFolderName = GetSubFolder1()
                Target_Folder = Target_Folder & SubFolderName
                If PathExist(Target_Folder) = False Then
                    LogWrite(1, "指定したサブフォルダが有りませんのでサブフォルダ確認フォームを開きます", False)
                    Dim retn = MessageBox.Show(SubFolderName & vbCrLf & "フォルダを作成します、よろしいですか？", "質問",
                                MessageBoxButtons.OKCancel,
                                MessageBoxIcon.Warning,
                                MessageBoxDefaultButton.Button2)
                    If retn = System.Windows.Forms.DialogResult.OK Then
                        LogWrite(0, "指定したサブフォルダを作成しました", False)
                    ElseIf retn = System.Windows.Forms.DialogResult.Cancel Then
                        MsgBox("処理を中止します")
                        LogWrite(0, "サブフォルダ作成フォームで中止ボタンが押されました、処理を中止しました", False)
                        Exit Sub
                    End If
                    ' Existence is checked again before creating, and either outcome is logged.
                    If PathExist(Target_Folder) = False Then
                        My.Computer.FileSystem.CreateDirectory(Target_Folder)
                        LogWrite(3, Target_Folder & "　指定したサブフォルダが無いので作成しました", False)
                    Else
                        LogWrite(3, Target_Folder & "　指定したサブフォルダがすでに有りました", False)
                    End If
                End If
            End If
            '######################################################################
            '''''  リネームされるファイル名にゼロ埋めの必要な月日があったらフォルダ内に同名
            '''''  のファイルがあればファイル更新日付が異なるものをoldフォルダに移動する処理
            ''''''  こではすでに該当ファイル名は存在しないので重複しないファイル名はそのまま
            Dim filedateStr As String = ""
            Dim Target_FileFullPath As String
            '##           比較するファイル名などをクリア０して用意しておく          ############３
            filedateStr = ""
            ' The ListBox serves both as the list shown in CompStrForm and as the source of the
            ' files to move. It is cleared here and again in Finally so entries never carry over
            ' between runs.
            CompStrForm.ListBox1.Items.Clear()
            '########################################################################################

            'リネームされるPath名が存在しない時の処理------------------------------------------------------------------
            If PathExist(Target_Folder) = False Then
                MsgBox(Target_Folder & vbCrLf & "指定フォルダがありません")
                LogWrite(1, "指定フォルダが有りません、処理を中止しました", False)
                Exit Sub
            End If
            'リネームされるPath内のファイルを全件チェックするｆｏｒｅａｃｈ----------------------------------------------
            Dim files As IEnumerable(Of String) =
                        System.IO.Directory.EnumerateFiles(Target_Folder, "*", IO.SearchOption.TopDirectoryOnly)
            LogWrite(0, Target_Folder & " からファイルを読み込みます", False)
            CompStrMsg1 = Target_Folder
            For Each Target_FileFullPath In files
                ' String.Contains returns True for an empty argument. If ComPareStr is empty,
                ' every file in the folder passes this test.
                If MyPathfromFile(Target_FileFullPath).Contains(ComPareStr) Then '指定フォルダ内に一つでも同じファイル名があれば
                    ' sameflg2 is set when the source file itself lies in the scanned folder and
                    ' matches. The copy or move is refused later, after any old-folder moves.
                    If DefFullPath = Target_FileFullPath Then
                        LogWrite(0, "【" & Target_FileFullPath & "】" & vbCrLf & " は同じフォルダで同じファイル名です", False)
                        sameflg2 = True
                    End If
                    '重複する文字列のFile名のみチェック-------------------------------------------------------------------------------------
                    Dim filedateyear As String '汎用なので年月日が入るString
                    ' Every occurrence of ComPareStr is removed from the value MyPathfromFileExt
                    ' returns. What remains should be the date part.
                    filedateStr = MyPathfromFileExt(Target_FileFullPath).Replace(ComPareStr, "")
                    filedateyear = ""
                    ' Only remainders of 6 or 8 characters are checked. They are split as 2/2/2 or
                    ' 4/2/2 with slashes and passed to IsDate. Example: a remainder of "Report"
                    ' becomes "Re/po/rt", IsDate rejects it, and that file is ignored.
                    If (filedateStr.Length = 6) Or (filedateStr.Length = 8) Then '重複する文字列に年月日があるファイル名のみ----------------
                        If filedateStr.Length = 6 Then ' 0xxxxxxならyymmddなので年ー月ー日にしてListboxに追加----------
                            filedateyear = filedateStr.Substring(0, 2) & "/" & filedateStr.Substring(2, 2) &
                                        "/" & filedateStr.Substring(4, 2)
                        End If
                        If filedateStr.Length = 8 Then 'yyyymmddなので年ー月ー日にして-----------------
                            filedateyear = filedateStr.Substring(0, 4) & "/" & filedateStr.Substring(4, 2) &
                                        "/" & filedateStr.Substring(6, 2)
                        End If

                        If IsDate(filedateyear) Then '年月日のチェック OKならifへ
                            ' The source file is never listed for moving, even when its name
                            ' matches.
                            If DefFullPath <> Target_FileFullPath Then 'リネーム元ファイルと異なるなら
                                CompStrForm.ListBox1.Items.Add(MyPathfromFile(Target_FileFullPath)) 'リストボックスにファイル名を追加-------------------------
                                ' sameflg marks an exact collision with the new name plus the
                                ' extension part taken from DefFullPath. This changes the header
                                ' wording of the prompt below.
                                If MyPathfromFile(Target_FileFullPath) = Label16.Text & MyPathfromExt(DefFullPath) Then
                                    sameflg = True '同じファイル名がある
                                    LogWrite(0, "同名ファイルがあります", False)
                                End If
                                LogWrite(0, MyPathfromFileExt(MyPathfromFile(Target_FileFullPath)) & " を追加しました", True)
                            End If
                        End If
                    End If
                End If
            Next '---------------------------------------------------------------------------------------------------------
            ComCount = CompStrForm.ListBox1.Items.Count
            LogWrite(0, "oldフォルダに移動するファイルが　" & ComCount & " 件ありました", False)
            ' With OldFolderFlg off, listed files stay in place and the run goes on to the copy or
            ' move.
            If My.Settings.OldFolderFlg = True Then
                Dim MsgHeadStr As String
                If sameflg = True Then
                    ' A count of 1 with sameflg set means the only listed file is the exact
                    ' collision.
                    If ComCount = 1 Then
                        MsgHeadStr = "同名ファイルが "
                    Else
                        MsgHeadStr = "同名ファイル及び、日付が異なる同名ファイルが "
                    End If
                Else
                    MsgHeadStr = "日付が異なる同名ファイルが "
                End If
                If ComCount <> 0 Then
                    CompStrMsg2 = MsgHeadStr & ComCount & " 件あります、oldフォルダに移動しますか？"
                    Dim retn = CompStrForm.ShowDialog()
                    ' Only a Yes result from CompStrForm moves the files. The old folder is
                    ' created on first use.
                    If retn = System.Windows.Forms.DialogResult.Yes Then
                        If PathExist(Target_Folder & "\" & My.Settings.OldFolderName) = False Then
                            My.Computer.FileSystem.CreateDirectory(Target_Folder & "\" & My.Settings.OldFolderName)
                            LogWrite(3, Target_Folder & "\" & My.Settings.OldFolderName & " フォルダを作成しました", False)
                        End If
                        For Each item In CompStrForm.ListBox1.Items
                            ' MoveFile is called with overwrite True, so a file of the same name
                            ' already in the old folder is replaced.
                            My.Computer.FileSystem.MoveFile(Target_Folder & "\" & item,
                            Target_Folder & "\" & My.Settings.OldFolderName & "\" & item, True)
                            LogWrite(1, Target_Folder & "\" & My.Settings.OldFolderName & "\" & item & " のファイルを " &
                                                   Target_Folder & "\" & My.Settings.OldFolderName & " フォルダに移動しました", False)
                        Next
                        ' The dialog is disposed only on this path. On any other result it keeps
                        ' its state until the Finally block clears the list.
                        CompStrForm.Dispose()
                    End If
                End If
            End If
            '# 「保存先フォルダ + ファイル名 + 拡張子」
            After_File_FullPath = Target_Folder & "\" & Label16.Text & MyPathfromExt(DefFullPath)
            '変換後のファイル名にパス + ファイル名 + 拡張子が設定されている
            If sameflg2 = True Then
                MsgBox("【" & DefFullPath & "】" & vbCrLf & "コピー元とコピー先が同じです、コピー(移動)処理は中止します")
                Exit Sub
            End If
            ' File.Copy and File.Move are called without an overwrite option and throw IOException
            ' if the destination exists. The IOException handler below then reports it.
            If CheckBox27.Checked = True Then
                System.IO.File.Copy(DefFullPath, After_File_FullPath)
                LogWrite(2, DefFullPath & " ⇒ " & After_File_FullPath & " ファイルをコピーしました", False)
            Else
                System.IO.File.Move(DefFullPath, After_File_FullPath)
                LogWrite(1, DefFullPath & " ⇒ " & After_File_FullPath & " ファイルを移動しました", False)
            End If
            ' The row at DataGridView1's current cell is removed and Label19 is emptied. This
            ' leaves no file selected until another row is chosen.
            targetv.Rows.RemoveAt(targetv.CurrentCell.RowIndex)
            targetv.Refresh()
            targetv.ClearSelection()
            Label19.Text = ""
            ToolStripStatusLabel1.Text = "ファイル名を変更しました |  PATH: " & Target_Folder & " |  ファイル名: " & MyPathfromFile(After_File_FullPath)
            Button2.Enabled = False
            ' PdfSelectFlg decides which viewer control in Pdfv is showing the file, and that one
            ' is cleared.
            If My.Settings.PdfSelectFlg = True Then
                Pdfv.WebBrowser1.Navigate("")
            Else
                Pdfv.AxAcroPDF1.LoadFile("")
            End If

            Pdfv.ToolStripStatusLabel1.Text = ""
            '####実行ボタンを押せた時の処理　かつ降順ならば####################################
            '################   指定シリアル番号＋-１する
            DefSaveFileName = Label16.Text
            ' The serial in TextBox6 moves only when <$C> was used in the last built name.
            ' RadioButton5 selects counting up, and otherwise it counts down.
            If CountStrFlg = True Then
                If RadioButton5.Checked = True Then
                    ' Val reads the text as a number, so "0099" + 1 gives "100" and leading zeros
                    ' are lost. An empty box, or text that is not numeric, counts from 0.
                    TextBox6.Text = Val(TextBox6.Text) + 1
                Else
                    TextBox6.Text = Val(TextBox6.Text) - 1
                End If

            End If
            '###############################################################################
        Catch ex As System.IO.FileNotFoundException
            Console.WriteLine("ファイルが見つかりませんでした。")
            Console.WriteLine(ex.Message)
            MsgBox("ファイルが見つかりませんでした" & vbCrLf & ex.Message)
            LogWrite(4, "ファイルが見つかりませんでした" & vbCrLf & ex.Message, False)
        Catch ex As System.UnauthorizedAccessException
            Console.WriteLine("必要なアクセス許可がありません。")
            Console.WriteLine(ex.Message)
            MsgBox("必要なアクセス許可がありません" & vbCrLf & ex.Message)
            LogWrite(4, "必要なアクセス許可がありません" & vbCrLf & ex.Message, False)
        Catch ex As System.IO.IOException
            Console.WriteLine("アクセスできませんでした。")
            Console.WriteLine(ex.Message)
            MsgBox("アクセス出来ませんでした" & vbCrLf & ex.Message)
            LogWrite(4, "アクセス出来ませんでした" & vbCrLf & ex.Message, False)
        Finally
            ' Runs on success, on a caught error and on every Exit Sub inside the Try, so the
            ' comparison list never carries over.
            CompStrForm.ListBox1.Items.Clear()
            CompStrForm.Label1.Text = ""
            LogWrite(0, " 処理を終了しました", False)
        End Try

    End Sub
    '################  サブフォルダ作成用Path文字列を返す関数  #########################
    Function GetSubFolder1() As String
        ' The returned path starts with a backslash so it can be appended to a folder path.
        ' Example: NenKeta True, SubfolderDateFlg True and TextBox2 "Work" give "\" followed by
        ' six date digits, "_Work". With SubfolderDateFlg False the result is "\Work", and an
        ' empty TextBox2 then gives just "\".
        Dim GetSubFolderNameStr As String = ""
        Dim NenZero, SubFolderName As String
        If My.Settings.NenKeta = True Then
            NenZero = Format(DateTimePicker1.Value, "yyMMdd")
        Else
            NenZero = Format(DateTimePicker1.Value, "yyyyMMdd")
        End If
        SubFolderName = TextBox2.Text
        If My.Settings.SubfolderDateFlg = True Then
            GetSubFolderNameStr = "\" & NenZero & "_" & SubFolderName
        Else
            GetSubFolderNameStr = "\" & SubFolderName
        End If
        Return GetSubFolderNameStr
    End Function
    ''' <summary>
    ''' Copies the Log window's position, size and column widths into settings before closing. When
    ''' QuitFlg is set, the form closes only if the Quit dialog returns OK. Quit is disposed on
    ''' every path, including when it was never shown.
    ''' </summary>
    Private Sub 終了ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 終了ToolStripMenuItem.Click
        My.Settings.LogF_Top = Log.Top
        My.Settings.LogF_Left = Log.Left
        My.Settings.LogF_Width = Log.Width
        My.Settings.LogF_Height = Log.Height

        My.Settings.Log_DateWidth = Log.DataGridView1.Columns("Date").Width
        My.Settings.Log_TimeWidth = Log.DataGridView1.Columns("Time").Width
        My.Settings.Log_TypeWidth = Log.DataGridView1.Columns("Type").Width
        My.Settings.Log_ContentsWidth = Log.DataGridView1.Columns("Contents").Width

        If My.Settings.QuitFlg = True Then
            Quit.StartPosition = FormStartPosition.CenterParent
            Dim retn = Quit.ShowDialog()
            If retn = System.Windows.Forms.DialogResult.OK Then
                LogWrite(0, "**********************************************************************", False)
                LogWrite(0, "+++++++ FileRenameToolを終了しました ++++++++++", False)

                Me.Close()
            End If
        Else
            LogWrite(0, "**********************************************************************", False)
            LogWrite(0, "+++++++ FileRenameToolを終了しました ++++++++++", False)

            Me.Close()
        End If
        Quit.Dispose()
    End Sub

    ''' <summary>
    ''' The settings dialog is modal and is disposed afterwards, so each opening starts from a fresh
    ''' instance.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Settei.StartPosition = FormStartPosition.CenterParent
        Settei.ShowDialog()
        Settei.Dispose()
    End Sub

    Private Sub TextBox27_TextChanged(sender As Object, e As EventArgs) Handles TextBox205.TextChanged

    End Sub

    Private Sub TextBox101_TextChanged(sender As Object, e As EventArgs) Handles TextBox101.TextChanged

    End Sub

    Private Sub TextBox205_Validated(sender As Object, e As EventArgs) Handles TextBox205.Validated

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
    ''' <summary>
    ''' True puts Panel5 at the top (2) and Panel6 below it (48); False swaps them.
    ''' </summary>
    Public Sub LyoutChg(Lflg As Boolean)
        If Lflg = True Then
            Panel5.Top = 2
            Panel6.Top = 48
        Else
            Panel5.Top = 48
            Panel6.Top = 2
        End If
    End Sub
    ''' <summary>
    ''' ShowDialog does not dispose a form when it closes, so Dispose is called explicitly. The VB
    ''' default instance is then created anew on next use.
    ''' </summary>
    Private Sub バージョン情報ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        AboutBox1.StartPosition = FormStartPosition.CenterParent
        AboutBox1.ShowDialog()
        AboutBox1.Dispose()
    End Sub

    ''' <summary>
    ''' Same modal show-then-dispose pattern as the version dialog.
    ''' </summary>
    Private Sub 更新履歴ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 更新履歴ToolStripMenuItem.Click
        Histry.StartPosition = FormStartPosition.CenterParent
        Histry.ShowDialog()
        Histry.Dispose()
    End Sub
    ''' <summary>
    ''' Brings up the viewer form, or activates it if it is already visible, instead of opening a
    ''' second one.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs)
        If Pdfv.Visible = False Then
            Pdfv.Show()
        Else
            Pdfv.Activate()
        End If

    End Sub
End Class
