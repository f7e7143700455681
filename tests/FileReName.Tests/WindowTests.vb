''' <summary>
''' Tests that drive the main form and its Log, 履歴, 設定, Pdfv and About windows by clicking their
''' controls and checking what they show and save. WithForm runs each scenario against a main form,
''' and its optional second argument sets up the saved settings before the form starts. Answering
''' clicks something that opens modal dialogs and either answers them with a fixed result or runs a
''' callback while the dialog is open. It returns the texts those dialogs displayed, so tests can
''' count and check the messages.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub LogWrite_adds_rows_to_the_Log_window_and_the_log_file_and_still_does_after_its_close_box()
        WithForm(Sub(Main)
                     Dim Grid = Forms.Log.DataGridView1
                     ' A first argument of 1 is logged with the type 移動, and the new row is
                     ' appended at the bottom of the grid.
                     LogWrite(1, "x", False)
                     Dim Last = Grid.Rows(Grid.Rows.Count - 1)
                     Assert.Equal({"移動", "x"}, {CStr(Last.Cells("Type").Value), CStr(Last.Cells("Contents").Value)})
                     Dim Count = Grid.Rows.Count
                     ' With True as the third argument, the call adds no grid row, so the row
                     ' count stays the same.
                     LogWrite(0, "y", True)
                     Assert.Equal(Count, Grid.Rows.Count)

                     ' Ticking CheckBox28 is what shows the Log window.
                     Main.CheckBox28.Checked = True
                     Assert.True(Forms.Log.Visible)
                     Forms.Log.Close()
                     ' DoEvents lets the close finish before logging again.
                     Application.DoEvents()
                     LogWrite(0, "z", False)
                     ' The grid is read again from Forms.Log after the close. Count + 1 covers
                     ' "z", because "y" added no row.
                     Assert.Equal(Count + 1, Forms.Log.DataGridView1.Rows.Count)
                     Assert.Contains(" : z", IO.File.ReadAllText(Global.FileReName.My.MyProject.Application.Log.DefaultFileLogWriter.FullLogFileName))
                 End Sub)
    End Sub

    <Fact>
    Public Sub Picking_a_folder_in_履歴_makes_it_the_save_folder()
        Dim Folder = NewFolder(0)
        WithForm(Sub(Main)
                     ' The callback runs while 履歴 is open: it picks the first history entry and
                     ' confirms with Button1.
                     Answering(Sub() Main.ToolStripMenuItem1.PerformClick(), Function(Dialog)
                                                                                 Forms.Rireki.ListBox1.SelectedIndex = 0
                                                                                 Forms.Rireki.Button1.PerformClick()
                                                                                 Return DialogResult.None
                                                                             End Function)
                     Assert.Equal(Folder, Main.Label5.Text)
                 End Sub, Sub(Saved)
                              Saved.SelectRedioBoxName = "RadioButton101"
                              ' Seeding Rireki1 makes Folder the entry at index 0.
                              Saved.Rireki1 = Folder
                          End Sub)
    End Sub

    <Fact>
    Public Sub Max_K_set_in_設定_stops_the_floor_at_PHF()
        WithForm(Sub(Main)
                     Answering(Sub() Main.ToolStripMenuItem2.PerformClick(), Function(Dialog)
                                                                                 ' The maximum is set to 3 in the 設定 dialog before
                                                                                 ' the floor buttons are used.
                                                                                 Forms.Settei.NumericUpDown1.Value = 3
                                                                                 Forms.Settei.Button1.PerformClick()
                                                                                 Return DialogResult.None
                                                                             End Function)
                     ' Four clicks of Button9 are enough to reach PHF once the maximum is 3.
                     For Floor = 2 To 5
                         Main.Button9.PerformClick()
                     Next
                     Assert.Equal("PHF", Main.TextBox1.Text)
                     ' One more click past PHF only shows a message containing "PHF 以下", and the
                     ' floor stays at PHF.
                     Dim Shown = Answering(Sub() Main.Button9.PerformClick(), DialogResult.OK)
                     Assert.Contains("PHF 以下", Shown.Single())
                     Assert.Equal("PHF", Main.TextBox1.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub A_selected_PDF_is_shown_in_Pdfv_from_a_temporary_copy()
        Dim Folder = NewFolder(0)
        IO.File.WriteAllBytes(IO.Path.Combine(Folder, "a.pdf"), {1, 2, 3})
        IO.File.WriteAllBytes(IO.Path.Combine(Folder, "b.txt"), {4})
        WithForm(Sub(Main)
                     Main.Button11.PerformClick()
                     ' Selecting a .pdf shows Pdfv and puts the file's full path in its status
                     ' label. Selecting a non-PDF clears that label.
                     SelectFile(Main, "a.pdf")
                     Assert.True(Forms.Pdfv.Visible)
                     Assert.Equal(Main.DefFullPath, Forms.Pdfv.ToolStripStatusLabel1.Text)
                     SelectFile(Main, "b.txt")
                     Assert.Equal("", Forms.Pdfv.ToolStripStatusLabel1.Text)

                     ' With PdfSelectFlg off, the viewer opens a copy at a different path. The
                     ' copy's bytes must match the original.
                     Settings.PdfSelectFlg = False
                     SelectFile(Main, "a.pdf")
                     Dim Shown = Forms.Pdfv.AxAcroPDF1.Text
                     Assert.NotEqual(IO.Path.Combine(Folder, "a.pdf"), Shown)
                     Assert.Equal(New Byte() {1, 2, 3}, IO.File.ReadAllBytes(Shown))
                 End Sub, Sub(Saved) Saved.TargetFolder = Folder)
    End Sub

    <Fact>
    Public Sub 情報_shows_the_version_and_the_update_history()
        WithForm(Sub(Main)
                     Dim Version As String = Nothing
                     Answering(Sub() Main.バージョン情報ToolStripMenuItem.PerformClick(), Function(Dialog)
                                                                                            ' The label is read inside the callback, while the
                                                                                            ' About box is still open.
                                                                                            Version = Forms.AboutBox1.Label2.Text
                                                                                            Return DialogResult.OK
                                                                                        End Function)
                     Assert.Equal(Main.lb_ver.Text, Version)
                     Assert.Equal({"Histry"}, Answering(Sub() Main.更新履歴ToolStripMenuItem.PerformClick(), DialogResult.OK))
                 End Sub)
    End Sub

    <Fact>
    Public Sub 終了_asks_first_and_closing_saves_the_template_history_and_counter()
        Dim Folder = NewFolder(0)
        WithForm(Sub(Main)
                     Choose(Main.RadioButton103)
                     Main.TextBox6.Text = "7"
                     ' Cancelling the Quit prompt leaves the form open. Answering OK closes and
                     ' disposes it and saves the chosen radio button, the history folder and the
                     ' count 7.
                     Assert.Equal({"Quit"}, Answering(Sub() Main.終了ToolStripMenuItem.PerformClick(), DialogResult.Cancel))
                     Assert.True(Main.Visible)
                     Answering(Sub() Main.終了ToolStripMenuItem.PerformClick(), DialogResult.OK)
                     Assert.True(Main.IsDisposed)
                     Assert.Equal("RadioButton103", Settings.SelectRedioBoxName)
                     Assert.Equal(Folder, Settings.Rireki1)
                     Assert.Equal(7, Settings.CstrCount)
                 End Sub, Sub(Saved)
                              Saved.SelectRedioBoxName = "RadioButton101"
                              Saved.Rireki1 = Folder
                              ' CstrCountFlg is set so the counter box is saved on close.
                              Saved.CstrCountFlg = True
                          End Sub)
        ' An emptied count box is saved as 0.
        WithForm(Sub(Main)
                     Main.TextBox6.Text = ""
                     Main.Close()
                     Assert.Equal(0, Settings.CstrCount)
                 End Sub, Sub(Saved) Saved.CstrCountFlg = True)
    End Sub

    <Fact>
    Public Sub フォルダを開く_reports_a_missing_folder()
        ' Appending "-missing" gives a folder path that does not exist.
        Dim Missing = NewFolder(0) & "-missing"
        WithForm(Sub(Main)
                     Dim Shown = Answering(Sub()
                                               Main.Button12.PerformClick()
                                               Main.Button14.PerformClick()
                                               Main.Button4.PerformClick()
                                           End Sub, DialogResult.OK)
                     ' Each of the three buttons reports the missing folder once, so exactly three
                     ' messages appear.
                     Assert.Equal(3, Shown.Count)
                     Assert.All(Shown, Sub(Text) Assert.Contains("指定フォルダがありません", Text))
                 End Sub, FixedSaveFolder(Missing, Missing))
    End Sub

End Class
