' Startup and settings wiring for the main window. Load stops past a fixed cutoff, starts the
' application log, upgrades settings once, and ends a second running copy. It then copies stored
' values into the text boxes, check boxes, radio buttons, window position, history list and
' serial-number fields, and last calls the helpers that build the file name from them. Thirty text
' boxes, numbered in three blocks of ten, map to str1 through str30, and one shared Validating
' handler writes edits back to the same settings by control name. CheckBox1 switches those text
' boxes between editable and the locked gray state that Load sets.
Imports VB = Microsoft.VisualBasic


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates the designer controls, so it has to run before Load or any
    ''' handler touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub



    ''' <summary>
    ''' Accepts a drag only when the data carries a list of file paths, so the cursor shows a copy.
    ''' Text, images or any other format are refused.
    ''' </summary>
    Private Sub TextBox1_DragEnter(sender As Object, e As DragEventArgs)

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub MonthCalendar1_DateChanged(sender As Object, e As DateRangeEventArgs)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim RT As ListBox
        Dim Obj As Object
        Dim Obj2 As Object

        KidouFlg = True

        ' Past the cutoff, the limit dialog is shown modally in the middle of the screen before
        ' the form is closed and disposed.
        If Date.Today > #12/31/2050# Then
            DateLimit.StartPosition = FormStartPosition.CenterScreen
            DateLimit.ShowDialog()
            Me.Close()
            Me.Dispose()
        End If

        Maindgvini()
        dgvini()

        'LogWriter自体の記録先をEXEファイルのパスに変更
        My.Application.Log.DefaultFileLogWriter.CustomLocation =
               My.Application.Info.DirectoryPath

        ' Flushing on every write keeps the startup lines in the file even when a second copy
        ' leaves through End a few steps later.
        My.Application.Log.DefaultFileLogWriter.AutoFlush = True

        LogWrite(0, "**********************************************************************", False)
        LogWrite(0, "+++++++ FileRenameToolを起動しました 【" + String.Format("Ver:{0}",
                    My.Application.Info.Version.ToString) + "】++++++++++", False)

        ' Upgrade pulls user values saved by a previous build into the current store. Setting the
        ' flag and saving at once means later starts skip it for as long as the flag stays True.
        If My.Settings.BeforeSettingFlg = False Then
            My.Settings.Upgrade()
            My.Settings.BeforeSettingFlg = True
            My.Settings.Save()
            ToolStripStatusLabel1.Text = "前バージョンの設定値を読み込みました"
            LogWrite(0, "前バージョンの設定値を読み込みました", False)
        End If

        ' GetProcessesByName returns every process that shares this executable's name, the current
        ' one included. A length above one therefore means at least one other instance is running.
        Dim MyProcess() = Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)
        If MyProcess.Length > 1 Then
            MessageBox.Show("FileRenameToolは既に起動しています", "二重起動", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The rest of the setup sits in the Else branch, so a second copy stops here without
            ' loading any settings or history. End leaves at once, before the form is shown, and
            ' saves nothing over the running copy's settings.
            End

        Else

            '読み取り専用の設定
            For Each obj In TabControl1.Controls

                ' Only direct children of each tab page are visited. A TextBox inside a panel or
                ' group box on a page keeps its designed state, and TypeName must equal "TextBox"
                ' exactly, so subclasses are skipped too.
                For Each obj2 In obj.Controls
                    If TypeName(obj2) = "TextBox" Then
                        ' The members are late bound through Object, so readonly and backcolor are
                        ' resolved at run time on whatever control matched.
                        obj2.readonly = True
                        obj2.backcolor = Color.LightGray

                    End If
                Next

            Next obj

            '設定読み込み
            TextBox101.Text = My.Settings.str1
            ' The numbering rule: the box in block b at position n reads str((b-1)*10+n). For
            ' example, TextBox205 is block 2, position 5, so it reads str15. The Validating
            ' handler keeps the same mapping.
            TextBox102.Text = My.Settings.str2
            TextBox103.Text = My.Settings.str3
            TextBox104.Text = My.Settings.str4
            TextBox105.Text = My.Settings.str5
            TextBox106.Text = My.Settings.str6
            TextBox107.Text = My.Settings.str7
            TextBox108.Text = My.Settings.str8
            TextBox109.Text = My.Settings.str9
            TextBox110.Text = My.Settings.str10
            TextBox201.Text = My.Settings.str11
            TextBox202.Text = My.Settings.str12
            TextBox203.Text = My.Settings.str13
            TextBox204.Text = My.Settings.str14
            TextBox205.Text = My.Settings.str15
            TextBox206.Text = My.Settings.str16
            TextBox207.Text = My.Settings.str17
            TextBox208.Text = My.Settings.str18
            TextBox209.Text = My.Settings.str19
            TextBox210.Text = My.Settings.str20
            TextBox301.Text = My.Settings.str21
            TextBox302.Text = My.Settings.str22
            TextBox303.Text = My.Settings.str23
            TextBox304.Text = My.Settings.str24
            TextBox305.Text = My.Settings.str25
            TextBox306.Text = My.Settings.str26
            TextBox307.Text = My.Settings.str27
            TextBox308.Text = My.Settings.str28
            TextBox309.Text = My.Settings.str29
            TextBox310.Text = My.Settings.str30

            CheckBox10.Checked = My.Settings.PdfVierFlg
            CheckBox13.Checked = My.Settings.SubfolderDateFlg
            CheckBox14.Checked = My.Settings.PathStrFlg1
            CheckBox15.Checked = My.Settings.PathStrFlg2
            CheckBox16.Checked = My.Settings.PathStrFlg3
            CheckBox17.Checked = My.Settings.PathStrFlg4
            CheckBox18.Checked = My.Settings.PathStrFlg5
            CheckBox19.Checked = My.Settings.PathStrFlg6
            CheckBox20.Checked = My.Settings.PathStrFlg7
            CheckBox21.Checked = My.Settings.PathStrFlg8
            CheckBox22.Checked = My.Settings.PathStrFlg9
            CheckBox23.Checked = My.Settings.PathStrFlg10

            CheckBox25.Checked = My.Settings.ReNameFlg

            CheckBox30.Checked = My.Settings.OldFolderFlg

            ' The use count is only read and shown here. Nothing in this file increases it.
            Label20.Text = "今まで" & My.Settings.UseCount & " 回利用しています"
            LogWrite(0, "今まで" & My.Settings.UseCount & " 回利用しています", False)
            Label1.Text = ""
            Label19.Text = ""
            Label15.Text = ""


            ' Called after CheckBox25 has its saved value, so RenameUse receives the restored
            ' state rather than the designer default.
            RenameUse(CheckBox25.Checked)


            CheckBox26.Checked = My.Settings.SaveFolderSetFlg
            ' Savefolderset is given the check box itself, again only after its saved value is
            ' applied.
            Savefolderset(CheckBox26)

            TextBox7.Text = My.Settings.SaveDefFolder

            ListBox1.BackColor = Col1
            TextBox17.BackColor = Col1

            lb_ver.Text = String.Format("Ver:{0}", My.Application.Info.Version.ToString)

            ' The selection is stored as a control name. The loop below checks the one RadioButton
            ' with that name and unchecks every other RadioButton directly on a tab page. If no
            ' name matches, for example an empty setting, all of them end up unchecked.
            Dim selRb As String = My.Settings.SelectRedioBoxName
            '設定からラジオボタンに反映
            For Each obj In TabControl1.Controls

                For Each obj2 In obj.Controls
                    If TypeName(obj2) = "RadioButton" Then
                        If obj2.name = selRb Then
                            obj2.checked = True
                        Else
                            obj2.checked = False
                        End If
                    End If
                Next

            Next obj


            TextBox4.Text = My.Settings.Delimiter1
            TextBox16.Text = My.Settings.Delimiter2
            TextBox18.Text = My.Settings.Delimiter3

            CheckBox11.Checked = My.Settings.KaiFormat
            CheckBox12.Checked = My.Settings.ZenkakuFlg

            ' KaiSet is assigned before KaiviewSet runs, so the view is built from the stored
            ' default.
            KaiSet = My.Settings.DefKaisuu

            TextBox1.ReadOnly = True
            KaiviewSet()

            If CheckBox2.Checked = True Then
                ' The two-digit year gives a six-character stamp, the four-digit year an
                ' eight-character one.
                TextBox3.Text = Format(DateTimePicker1.Value, "yyMMdd")
            Else
                TextBox3.Text = Format(DateTimePicker1.Value, "yyyyMMdd")

            End If

            TextBox21.ReadOnly = True
            TextBox21.Text = My.Settings.TargetFolder

            Button2.Enabled = False

            CheckBox2.Checked = My.Settings.NenKeta

            ToolStripStatusLabel1.Text = ""


            '最終位置復元
            If My.Settings.MainTop > 0 Then Me.Top = My.Settings.MainTop
            ' As with Top, a stored value of zero or less leaves the designed position. A window
            ' that was on a monitor at negative coordinates is therefore not moved back there.
            If My.Settings.MainLeft > 0 Then Me.Left = My.Settings.MainLeft

            ' The height is applied only above the form's minimum; otherwise the designed height stays.
            If My.Settings.MainHeight > Me.MinimumSize.Height Then Me.Height = My.Settings.MainHeight


            '履歴ロード

            RT = Rireki.ListBox1
            ' The ten history slots are added in order, and empty ones are skipped. Gaps close up:
            ' if Rireki3 is empty, Rireki4 becomes the third item in the list.
            If My.Settings.Rireki1 <> "" Then RT.Items.Add(My.Settings.Rireki1)
            If My.Settings.Rireki2 <> "" Then RT.Items.Add(My.Settings.Rireki2)
            If My.Settings.Rireki3 <> "" Then RT.Items.Add(My.Settings.Rireki3)
            If My.Settings.Rireki4 <> "" Then RT.Items.Add(My.Settings.Rireki4)
            If My.Settings.Rireki5 <> "" Then RT.Items.Add(My.Settings.Rireki5)
            If My.Settings.Rireki6 <> "" Then RT.Items.Add(My.Settings.Rireki6)
            If My.Settings.Rireki7 <> "" Then RT.Items.Add(My.Settings.Rireki7)
            If My.Settings.Rireki8 <> "" Then RT.Items.Add(My.Settings.Rireki8)
            If My.Settings.Rireki9 <> "" Then RT.Items.Add(My.Settings.Rireki9)
            If My.Settings.Rireki10 <> "" Then RT.Items.Add(My.Settings.Rireki10)


            '連番復元
            TextBox5.Text = My.Settings.CstrBefore
            TextBox8.Text = My.Settings.CstrAfter
            CheckBox29.Checked = My.Settings.CstrCountFlg

            If CheckBox29.Checked = True Then
                ' When counting is not kept, the counter starts over at 1. The integer is
                ' converted to the text "1" on assignment.
                TextBox6.Text = My.Settings.CstrCount
            Else
                TextBox6.Text = 1
            End If

            ' RadioButton5 stands for the stored True value and RadioButton6 for False. Exactly
            ' one of the two is checked here.
            If My.Settings.CstrCoutUp = True Then
                RadioButton5.Checked = True
            Else
                RadioButton6.Checked = True
            End If

            ' Runs only after the serial-number radio buttons are set, so the enable check sees
            ' their restored state.
            RbuttonEnablChk()

            LyoutChg(My.Settings.Lflg)


            'テキストにファイル名反映


            CreateFileName()
            ' These run last, after every control above has its saved value, with CreateFileName
            ' just before them.
            TextSet()
            ChkboxSet()

            ' The label joins prefix, counter and suffix with string +. For example, "A", "1" and
            ' "_" give "A1_".
            Label25.Text = TextBox5.Text + TextBox6.Text + TextBox8.Text

        End If


    End Sub


    ''' <summary>
    ''' Checked makes every TextBox directly on a tab page editable with a white background.
    ''' Unchecked returns them to read-only light gray, the same state Load gives them at startup.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

        Dim obj As Object
        Dim obj2 As Object

        If CheckBox1.Checked = True Then
            For Each obj In TabControl1.Controls

                For Each obj2 In obj.Controls
                    If TypeName(obj2) = "TextBox" Then
                        obj2.readonly = False
                        obj2.backcolor = Color.White

                    End If
                Next

            Next obj


        Else
            For Each obj In TabControl1.Controls

                For Each obj2 In obj.Controls
                    If TypeName(obj2) = "TextBox" Then
                        obj2.readonly = True
                        obj2.backcolor = Color.LightGray
                    End If
                Next

            Next obj

        End If

    End Sub

    ''' <summary>
    ''' One handler serves all thirty boxes. It runs when focus leaves a box, and because e.Cancel
    ''' is never set, focus always moves on.
    ''' </summary>
    Private Sub TextBox101_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) _
        Handles TextBox101.Validating, TextBox102.Validating, TextBox103.Validating, TextBox104.Validating, TextBox105.Validating, TextBox106.Validating, TextBox107.Validating, TextBox108.Validating, TextBox109.Validating, TextBox110.Validating,
                TextBox201.Validating, TextBox202.Validating, TextBox203.Validating, TextBox204.Validating, TextBox205.Validating, TextBox206.Validating, TextBox207.Validating, TextBox208.Validating, TextBox209.Validating, TextBox210.Validating,
                TextBox301.Validating, TextBox302.Validating, TextBox303.Validating, TextBox304.Validating, TextBox305.Validating, TextBox306.Validating, TextBox307.Validating, TextBox308.Validating, TextBox309.Validating, TextBox310.Validating
        Dim nm As Object

        ' sender is Object, so Name is read through late binding. The Select Case then compares it
        ' as a string against each box name.
        nm = sender.name

        Select Case nm
            Case "TextBox101"
                ' Each case assigns only the in-memory setting. Nothing in this handler calls
                ' Save.
                My.Settings.str1 = TextBox101.Text
            Case "TextBox102"
                My.Settings.str2 = TextBox102.Text
            Case "TextBox103"
                My.Settings.str3 = TextBox103.Text
            Case "TextBox104"
                My.Settings.str4 = TextBox104.Text
            Case "TextBox105"
                My.Settings.str5 = TextBox105.Text
            Case "TextBox106"
                My.Settings.str6 = TextBox106.Text
            Case "TextBox107"
                My.Settings.str7 = TextBox107.Text
            Case "TextBox108"
                My.Settings.str8 = TextBox108.Text
            Case "TextBox109"
                My.Settings.str9 = TextBox109.Text
            Case "TextBox110"
                My.Settings.str10 = TextBox110.Text

            Case "TextBox201"
                My.Settings.str11 = TextBox201.Text
            Case "TextBox202"
                My.Settings.str12 = TextBox202.Text
            Case "TextBox203"
                My.Settings.str13 = TextBox203.Text
            Case "TextBox204"
                My.Settings.str14 = TextBox204.Text
            Case "TextBox205"
                My.Settings.str15 = TextBox205.Text
            Case "TextBox206"
                My.Settings.str16 = TextBox206.Text
            Case "TextBox207"
                My.Settings.str17 = TextBox207.Text
            Case "TextBox208"
                My.Settings.str18 = TextBox208.Text
            Case "TextBox209"
                My.Settings.str19 = TextBox209.Text
            Case "TextBox210"
                My.Settings.str20 = TextBox210.Text

            Case "TextBox301"
                My.Settings.str21 = TextBox301.Text
            Case "TextBox302"
                My.Settings.str22 = TextBox302.Text
            Case "TextBox303"
                My.Settings.str23 = TextBox303.Text
            Case "TextBox304"
                My.Settings.str24 = TextBox304.Text
            Case "TextBox305"
                My.Settings.str25 = TextBox305.Text
            Case "TextBox306"
                My.Settings.str26 = TextBox306.Text
            Case "TextBox307"
                My.Settings.str27 = TextBox307.Text
            Case "TextBox308"
                My.Settings.str28 = TextBox308.Text
            Case "TextBox309"
                My.Settings.str29 = TextBox309.Text
            Case "TextBox310"
                My.Settings.str30 = TextBox310.Text
        End Select

        ' TextSet and RbuttonEnablChk run after every validation, whether or not the name matched
        ' a case, so the text and the radio button states follow the edit at once.
        TextSet()
        RbuttonEnablChk()


    End Sub

    Private Sub TextBox101_Validated(sender As Object, e As EventArgs) _
        Handles TextBox101.Validated, TextBox102.Validated, TextBox103.Validated, TextBox104.Validated, TextBox105.Validated, TextBox106.Validated, TextBox107.Validated, TextBox108.Validated, TextBox109.Validated, TextBox110.Validated,
                TextBox201.Validated, TextBox202.Validated, TextBox203.Validated, TextBox204.Validated, TextBox205.Validated, TextBox206.Validated, TextBox207.Validated, TextBox208.Validated, TextBox209.Validated, TextBox210.Validated,
                TextBox301.Validated, TextBox302.Validated, TextBox303.Validated, TextBox304.Validated, TextBox305.Validated, TextBox306.Validated, TextBox307.Validated, TextBox308.Validated, TextBox309.Validated, TextBox310.Validated
    End Sub

End Class
