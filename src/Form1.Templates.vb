' Manages a set of template radio buttons spread over the pages of TabControl1, and saves the
' form's state to My.Settings when it closes. A mouse click on one button unchecks every other
' radio button on the tab pages. TextSet then finds the checked button and hands it to CboxSelect.
' CboxSelect fills the shared fields TeikeiName, TeikeiSavePath, TeikeiCbox, TeikeiNo and
' StateLabel, and shows the resulting save folder in Label5. ChkboxSet must run after that,
' because it reads TeikeiNo to choose which stored State setting goes to PutWriteState.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Only radio buttons placed directly on a tab page are examined. If more than one is checked,
    ''' the last one found in page order is the name that is kept.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        '最後に使用した定形文字タイプを保存する
        For Each ctrlOut In TabControl1.Controls
            For Each ctrlIn In ctrlOut.Controls
                ' TypeName compares the run-time class name as text, so only controls whose class
                ' is exactly RadioButton match. The checked and name members are resolved at run
                ' time on these Object-typed loop variables.
                If TypeName(ctrlIn) = "RadioButton" Then
                    If ctrlIn.checked = True Then
                        My.Settings.SelectRedioBoxName = ctrlIn.name
                    End If
                End If
            Next
        Next
        My.Settings.MainTop = Me.Top
        My.Settings.MainLeft = Me.Left
        My.Settings.MainHeight = Me.Height
        ' KaiSet is stored so that it can serve as the default the next time the form is used.
        My.Settings.DefKaisuu = KaiSet


        '最大１０件のリストを保存
        Dim lb1 As ListBox = Rireki.ListBox1
        ' Each of the ten history slots takes the list item at the same position, or an empty
        ' string when the list is shorter, so stale entries from an earlier session are cleared.
        ' For example, with three items, Rireki1 to Rireki3 are filled and Rireki4 to Rireki10
        ' become empty. Items past the tenth are not saved.
        Dim Count1 As Integer = lb1.Items.Count
        If Count1 >= 1 Then
            My.Settings.Rireki1 = lb1.Items(0).ToString
        Else
            My.Settings.Rireki1 = ""
        End If
        If Count1 >= 2 Then
            My.Settings.Rireki2 = lb1.Items(1).ToString
        Else
            My.Settings.Rireki2 = ""
        End If
        If Count1 >= 3 Then
            My.Settings.Rireki3 = lb1.Items(2).ToString
        Else
            My.Settings.Rireki3 = ""
        End If
        If Count1 >= 4 Then
            My.Settings.Rireki4 = lb1.Items(3).ToString
        Else
            My.Settings.Rireki4 = ""
        End If
        If Count1 >= 5 Then
            My.Settings.Rireki5 = lb1.Items(4).ToString
        Else
            My.Settings.Rireki5 = ""
        End If
        If Count1 >= 6 Then
            My.Settings.Rireki6 = lb1.Items(5).ToString
        Else
            My.Settings.Rireki6 = ""
        End If
        If Count1 >= 7 Then
            My.Settings.Rireki7 = lb1.Items(6).ToString
        Else
            My.Settings.Rireki7 = ""
        End If
        If Count1 >= 8 Then
            My.Settings.Rireki8 = lb1.Items(7).ToString
        Else
            My.Settings.Rireki8 = ""
        End If
        If Count1 >= 9 Then
            My.Settings.Rireki9 = lb1.Items(8).ToString
        Else
            My.Settings.Rireki9 = ""
        End If
        If Count1 >= 10 Then
            My.Settings.Rireki10 = lb1.Items(9).ToString
        Else
            My.Settings.Rireki10 = ""
        End If

        'テキストボックスをコンストのバックアップ
        My.Settings.CstrBefore = TextBox5.Text
        My.Settings.CstrAfter = TextBox8.Text
        My.Settings.CstrCoutUp = RadioButton5.Checked

        ' The flag is always saved, but the count is written only when the box is checked. When it
        ' is unchecked, the count saved earlier is left as it was.
        My.Settings.CstrCountFlg = CheckBox29.Checked
        If CheckBox29.Checked = True Then
            ' CLng rounds decimal text to a whole number, for example "7.6" becomes 8. Val reads an
            ' empty box, or text that is not numeric, as 0.
            My.Settings.CstrCount = CLng(Val(TextBox6.Text))
        End If

    End Sub

    ''' <summary>
    ''' With CheckBox2 checked, TextBox3 gets six digits with a two-digit year. Otherwise it gets
    ''' eight digits, because the year includes the century.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        If CheckBox2.Checked = True Then
            TextBox3.Text = Format(DateTimePicker1.Value, "yyMMdd")
        Else
            TextBox3.Text = Format(DateTimePicker1.Value, "yyyyMMdd")
        End If

    End Sub

    Private Sub DateTimePicker1_Validated(sender As Object, e As EventArgs) Handles DateTimePicker1.Validated

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' These thirty buttons share one handler. Label26 is shown only while RadioButton400 is
    ''' checked. Because RadioButton400 is not in the Handles list, the label is refreshed only when
    ''' one of these thirty buttons changes state.
    ''' </summary>
    Private Sub RadioButton101_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton101.CheckedChanged, RadioButton102.CheckedChanged, RadioButton103.CheckedChanged, RadioButton104.CheckedChanged, RadioButton110.CheckedChanged, RadioButton105.CheckedChanged, RadioButton106.CheckedChanged, RadioButton109.CheckedChanged, RadioButton107.CheckedChanged, RadioButton108.CheckedChanged, RadioButton201.CheckedChanged, RadioButton202.CheckedChanged, RadioButton203.CheckedChanged, RadioButton204.CheckedChanged, RadioButton210.CheckedChanged, RadioButton205.CheckedChanged, RadioButton206.CheckedChanged, RadioButton209.CheckedChanged, RadioButton207.CheckedChanged, RadioButton208.CheckedChanged, RadioButton301.CheckedChanged, RadioButton302.CheckedChanged, RadioButton303.CheckedChanged, RadioButton304.CheckedChanged, RadioButton310.CheckedChanged, RadioButton305.CheckedChanged, RadioButton306.CheckedChanged, RadioButton309.CheckedChanged, RadioButton307.CheckedChanged, RadioButton308.CheckedChanged

        Label26.Visible = RadioButton400.Checked

    End Sub

    Private Sub RadioButton101_Click(sender As Object, e As EventArgs) Handles RadioButton101.Click, RadioButton102.Click, RadioButton103.Click, RadioButton104.Click, RadioButton110.Click, RadioButton105.Click, RadioButton106.Click, RadioButton109.Click, RadioButton107.Click, RadioButton108.Click, RadioButton201.Click, RadioButton202.Click, RadioButton203.Click, RadioButton204.Click, RadioButton210.Click, RadioButton205.Click, RadioButton206.Click, RadioButton209.Click, RadioButton207.Click, RadioButton208.Click, RadioButton301.Click, RadioButton302.Click, RadioButton303.Click, RadioButton304.Click, RadioButton310.Click, RadioButton305.Click, RadioButton306.Click, RadioButton309.Click, RadioButton307.Click, RadioButton308.Click

    End Sub

    ''' <summary>
    ''' Radio buttons on different tab pages sit in different containers, so Windows Forms does not
    ''' uncheck them against each other. This handler keeps only one checked across all pages, then
    ''' loads the data for the chosen template.
    ''' </summary>
    Private Sub RadioButton101_MouseClick(sender As Object, e As MouseEventArgs) Handles RadioButton101.MouseClick, RadioButton102.MouseClick, RadioButton103.MouseClick, RadioButton104.MouseClick, RadioButton110.MouseClick, RadioButton105.MouseClick, RadioButton106.MouseClick, RadioButton109.MouseClick, RadioButton107.MouseClick, RadioButton108.MouseClick, RadioButton201.MouseClick, RadioButton202.MouseClick, RadioButton203.MouseClick, RadioButton204.MouseClick, RadioButton210.MouseClick, RadioButton205.MouseClick, RadioButton206.MouseClick, RadioButton209.MouseClick, RadioButton207.MouseClick, RadioButton208.MouseClick, RadioButton301.MouseClick, RadioButton302.MouseClick, RadioButton303.MouseClick, RadioButton304.MouseClick, RadioButton310.MouseClick, RadioButton305.MouseClick, RadioButton306.MouseClick, RadioButton309.MouseClick, RadioButton307.MouseClick, RadioButton308.MouseClick

        ' DragFlg is cleared before the early exit, so any click on these buttons resets it. As a
        ' result, CboxSelect always passes False to SaveFolderType after a click.
        DragFlg = False
        Dim cont As Control
        ' Nothing more is done unless the clicked button ended up checked.
        If sender.checked = False Then Exit Sub


        '一度すべてのチェックボックを外す

        For Each ctrlOut In TabControl1.Controls
            ' Each radio button on the tab pages except the sender is unchecked, including
            ' RadioButton400 when it sits on a page. Each uncheck raises CheckedChanged, which can
            ' refresh Label26.
            For Each ctrlIn In ctrlOut.Controls
                If TypeName(ctrlIn) = "RadioButton" Then
                    If ctrlIn.name <> sender.name Then
                        ctrlIn.checked = False
                    End If
                End If
            Next
        Next


        ' TextSet must run first, because CboxSelect sets TeikeiNo, and ChkboxSet relies on it. If
        ' no button is checked, TeikeiNo keeps its previous value and ChkboxSet applies that
        ' template's state again.
        TextSet()    'チェックされた定型文字があればそのデータをセット
        ChkboxSet()


    End Sub

    ''' <summary>
    ''' The search follows tab page order and stops at the first checked radio button, so at most
    ''' one template is loaded per call.
    ''' </summary>
    Private Sub TextSet()
        '定形文字のテキストをセット
        'チェックされたRadioButtonタグを設定


        For Each ctrlOut In TabControl1.Controls
            For Each ctrlIn In ctrlOut.Controls
                If TypeName(ctrlIn) = "RadioButton" Then

                    If ctrlIn.checked Then
                        If ctrlIn.name <> "RadioButton400" Then
                            ' The checked control itself is stored as the backup template, except
                            ' when it is RadioButton400, which leaves the previous backup in
                            ' place.
                            My.Settings.StateDefBak = ctrlIn
                        End If
                        CboxSelect(ctrlIn)
                        Exit Sub

                    End If
                End If
            Next
        Next


    End Sub
    ''' <summary>
    ''' The radio button's name is mapped to its template text box, save path, checkbox, number and
    ''' state key. Label5 is then coloured and filled according to the save folder type.
    ''' </summary>
    Private Sub CboxSelect(Ctrl As RadioButton)     'チェックボックス　と定型文字をセット

        If Ctrl.Name = "" Then Exit Sub
        Debug.Print("CboxSelect")
        ' The path and checkbox are cleared first, because only the first ten buttons set them.
        ' Any other button leaves TeikeiSavePath empty and TeikeiCbox as Nothing. TeikeiName is
        ' not cleared, so a name that matches no case keeps the previous text box.
        TeikeiSavePath = ""
        TeikeiCbox = Nothing
        Select Case Ctrl.Name
            ' The numbering runs in three blocks. RadioButton101 to 110 map to TeikeiNo 11 to 20.
            ' StateLabel is always "State" followed by TeikeiNo minus 10, so RadioButton103 gives
            ' TeikeiNo 13 and "State3".
            Case "RadioButton101"
                TeikeiName = TextBox101
                TeikeiSavePath = My.Settings.PathStr1
                TeikeiCbox = CheckBox14
                TeikeiNo = 11
                StateLabel = "State1"
            Case "RadioButton102"
                TeikeiName = TextBox102
                TeikeiSavePath = My.Settings.PathStr2
                TeikeiCbox = CheckBox15
                TeikeiNo = 12
                StateLabel = "State2"
            Case "RadioButton103"
                TeikeiName = TextBox103
                TeikeiSavePath = My.Settings.PathStr3
                TeikeiCbox = CheckBox16
                TeikeiNo = 13
                StateLabel = "State3"
            Case "RadioButton104"
                TeikeiName = TextBox104
                TeikeiSavePath = My.Settings.PathStr4
                TeikeiCbox = CheckBox17
                TeikeiNo = 14
                StateLabel = "State4"
            Case "RadioButton105"
                TeikeiName = TextBox105
                TeikeiSavePath = My.Settings.PathStr5
                TeikeiCbox = CheckBox18
                TeikeiNo = 15
                StateLabel = "State5"

            Case "RadioButton106"
                TeikeiName = TextBox106
                TeikeiSavePath = My.Settings.PathStr6
                TeikeiCbox = CheckBox19
                TeikeiNo = 16
                StateLabel = "State6"
            Case "RadioButton107"
                TeikeiName = TextBox107
                TeikeiSavePath = My.Settings.PathStr7
                TeikeiCbox = CheckBox20
                TeikeiNo = 17
                StateLabel = "State7"
            Case "RadioButton108"
                TeikeiName = TextBox108
                TeikeiSavePath = My.Settings.PathStr8
                TeikeiCbox = CheckBox21
                TeikeiNo = 18
                StateLabel = "State8"
            Case "RadioButton109"
                TeikeiName = TextBox109
                TeikeiSavePath = My.Settings.PathStr9
                TeikeiCbox = CheckBox22
                TeikeiNo = 19
                StateLabel = "State9"
            Case "RadioButton110"
                TeikeiName = TextBox110
                TeikeiSavePath = My.Settings.PathStr10
                TeikeiCbox = CheckBox23
                TeikeiNo = 20
                StateLabel = "State10"

            ' Buttons 201 to 210 map to TeikeiNo 21 to 30 and buttons 301 to 310 map to 31 to 40.
            ' For example, RadioButton305 gives TeikeiNo 35 and "State25". None of these set a
            ' save path or checkbox.
            Case "RadioButton201"
                TeikeiName = TextBox201
                TeikeiNo = 21
                StateLabel = "State11"
            Case "RadioButton202"
                TeikeiName = TextBox202
                TeikeiNo = 22
                StateLabel = "State12"
            Case "RadioButton203"
                TeikeiName = TextBox203
                TeikeiNo = 23
                StateLabel = "State13"
            Case "RadioButton204"
                TeikeiName = TextBox204
                TeikeiNo = 24
                StateLabel = "State14"
            Case "RadioButton205"
                TeikeiName = TextBox205
                TeikeiNo = 25
                StateLabel = "State15"

            Case "RadioButton206"
                TeikeiName = TextBox206
                TeikeiNo = 26
                StateLabel = "State16"
            Case "RadioButton207"
                TeikeiName = TextBox207
                TeikeiNo = 27
                StateLabel = "State17"
            Case "RadioButton208"
                TeikeiName = TextBox208
                TeikeiNo = 28
                StateLabel = "State18"
            Case "RadioButton209"
                TeikeiName = TextBox209
                TeikeiNo = 29
                StateLabel = "State19"
            Case "RadioButton210"
                TeikeiName = TextBox210
                TeikeiNo = 30
                StateLabel = "State20"

            Case "RadioButton301"
                TeikeiName = TextBox301
                TeikeiNo = 31
                StateLabel = "State21"
            Case "RadioButton302"
                TeikeiName = TextBox302
                TeikeiNo = 32
                StateLabel = "State22"
            Case "RadioButton303"
                TeikeiName = TextBox303
                TeikeiNo = 33
                StateLabel = "State23"
            Case "RadioButton304"
                TeikeiName = TextBox304
                TeikeiNo = 34
                StateLabel = "State24"
            Case "RadioButton305"
                TeikeiName = TextBox305
                TeikeiNo = 35
                StateLabel = "State25"

            Case "RadioButton306"
                TeikeiName = TextBox306
                TeikeiNo = 36
                StateLabel = "State26"
            Case "RadioButton307"
                TeikeiName = TextBox307
                TeikeiNo = 37
                StateLabel = "State27"
            Case "RadioButton308"
                TeikeiName = TextBox308
                TeikeiNo = 38
                StateLabel = "State28"
            Case "RadioButton309"
                TeikeiName = TextBox309
                TeikeiNo = 39
                StateLabel = "State29"
            Case "RadioButton310"
                TeikeiName = TextBox310
                TeikeiNo = 40
                StateLabel = "State30"

            ' RadioButton400 stands apart, with TeikeiNo 400 and the StateDef key instead of a
            ' numbered State setting.
            Case "RadioButton400"
                TeikeiName = TextBox400
                TeikeiNo = 400
                StateLabel = "StateDef"

        End Select

        ' TextBox15 shows the selected template's text.
        TextBox15.Text = TeikeiName.Text

        ' The code returned by SaveFolderType picks what Label5 shows. Code 0 shows DragSavePath,
        ' 1 shows the template's checked path, 2 shows the text in TextBox7, and any other code
        ' shows DefPath. Each case has its own colours.
        Select Case SaveFolderType(TeikeiName, TeikeiCbox, DragFlg)
            Case 0  'ドラッグ
                Label5.BackColor = Color.Aquamarine
                Label5.ForeColor = Color.DarkBlue
                Label5.Text = DragSavePath

            Case 1  '定型
                Label5.BackColor = Col1
                Label5.ForeColor = Color.Red
                ' When GetTeikeiPath rejects the path, it returns an empty string, so Label5 is
                ' left blank in red.
                Label5.Text = GetTeikeiPath(TeikeiName.Text, TeikeiSavePath)

            Case 2  '直接入力
                Label5.BackColor = Col1
                Label5.ForeColor = Color.Blue
                Label5.Text = TextBox7.Text

            Case Else   'エラー
                Label5.BackColor = Col1
                Label5.ForeColor = Color.Black
                Label5.Text = DefPath
        End Select

    End Sub

    ''' <summary>
    ''' The same numbering used in CboxSelect is applied here: TeikeiNo n selects My.Settings State
    ''' n minus 10, and 400 selects StateDef. For example, TeikeiNo 33 passes State23 to
    ''' PutWriteState. A TeikeiNo outside these cases, such as one never set, calls nothing.
    ''' </summary>
    Sub ChkboxSet()
        '初期設定でのチェックボックスの設定

        Select Case TeikeiNo
            Case 11
                PutWriteState(My.Settings.State1)
            Case 12
                PutWriteState(My.Settings.State2)
            Case 13
                PutWriteState(My.Settings.State3)
            Case 14
                PutWriteState(My.Settings.State4)
            Case 15
                PutWriteState(My.Settings.State5)
            Case 16
                PutWriteState(My.Settings.State6)
            Case 17
                PutWriteState(My.Settings.State7)
            Case 18
                PutWriteState(My.Settings.State8)
            Case 19
                PutWriteState(My.Settings.State9)
            Case 20
                PutWriteState(My.Settings.State10)

            Case 21
                PutWriteState(My.Settings.State11)
            Case 22
                PutWriteState(My.Settings.State12)
            Case 23
                PutWriteState(My.Settings.State13)
            Case 24
                PutWriteState(My.Settings.State14)
            Case 25
                PutWriteState(My.Settings.State15)

            Case 26
                PutWriteState(My.Settings.State16)
            Case 27
                PutWriteState(My.Settings.State17)
            Case 28
                PutWriteState(My.Settings.State18)
            Case 29
                PutWriteState(My.Settings.State19)
            Case 30
                PutWriteState(My.Settings.State20)

            Case 31
                PutWriteState(My.Settings.State21)
            Case 32
                PutWriteState(My.Settings.State22)
            Case 33
                PutWriteState(My.Settings.State23)
            Case 34
                PutWriteState(My.Settings.State24)
            Case 35
                PutWriteState(My.Settings.State25)

            Case 36
                PutWriteState(My.Settings.State26)
            Case 37
                PutWriteState(My.Settings.State27)
            Case 38
                PutWriteState(My.Settings.State28)
            Case 39
                PutWriteState(My.Settings.State29)
            Case 40
                PutWriteState(My.Settings.State30)

            Case 400
                PutWriteState(My.Settings.StateDef)

        End Select
    End Sub

    ''' <summary>
    ''' Returns the path unchanged if it exists, or an empty string if it does not. The template
    ''' text is used only in the warning message.
    ''' </summary>
    Public Function GetTeikeiPath(Tmoji As String, Path As String) As String

        ' While KidouFlg is True, the result is an empty string with no existence check and no
        ' message box.
        If KidouFlg = True Then Return ""

        '存在チェック
        If PathExist(Path) = False Then
            ' The warning names both the template text and the path. Because it appears on each
            ' failed call, selecting a template whose path is missing shows it every time.
            MsgBox("定形文字： " + Tmoji + vbCrLf + "Path: " + Path + vbCrLf + "定形文字に関連付けしたPATHが見つかりません")
            Return ""
        End If
        Return Path
    End Function


End Class
