''' <summary>
''' Tests the path helpers, the temporary copy helper and how Form1 fills its file grid, either by
''' listing the target folder with Button11 or from files dropped on the grid. WithForm saves
''' whatever the Setup lambda sets before Form1 starts. Answering closes the message boxes a step
''' opens and returns their texts, so each refusal is checked both by its message and by the grid it
''' leaves.
''' </summary>
Public Class FileTests

    <Fact>
    Public Sub Path_helpers_split_a_joined_path_into_folder_name_and_extension()
        ' The folder holds forward slashes and a dot, and the name has two dots, so the helpers
        ' must split the folder off at the backslash and take the extension from the last dot,
        ' keeping its case.
        Dim Path = "/tmp/some.dir\report.v2.PDF"
        Assert.Equal("/tmp/some.dir", MyPathfromPath(Path))
        Assert.Equal("report.v2.PDF", MyPathfromFile(Path))
        Assert.Equal("report.v2", MyPathfromFileExt(Path))
        Assert.Equal(".PDF", MyPathfromExt(Path))
        Assert.True(PathExist(IO.Path.GetTempPath()))
        Assert.False(PathExist(""))
    End Sub

    <Fact>
    Public Sub TmpFilePath_returns_another_path_holding_the_same_bytes()
        Dim Folder = NewFolder(0)
        IO.File.WriteAllBytes(IO.Path.Combine(Folder, "a.pdf"), {1, 2, 3})
        Dim Copy = TmpFilePath(Folder & "\a.pdf")
        Assert.NotEqual(IO.Path.Combine(Folder, "a.pdf"), Copy)
        Assert.Equal(New Byte() {1, 2, 3}, IO.File.ReadAllBytes(Copy))
    End Sub

    <Fact>
    Public Sub Get_files_lists_the_target_folder_but_exe_files_with_their_sizes_and_builds_the_new_name()
        Dim Folder = NewFolder(3000, "a.pdf")
        ' Sizes show as whole kilobytes: 3000 bytes as 3KB and 1200 bytes as 1KB, while c.exe is
        ' expected to stay off the list.
        IO.File.WriteAllBytes(IO.Path.Combine(Folder, "b.txt"), New Byte(1199) {})
        IO.File.WriteAllBytes(IO.Path.Combine(Folder, "c.exe"), New Byte(9) {})
        WithForm(Sub(Main)
                     Main.Button11.PerformClick()
                     Dim Sizes = Main.DataGridView1.Rows.Cast(Of DataGridViewRow).ToDictionary(Function(Row) CStr(Row.Cells("Name").Value), Function(Row) CStr(Row.Cells("FileSize").Value))
                     Assert.Equal(New Dictionary(Of String, String) From {{"a.pdf", "3KB"}, {"b.txt", "1KB"}}, Sizes)
                     ' With fresh settings, the new name is TextBox3's text plus _() with nothing
                     ' inside the parentheses.
                     Assert.Equal(IO.Path.GetFileNameWithoutExtension(CStr(Main.DataGridView1.CurrentRow.Cells("Name").Value)), Main.Label19.Text)
                     Assert.Equal(Main.TextBox3.Text & "_()", Main.Label16.Text)

                     ' Changing the setting at run time is enough: the next listing reports the
                     ' missing folder once and empties the grid.
                     Settings.TargetFolder = Folder & "-missing"
                     Dim Shown = Answering(Sub() Main.Button11.PerformClick(), DialogResult.OK)
                     Assert.Contains("指定フォルダがありません", Shown.Single())
                     Assert.Equal(0, Main.DataGridView1.Rows.Count)
                 End Sub, Sub(Saved)
                              Saved.TargetFolder = Folder
                              Saved.PdfVierFlg = False
                          End Sub)
    End Sub

    <Fact>
    Public Sub Dropped_files_of_one_folder_are_listed_and_files_of_two_folders_or_a_folder_are_refused()
        Dim Folder = NewFolder(10, "a.txt", "b.txt")
        Dim Other = NewFolder(10, "c.txt")
        WithForm(Sub(Main)
                     Dim Grid = Main.DataGridView1
                     Drop(Grid, IO.Path.Combine(Folder, "a.txt"), IO.Path.Combine(Folder, "b.txt"))
                     Assert.Equal(2, Grid.Rows.Count)
                     Assert.Equal(Folder, Main.Label1.Text)
                     SelectFile(Main, "b.txt")
                     Assert.Equal("b", Main.Label19.Text)
                     ' With b.txt selected, 件削除 removes that row only, and 全削除 then removes the
                     ' rest.
                     Main.件削除ToolStripMenuItem1.PerformClick()
                     Assert.Equal("a.txt", CStr(Grid.Rows.Cast(Of DataGridViewRow).Single().Cells("Name").Value))
                     Main.全削除ToolStripMenuItem.PerformClick()
                     Assert.Equal(0, Grid.Rows.Count)

                     ' A drop across two folders is refused as a whole, so neither file is listed.
                     Dim Shown = Answering(Sub() Drop(Grid, IO.Path.Combine(Folder, "a.txt"), IO.Path.Combine(Other, "c.txt")), DialogResult.OK)
                     Assert.Contains("同じフォルダでなければなりません", Shown.Single())
                     Assert.Equal(0, Grid.Rows.Count)
                     Shown = Answering(Sub() Drop(Grid, Other), DialogResult.OK)
                     Assert.Contains("フォルダは指定できません", Shown.Single())
                     Assert.Equal(0, Grid.Rows.Count)
                     ' Files dropped ahead of a folder stay listed, and choosing one shows it.
                     Dim Inner = IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "sub")).FullName
                     ' Answering closes the message raised for the folder; its text is not checked
                     ' here.
                     Answering(Sub() Drop(Grid, IO.Path.Combine(Folder, "a.txt"), IO.Path.Combine(Folder, "b.txt"), Inner), DialogResult.OK)
                     SelectFile(Main, "b.txt")
                     Assert.Equal("b", Main.Label19.Text)
                 End Sub, Sub(Saved) Saved.PdfVierFlg = False)
    End Sub

End Class
