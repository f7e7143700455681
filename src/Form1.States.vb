' Packs ten option flags (seven check boxes, the Lflg and DatePos settings, and CheckBox27) into
' one integer "read state", stores it in a settings slot chosen by TeikeiNo, and restores those
' options from such an integer. Encoding goes through a ten-character binary string, where digit 0
' is the most significant bit. The check box and radio button handlers enable the matching text
' boxes and then call TextSet, Savestate and CreateFileName, so each option change is saved and
' the file name rebuilt. Savestate writes nothing while KidouFlg is True, and Form1_Shown clears
' that flag. PdfVShow mirrors DefFullPath into the Pdfv window when CheckBox10 is ticked.
Imports System.Diagnostics
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Sub PdfVShow()
        ' The PdfSelectFlg setting picks the viewer control: True uses WebBrowser1, False uses
        ' AxAcroPDF1. The other control is hidden so only one shows the file.
        Dim UseWebBrowser As Boolean = My.Settings.PdfSelectFlg
        If CheckBox10.Checked Then

            ' Only a result of exactly ".pdf" from MyPathfromExt is loaded. Any other path blanks
            ' the selected viewer and the status label instead of leaving a stale document shown.
            If MyPathfromExt(DefFullPath) = ".pdf" Then
                If UseWebBrowser Then
                    Pdfv.AxAcroPDF1.Visible = False
                    Pdfv.WebBrowser1.Visible = True
                    Pdfv.WebBrowser1.Navigate(TmpFilePath(DefFullPath))
                    Pdfv.WebBrowser1.Focus()
                Else
                    Pdfv.WebBrowser1.Visible = False
                    Pdfv.AxAcroPDF1.Visible = True
                    Pdfv.AxAcroPDF1.LoadFile(TmpFilePath(DefFullPath))
                    Pdfv.AxAcroPDF1.Focus()
                End If
                ' A hidden viewer window is shown; one already visible is only brought to the
                ' front.
                If Not Pdfv.Visible Then
                    Pdfv.Show()
                Else
                    Pdfv.Activate()
                End If

                Pdfv.ToolStripStatusLabel1.Text = DefFullPath
            Else
                If UseWebBrowser Then
                    Pdfv.WebBrowser1.Navigate("")
                Else
                    Pdfv.AxAcroPDF1.LoadFile("")
                End If
                Pdfv.ToolStripStatusLabel1.Text = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each flag adds one digit, left to right, and the string is read as base 2. For example, only
    ''' CheckBox3 ticked and Lflg True gives "1000000100", which is 512 + 4 = 516.
    ''' </summary>
    Function GetReadState() As Integer
        Dim Bits As String
        Bits = ""

        If CheckBox3.Checked Then Bits = "1" Else Bits = "0"
        If CheckBox4.Checked Then Bits += "1" Else Bits += "0"
        If CheckBox5.Checked Then Bits += "1" Else Bits += "0"
        If CheckBox6.Checked Then Bits += "1" Else Bits += "0"
        If CheckBox7.Checked Then Bits += "1" Else Bits += "0"
        If CheckBox8.Checked Then Bits += "1" Else Bits += "0"
        If CheckBox9.Checked Then Bits += "1" Else Bits += "0"
        If My.Settings.Lflg Then Bits += "1" Else Bits += "0"
        If My.Settings.DatePos Then Bits += "1" Else Bits += "0"
        If CheckBox27.Checked Then Bits += "1" Else Bits += "0"
        Return Convert.ToInt32(Bits, 2)

    End Function
    ''' <summary>
    ''' TeikeiNo values 11 to 40 store into State1 to State30 (slot = TeikeiNo − 10), and 400 stores
    ''' into StateDef. Any other value stores nothing.
    ''' </summary>
    Sub Savestate()
        ' This skips saving during start-up, so restoring controls then cannot overwrite saved
        ' slots; Form1_Shown clears KidouFlg.
        If KidouFlg Then Exit Sub
        Debug.Print("Savestate      teikeino= " & TeikeiNo)
        Select Case TeikeiNo
            Case 11
                My.Settings.State1 = GetReadState()
            Case 12
                My.Settings.State2 = GetReadState()
            Case 13
                My.Settings.State3 = GetReadState()
            Case 14
                My.Settings.State4 = GetReadState()
            Case 15
                My.Settings.State5 = GetReadState()
            Case 16
                My.Settings.State6 = GetReadState()
            Case 17
                My.Settings.State7 = GetReadState()
            Case 18
                My.Settings.State8 = GetReadState()
            Case 19
                My.Settings.State9 = GetReadState()
            Case 20
                My.Settings.State10 = GetReadState()
            Case 21
                My.Settings.State11 = GetReadState()
            Case 22
                My.Settings.State12 = GetReadState()
            Case 23
                My.Settings.State13 = GetReadState()
            Case 24
                My.Settings.State14 = GetReadState()
            Case 25
                My.Settings.State15 = GetReadState()
            Case 26
                My.Settings.State16 = GetReadState()
            Case 27
                My.Settings.State17 = GetReadState()
            Case 28
                My.Settings.State18 = GetReadState()
            Case 29
                My.Settings.State19 = GetReadState()
            Case 30
                My.Settings.State20 = GetReadState()
            Case 31
                My.Settings.State21 = GetReadState()
            Case 32
                My.Settings.State22 = GetReadState()
            Case 33
                My.Settings.State23 = GetReadState()
            Case 34
                My.Settings.State24 = GetReadState()
            Case 35
                My.Settings.State25 = GetReadState()
            Case 36
                My.Settings.State26 = GetReadState()
            Case 37
                My.Settings.State27 = GetReadState()
            Case 38
                My.Settings.State28 = GetReadState()
            Case 39
                My.Settings.State29 = GetReadState()
            Case 40
                My.Settings.State30 = GetReadState()
            Case 400
                My.Settings.StateDef = GetReadState()
        End Select
        ' This recomputes the state only for the debug trace, shown as ten binary digits.
        Debug.Print("GetReadState= " & String.Format("{0:0000000000}", Convert.ToInt32(Convert.ToString(GetReadState(), 2))))
    End Sub
    ''' <summary>
    ''' Reverses GetReadState. N is written in binary, that digit string is reread as a decimal
    ''' number, and it is zero-padded to ten places. For example, 4 gives "100", then 100, then
    ''' "0000000100", which puts digit k on the same control GetReadState reads for digit k.
    ''' </summary>
    Sub PutWriteState(N As Integer)
        Dim Bits As String
        Bits = String.Format("{0:0000000000}", Convert.ToInt32(Convert.ToString(N, 2)))
        ' The restored digits are shown after StateLabel so the loaded state can be checked on
        ' screen.
        Label15.Text = StateLabel & "：" & Bits
        Label15.Refresh()

        ' Setting each Checked value raises the shared CheckedChanged handler below, which runs
        ' TextSet, Savestate and CreateFileName for each box whose value changes.
        If Bits.Substring(0, 1) = "1" Then CheckBox3.Checked = True Else CheckBox3.Checked = False
        If Bits.Substring(1, 1) = "1" Then CheckBox4.Checked = True Else CheckBox4.Checked = False
        If Bits.Substring(2, 1) = "1" Then CheckBox5.Checked = True Else CheckBox5.Checked = False
        If Bits.Substring(3, 1) = "1" Then CheckBox6.Checked = True Else CheckBox6.Checked = False
        If Bits.Substring(4, 1) = "1" Then CheckBox7.Checked = True Else CheckBox7.Checked = False
        If Bits.Substring(5, 1) = "1" Then CheckBox8.Checked = True Else CheckBox8.Checked = False
        If Bits.Substring(6, 1) = "1" Then CheckBox9.Checked = True Else CheckBox9.Checked = False
        ' Digit 7 restores the layout through LyoutChg, writes Lflg back into the settings and picks
        ' RadioButton3 or RadioButton4 to match.
        If Bits.Substring(7, 1) = "1" Then
            My.Settings.Lflg = True
            LyoutChg(True)
            RadioButton3.Checked = True
        Else
            My.Settings.Lflg = False
            LyoutChg(False)
            RadioButton4.Checked = True
        End If
        ' Digit 8 writes DatePos back into the settings as well as selecting the radio button, so
        ' the next GetReadState reads the same value.
        If Bits.Substring(8, 1) = "1" Then
            My.Settings.DatePos = True
            RadioButton1.Checked = True
            L_Set(True)
        Else
            My.Settings.DatePos = False
            RadioButton2.Checked = True
            L_Set(False)
        End If

        If Bits.Substring(9, 1) = "1" Then CheckBox27.Checked = True Else CheckBox27.Checked = False
        ' CreateFileName runs once more after all ten digits are applied, so the name reflects the
        ' complete restored state.
        CreateFileName()
    End Sub
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim Nn As Integer, Bits As String
        ' Label22.Text is converted implicitly to an Integer, and its ten-digit binary form is
        ' shown with the same encoding PutWriteState uses.
        Nn = Label22.Text
        Bits = String.Format("{0:0000000000}", Convert.ToInt32(Convert.ToString(Nn, 2)))
        MsgBox(Bits)
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs)
        Label22.Text = My.Settings.StateDef
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        ' Lflg mirrors this button's checked state and the layout follows it. Savestate then
        ' stores the new bit before CreateFileName rebuilds the name.
        If sender.checked Then
            My.Settings.Lflg = True
            LyoutChg(True)
        Else
            My.Settings.Lflg = False
            LyoutChg(False)
        End If
        Savestate()
        CreateFileName()

    End Sub


    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox2_Validated(sender As Object, e As EventArgs) Handles TextBox2.Validated
        'チェックボックスのチェックをはずす
        If sender.text = "" Then
            CheckBox24.Checked = False
        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        ' This flag is saved at once with My.Settings.Save(), not only held in memory.
        My.Settings.SubfolderDateFlg = sender.checked
        My.Settings.Save()

    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        TextBox17.Focus()
        ' From this point Savestate begins writing the settings slots.
        KidouFlg = False
    End Sub

    Private Sub TextBox6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox6.KeyPress
        ' Only typed characters reach KeyPress, so the buttons below still parse the text with
        ' Val.
        If (e.KeyChar < "0"c OrElse "9"c < e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then
            '0～9と、バックスペースキー以外の時は、イベントをキャンセルする
            e.Handled = True
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Val reads the leading number and gives 0 for empty text, so "" becomes "1" and "7"
        ' becomes "8".
        TextBox6.Text = Val(TextBox6.Text) + 1

    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' There is no lower bound, so "0" becomes "-1".
        TextBox6.Text = Val(TextBox6.Text) - 1
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' The three boxes are joined in order, for example "A", "12" and "B" give "A12B". Setting
    ''' Label25 raises its TextChanged, which calls CreateFileName.
    ''' </summary>
    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged, TextBox6.TextChanged, TextBox8.TextChanged
        Label25.Text = TextBox5.Text + TextBox6.Text + TextBox8.Text
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' This places a literal "<$C>" marker on the clipboard for pasting into a text field.
        Clipboard.SetText("<$C>")
    End Sub

    Private Sub Label25_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub Label25_TextChanged(sender As Object, e As EventArgs) Handles Label25.TextChanged
        CreateFileName()
    End Sub

    ''' <summary>
    ''' This is shared by CheckBox3 to CheckBox9 and branches on the sender's Name, so renaming a
    ''' control silently drops its branch.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox9.CheckedChanged, CheckBox8.CheckedChanged, CheckBox7.CheckedChanged, CheckBox6.CheckedChanged, CheckBox5.CheckedChanged
        Dim R As RadioButton
        ChkBoxFlg = True
        Debug.Print("*****************************************************************************")
        Debug.Print("CheckedChanged   " & sender.name)
        Select Case sender.name
            Case "CheckBox3"
                TextBox3.Enabled = sender.checked

            Case "CheckBox4"
                TextBox4.Enabled = sender.checked
            Case "CheckBox5"
                If CheckBox5.Checked Then
                    '前回の基本角度をロード
                    R = My.Settings.StateDefBak
                    Debug.Print("My.Settings.StateDefBakを読み込みました" & R.Name)
                    R.Checked = True
                    RadioButton400.Checked = False
                    '他をオフ
                    For Each ctrlOut As Object In Me.TabControl1.Controls
                        For Each ctrlIn As Object In ctrlOut.Controls
                            If TypeName(ctrlIn) = "RadioButton" Then
                                If ctrlIn.name <> R.Name Then ctrlIn.checked = False
                            End If

                        Next ctrlIn
                    Next ctrlOut
                Else
                    ' Unticking CheckBox5 falls back to RadioButton400 and clears every other
                    ' radio button found on the tab pages.
                    RadioButton400.Checked = True
                    ''ラジオを全てオフ
                    For Each ctrlOut As Object In Me.TabControl1.Controls
                        For Each ctrlIn As Object In ctrlOut.Controls
                            If TypeName(ctrlIn) = "RadioButton" Then
                                If ctrlIn.name <> "RadioButton400" Then ctrlIn.checked = False
                            End If
                        Next ctrlIn
                    Next ctrlOut
                End If

                TextBox15.Enabled = sender.checked
            Case "CheckBox6"
                TextBox16.Enabled = sender.checked
            Case "CheckBox7"
                TextBox17.Enabled = sender.checked
                Button1.Enabled = sender.checked

            Case "CheckBox8"
                TextBox18.Enabled = sender.checked

            Case "CheckBox9"
                TextBox19.Enabled = sender.checked
        End Select
        ' Savestate runs after the enable state is set and before CreateFileName, so the stored
        ' bits and the built name both use the new check state.
        TextSet()
        Savestate()
        CreateFileName()
    End Sub

    Private Sub CheckBox3_Click(sender As Object, e As EventArgs) Handles CheckBox3.Click, CheckBox9.Click, CheckBox8.Click, CheckBox7.Click, CheckBox6.Click, CheckBox5.Click, CheckBox4.Click
    End Sub

    Private Sub Panel8_Paint(sender As Object, e As PaintEventArgs) Handles Panel8.Paint

    End Sub

    Private Sub lb_ver_Click(sender As Object, e As EventArgs) Handles lb_ver.Click

    End Sub

    Private Sub Label20_Click(sender As Object, e As EventArgs) Handles Label20.Click

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
