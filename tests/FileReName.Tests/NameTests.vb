''' <summary>
''' Tests how Form1 composes the new file name in Label16 from the date, free texts, template text,
''' floor and counter, and how boxes, buttons and drops change each part. Each step sets a control
''' on the UI thread and checks Label16 at once, so the name must follow every change. Most Setup
''' lambdas choose template 1, whose text 見積書 appears in parentheses.
''' </summary>
Public Class NameTests

    <Fact>
    Public Sub New_name_joins_the_date_delimiters_free_texts_and_template_in_the_chosen_order_with_tokens()
        Dim Folder = NewFolder(10, "報告.pdf")
        WithForm(Sub(Main)
                     ' The picker's day gives the full eight-digit date in front, joined by an
                     ' underscore to free text 1, then the template in parentheses, then free text
                     ' 2.
                     Main.DateTimePicker1.Value = #3/5/2024#
                     Main.TextBox17.Text = "F1"
                     Main.TextBox19.Text = "F2"
                     Assert.Equal("20240305_F1(見積書)F2", Main.Label16.Text)
                     ' CheckBox2 with RadioButton2 moves the date to the end in six-digit yyMMdd
                     ' form, still after an underscore.
                     Main.CheckBox2.Checked = True
                     Main.RadioButton2.Checked = True
                     Assert.Equal("F1(見積書)F2_240305", Main.Label16.Text)
                     ' Clearing both boxes drops that underscore and the template text, but the
                     ' empty parentheses stay.
                     Main.CheckBox4.Checked = False
                     Main.CheckBox5.Checked = False
                     Assert.Equal("F1()F2240305", Main.Label16.Text)

                     ' <$D> expands to the short date and <$F> to the floor box, whose default is
                     ' 1F, so <$D>-<$F> reads 240305-1F.
                     Main.TextBox17.Text = "<$D>-<$F>"
                     Assert.Equal("240305-1F()F2240305", Main.Label16.Text)
                     ' Button3 then Button1 leave <$C> in free text 1, and the starting count 1
                     ' takes its place with an empty prefix and suffix.
                     Main.Button3.PerformClick()
                     Main.Button1.PerformClick()
                     Assert.Equal("<$C>", Main.TextBox17.Text)
                     Assert.Equal("1()F2240305", Main.Label16.Text)
                     ' The dropped file's name without extension, 報告, takes the counter's place.
                     Drop(Main.TextBox17, IO.Path.Combine(Folder, "報告.pdf"))
                     Assert.Equal("報告()F2240305", Main.Label16.Text)
                 End Sub, Sub(Saved) Saved.SelectRedioBoxName = "RadioButton101")
    End Sub

    <Fact>
    Public Sub Template_text_comes_after_free_text_1_with_定形文字が後_as_a_chosen_template_shows_it_and_before_it_with_定形文字が先()
        WithForm(Sub(Main)
                     Main.TextBox17.Text = "FREE"
                     Assert.True(Main.RadioButton4.Checked)
                     Assert.Contains("FREE(見積書)", Main.Label16.Text)
                     Main.RadioButton3.Checked = True
                     Assert.Contains("見積書(FREE)", Main.Label16.Text)
                 End Sub, Sub(Saved) Saved.SelectRedioBoxName = "RadioButton101")
    End Sub

    <Fact>
    Public Sub Floor_steps_down_to_B_Min_K_F_skipping_0_and_shows_階_and_full_width()
        WithForm(Sub(Main)
                     Assert.Equal("1F", Main.TextBox1.Text)
                     ' Each Button10 press steps one floor down and skips floor 0, so 1F becomes
                     ' B1F. From B2F the next press is refused with a message naming the lowest
                     ' floor allowed, and the box keeps B2F.
                     Main.Button10.PerformClick()
                     Assert.Equal("B1F", Main.TextBox1.Text)
                     Main.Button10.PerformClick()
                     Dim Shown = Answering(Sub() Main.Button10.PerformClick(), DialogResult.OK)
                     Assert.Contains("B2F 以上", Shown.Single())
                     Assert.Equal("B2F", Main.TextBox1.Text)
                     ' CheckBox11 replaces F with 階, and CheckBox12 then turns letters and digits
                     ' full-width, so B2F reads Ｂ２階.
                     Main.CheckBox11.Checked = True
                     Assert.Equal("B2階", Main.TextBox1.Text)
                     Main.CheckBox12.Checked = True
                     Assert.Equal("Ｂ２階", Main.TextBox1.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Counter_joins_prefix_count_and_suffix_steps_with_the_arrows_and_counts_up_after_a_rename()
        Dim Source = NewFolder(10, "a.txt", "b.txt")
        Dim Target = NewFolder(0)
        WithForm(Sub(Main)
                     ' The counter text is prefix TextBox5, then the count, then suffix TextBox8,
                     ' so <$C> with count 1 gives A1B.
                     Main.TextBox5.Text = "A"
                     Main.TextBox8.Text = "B"
                     Main.TextBox17.Text = "<$C>"
                     Assert.Contains("A1B", Main.Label16.Text)
                     Main.Button6.PerformClick()
                     Assert.Contains("A2B", Main.Label16.Text)
                     ' Button2 renames the listed file into Target under the A2B name; after that
                     ' the count advances and Label25 previews A3B.
                     Main.Button11.PerformClick()
                     Main.Button2.PerformClick()
                     Assert.True(IO.File.Exists(IO.Path.Combine(Target, Main.DefSaveFileName & ".txt")))
                     Assert.Contains("A2B", Main.DefSaveFileName)
                     Assert.Equal("A3B", Main.Label25.Text)
                     ' An emptied count box counts from 0, with the arrows and after a rename.
                     Main.TextBox6.Text = ""
                     ' From an empty box, Button6 gives 1 and Button17 gives -1, so the count can
                     ' go below zero.
                     Main.Button6.PerformClick()
                     Assert.Equal("1", Main.TextBox6.Text)
                     Main.TextBox6.Text = ""
                     Main.Button17.PerformClick()
                     Assert.Equal("-1", Main.TextBox6.Text)
                     Main.TextBox6.Text = ""
                     Main.Button11.PerformClick()
                     Main.Button2.PerformClick()
                     Assert.True(IO.File.Exists(IO.Path.Combine(Target, Main.DefSaveFileName & ".txt")))
                     Assert.Equal("A1B", Main.Label25.Text)

                     ' Raise calls OnKeyPress as a key press would; the handler marks the letter
                     ' handled, so it is dropped, and lets the digit through.
                     Dim Letter As New KeyPressEventArgs("x"c)
                     Dim Digit As New KeyPressEventArgs("7"c)
                     Raise(Main.TextBox6, "OnKeyPress", Letter)
                     Raise(Main.TextBox6, "OnKeyPress", Digit)
                     Assert.True(Letter.Handled)
                     Assert.False(Digit.Handled)
                 End Sub, FixedSaveFolder(Source, Target))
    End Sub

    <Fact>
    Public Sub Template_texts_are_editable_with_編集可_and_each_template_keeps_its_own_part_checkboxes()
        WithForm(Sub(Main)
                     ' Template boxes stay read-only until CheckBox1 is ticked, and RadioButton104
                     ' stays disabled until template 4 has text.
                     Assert.True(Main.TextBox104.ReadOnly)
                     Assert.False(Main.RadioButton104.Enabled)
                     Main.CheckBox1.Checked = True
                     Assert.False(Main.TextBox104.ReadOnly)
                     Main.TextBox104.Text = "納品書"
                     Leave(Main.TextBox104)
                     Assert.Equal("納品書", Settings.str4)
                     Assert.True(Main.RadioButton104.Enabled)

                     ' Choosing a template copies its text into TextBox15 and restores the part
                     ' checkboxes that template holds. So CheckBox9, cleared under template 4, is
                     ' ticked again under template 1 and cleared again on returning to 4.
                     Choose(Main.RadioButton104)
                     Assert.Equal("納品書", Main.TextBox15.Text)
                     Main.CheckBox9.Checked = False
                     Choose(Main.RadioButton101)
                     Assert.Equal("見積書", Main.TextBox15.Text)
                     Assert.True(Main.CheckBox9.Checked)
                     Choose(Main.RadioButton104)
                     Assert.False(Main.CheckBox9.Checked)
                 End Sub, Sub(Saved) Saved.SelectRedioBoxName = "RadioButton101")
    End Sub

    <Fact>
    Public Sub Choosing_template_27_shows_State27()
        WithForm(Sub(Main)
                     ' RadioButton307 chooses template 27, whose text comes from the str27 set in
                     ' Setup.
                     Choose(Main.RadioButton307)
                     Assert.Equal("定形27", Main.TextBox15.Text)
                     Assert.StartsWith("State27：", Main.Label15.Text)
                 End Sub, Sub(Saved)
                              Saved.str27 = "定形27"
                              Saved.SelectRedioBoxName = "RadioButton101"
                          End Sub)
    End Sub

End Class
