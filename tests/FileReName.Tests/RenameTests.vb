''' <summary>
''' Tests Button2's rename of the selected listed file into the save folder under the name in
''' Label16. This covers the subfolder it may create, the old folder for earlier same-named files
''' and the checks that stop a rename, and also how the save folder in Label5 is chosen. Answering
''' answers each dialog the rename opens and returns its text, so the tests check both what was
''' asked and what ended up on disk.
''' </summary>
Public Class RenameTests

    <Fact>
    Public Sub Rename_moves_the_file_into_a_dated_subfolder_made_after_asking_and_counts_the_use()
        Dim Source = NewFolder(10, "a.txt", "b.pdf")
        Dim Target = NewFolder(0)
        WithForm(Sub(Main)
                     Main.Button11.PerformClick()
                     SelectFile(Main, "a.txt")
                     ' TextBox2 with CheckBox24 and CheckBox13 sends the file into a subfolder
                     ' named TextBox3's text, an underscore and sub, which does not exist yet.
                     Main.TextBox2.Text = "sub"
                     Main.CheckBox24.Checked = True
                     Main.CheckBox13.Checked = True
                     Main.CheckBox27.Checked = False
                     ' The one message asks to create that folder; OK lets the rename create it
                     ' and move the file there.
                     Dim Shown = Answering(Sub() Main.Button2.PerformClick(), DialogResult.OK)
                     Assert.Contains("フォルダを作成します", Shown.Single())
                     Assert.True(IO.File.Exists(IO.Path.Combine(Target, Main.TextBox3.Text & "_sub", Main.Label16.Text & ".txt")))
                     ' The source file and its grid row are gone, so the rename moves the file
                     ' rather than copying it.
                     Assert.False(IO.File.Exists(IO.Path.Combine(Source, "a.txt")))
                     Assert.Equal({"b.pdf"}, Main.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(Row) CStr(Row.Cells("Name").Value)))
                     Assert.StartsWith("ファイル名を変更しました", Main.ToolStripStatusLabel1.Text)
                     Assert.EndsWith("ファイル名: " & Main.Label16.Text & ".txt", Main.ToolStripStatusLabel1.Text)
                     ' The use count in Label20 goes from 0 to 1 after this one rename.
                     Assert.Equal("今まで1 回利用しています", Main.Label20.Text)
                 End Sub, FixedSaveFolder(Source, Target))
    End Sub

    <Fact>
    Public Sub Rename_stops_on_a_missing_save_folder_and_asks_before_reusing_the_last_name()
        Dim Source = NewFolder(10, "a.txt", "b.txt")
        Dim Target = NewFolder(0)
        WithForm(Sub(Main)
                     Main.Button11.PerformClick()
                     ' With the save folder deleted after listing, Button2 shows one message and
                     ' renames nothing; once the folder is recreated, the same click renames with
                     ' no message.
                     IO.Directory.Delete(Target)
                     Dim Shown = Answering(Sub() Main.Button2.PerformClick(), DialogResult.OK)
                     Assert.Contains("このフォルダは存在しません", Shown.Single())
                     IO.Directory.CreateDirectory(Target)
                     Assert.Empty(Answering(Sub() Main.Button2.PerformClick(), DialogResult.OK))
                     Assert.Single(IO.Directory.GetFiles(Target))

                     SelectFile(Main, CStr(Main.DataGridView1.Rows(0).Cells("Name").Value))
                     ' Selecting the remaining file leaves the new name unchanged, so the rename
                     ' asks about reusing the previous name; Cancel stops it, leaving one file in
                     ' Target and one row in the grid.
                     Shown = Answering(Sub() Main.Button2.PerformClick(), DialogResult.Cancel)
                     Assert.Contains("前回と同じ", Shown.Single())
                     Assert.Single(IO.Directory.GetFiles(Target))
                     Assert.Equal(1, Main.DataGridView1.Rows.Count)
                 End Sub, FixedSaveFolder(Source, Target))
    End Sub

    <Fact>
    Public Sub Rename_with_the_old_folder_moves_earlier_dated_files_of_the_same_name_into_old_on_Yes()
        Dim Source = NewFolder(10, "a.pdf")
        Dim Target = NewFolder(0)
        WithForm(Sub(Main)
                     Main.Button11.PerformClick()
                     ' Substring(8) drops the new name's leading eight-digit date, so Earlier is
                     ' the same name with an earlier date, placed in Target before the rename.
                     Dim Earlier = "20231201" & Main.Label16.Text.Substring(8) & ".pdf"
                     IO.File.WriteAllBytes(IO.Path.Combine(Target, Earlier), {1})
                     Dim Listed As String() = Nothing
                     ' The dialog the rename opens is CompStrForm; the answer reads its list
                     ' before choosing Yes, and that list must hold only the earlier file.
                     Answering(Sub() Main.Button2.PerformClick(), Function(Dialog)
                                                                      Listed = Forms.CompStrForm.ListBox1.Items.Cast(Of String).ToArray()
                                                                      Return DialogResult.Yes
                                                                  End Function)
                     Assert.Equal({Earlier}, Listed)
                     ' Yes moves the earlier file into old, the default OldFolderName, and the
                     ' renamed file still lands in Target.
                     Assert.True(IO.File.Exists(IO.Path.Combine(Target, "old", Earlier)))
                     Assert.True(IO.File.Exists(IO.Path.Combine(Target, Main.Label16.Text & ".pdf")))
                 End Sub, FixedSaveFolder(Source, Target, OldFolder:=True))
    End Sub

    <Fact>
    Public Sub Keeping_the_name_shows_the_file_name_and_cuts_its_date_for_the_old_folder_comparison()
        Dim Source = NewFolder(10, "20240101見積.txt")
        WithForm(Sub(Main)
                     Main.Button11.PerformClick()
                     ' Clearing CheckBox25 keeps the file's own name. ComPareStr, the text
                     ' compared for the old folder, loses the leading eight digits, so 20240101見積
                     ' becomes 見積.
                     Main.CheckBox25.Checked = False
                     Assert.Equal("20240101見積", Main.Label16.Text)
                     Assert.Equal("見積", ComPareStr)
                 End Sub, Sub(Saved)
                              Saved.TargetFolder = Source
                              Saved.PdfVierFlg = False
                          End Sub)
    End Sub

    <Fact>
    Public Sub Save_folder_is_the_files_folder_the_fixed_folder_or_a_folder_dropped_on_保存先()
        Dim Source = NewFolder(10, "a.txt")
        Dim Fixed = NewFolder(0)
        Dim Dropped = NewFolder(10, "d.txt")
        WithForm(Sub(Main)
                     Main.Button11.PerformClick()
                     ' By default the save folder is the listed files' folder. CheckBox26 switches
                     ' it to SaveDefFolder, and a file dropped on Label5 makes that file's folder
                     ' the save folder and adds it to Rireki's list.
                     Assert.Equal(Source, Main.Label5.Text)
                     Main.CheckBox26.Checked = True
                     Assert.Equal(Fixed, Main.Label5.Text)
                     Drop(Main.Label5, IO.Path.Combine(Dropped, "d.txt"))
                     Assert.Equal(Dropped, Main.Label5.Text)
                     Assert.Contains(Dropped, Forms.Rireki.ListBox1.Items.Cast(Of String))
                 End Sub, Sub(Saved)
                              Saved.SelectRedioBoxName = "RadioButton101"
                              Saved.TargetFolder = Source
                              Saved.SaveDefFolder = Fixed
                              Saved.PdfVierFlg = False
                          End Sub)
    End Sub

    <Fact>
    Public Sub A_template_folder_set_in_設定_becomes_the_save_folder_when_its_checkbox_is_ticked()
        Dim Source = NewFolder(10, "a.txt")
        Dim Folder = NewFolder(0)
        WithForm(Sub(Main)
                     ' With PathStr1 unset, ticking CheckBox14 shows one message and the box
                     ' unticks itself.
                     Dim Shown = Answering(Sub() Main.CheckBox14.Checked = True, DialogResult.OK)
                     Assert.Contains("パスが設定されていません", Shown.Single())
                     Assert.False(Main.CheckBox14.Checked)

                     ' ToolStripMenuItem2 opens Settei modally. The answer fills TextBox101 and
                     ' clicks Button1, which saves and closes the dialog itself, so the answer
                     ' returns None.
                     Answering(Sub() Main.ToolStripMenuItem2.PerformClick(), Function(Dialog)
                                                                                 Forms.Settei.TextBox101.Text = Folder
                                                                                 Forms.Settei.Button1.PerformClick()
                                                                                 Return DialogResult.None
                                                                             End Function)
                     Assert.Equal(Folder, Settings.PathStr1)
                     ' Now the tick puts PathStr1 into Label5, and the rename moves the file
                     ' there.
                     Main.CheckBox14.Checked = True
                     Assert.Equal(Folder, Main.Label5.Text)
                     Main.Button11.PerformClick()
                     Main.CheckBox27.Checked = False
                     Main.Button2.PerformClick()
                     Assert.True(IO.File.Exists(IO.Path.Combine(Folder, Main.Label16.Text & ".txt")))
                     Assert.False(IO.File.Exists(IO.Path.Combine(Source, "a.txt")))
                 End Sub, Sub(Saved)
                              Saved.SelectRedioBoxName = "RadioButton101"
                              Saved.TargetFolder = Source
                              Saved.PdfVierFlg = False
                          End Sub)
    End Sub

End Class
