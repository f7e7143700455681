<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Both tests use the shared default settings and Form1's default instance, and the assembly
''' attribute above runs the tests one at a time.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_shows_the_file_grid_and_the_saved_template_texts_and_writes_the_start_lines_to_the_log()
        WithForm(Sub(Main)
                     Assert.True(Main.DataGridView1.Height > 0)
                     Assert.Equal({"見積書", "請求書", "注文書"}, {Main.TextBox101.Text, Main.TextBox102.Text, Main.TextBox103.Text})
                     Assert.Equal("今まで0 回利用しています", Main.Label20.Text)
                     ' The start line is read from the Log form's grid through that form's default
                     ' instance.
                     Dim Lines = Forms.Log.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(Row) CStr(Row.Cells("Contents").Value)).ToList()
                     Assert.Contains(Lines, Function(Line) Line.Contains("FileRenameToolを起動しました"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub Settings_keep_their_defaults_and_a_changed_setting_through_Save_and_the_next_start()
        ' With a template chosen, StateDefBak holds its RadioButton, which Save cannot write.
        WithForm(Sub(Main)
                     Main.CheckBox2.Checked = True
                     Main.CheckBox12.Checked = True
                 End Sub, Sub(Saved) Saved.SelectRedioBoxName = "RadioButton101")
        ' Reload rereads the saved values, so str1 and OldFolderName show that Save also wrote
        ' settings still at their defaults.
        Settings.Reload()
        Assert.Equal("見積書", Settings.str1)
        Assert.Equal("old", Settings.OldFolderName)
        WithForm(Sub(Main)
                     Assert.Equal("見積書", Main.TextBox101.Text)
                     Assert.True(Main.CheckBox2.Checked)
                     ' TextBox3 holds today in yyMMdd form, and the 1F floor shows full-width
                     ' because CheckBox12 was saved ticked.
                     Assert.Equal(Format(Date.Today, "yyMMdd"), Main.TextBox3.Text)
                     Assert.Equal("１Ｆ", Main.TextBox1.Text)
                 End Sub, Fresh:=False)
    End Sub

End Class
