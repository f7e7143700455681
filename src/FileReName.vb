''' <summary>
''' Keeps shared state fields for the application and runs an operation log that is shown in the Log
''' form's grid and also written to the application log. dgvini builds the grid's four columns
''' (Date, Time, Type, Contents), with widths taken from settings. LogWrite then adds rows whose
''' values follow that same column order, so dgvini has to run before the first LogWrite.
''' </summary>
Module FileReName

    Public TeikeiName As TextBox
    Public TeikeiSavePath As String
    Public TeikeiCbox As CheckBox
    Public TeikeiNo As Long
    ''' <summary>
    ''' Set False while dgvini configures the grid and True once the columns exist.
    ''' </summary>
    Private DgFlg As Boolean
    Public TmpFileFlg As Boolean
    Public ComPareStr As String
    Public Col1 As Color = Color.FromArgb(240, 255, 240) '薄い緑
    Public Const DateLimit1 As Date = #12/31/2050#
    Public DragFlg As Boolean 'ドラッグしてるかしてないか？
    Public DragSavePath As String
    Public LogRepFlg As Boolean
    Public CompStrMsg1 As String
    Public CompStrMsg2 As String
    Public SetState As Long
    Public KidouFlg As Boolean
    Public StateLabel As String
    Public CountStrFlg As Boolean
    ''' <summary>
    ''' 引数から処理名を決定しログファイルに書き込む
    ''' </summary>
    ''' <param name="Type">処理種別　1:移動 2:複製 3:フォルダ作成 4:エラー</param>
    ''' <param name="Content">処理詳細</param>
    Public Sub LogWrite(Type As Integer, Content As String, flg As Boolean)
        ' When LogRepFlg is False, calls passing flg True are dropped and calls passing flg False
        ' are still logged; when LogRepFlg is True, every call is logged.
        If LogRepFlg = False Then
            If flg Then Exit Sub
        End If
        With My.Forms.Log.DataGridView1
            Dim TypeStr As String = ""
            ' Codes 1 to 4 map to fixed labels, and any other value (for example 0 or 5) is shown
            ' as "状態".
            Select Case Type
                Case 1
                    TypeStr = "移動"
                Case 2
                    TypeStr = "複写"
                Case 3
                    TypeStr = "フォルダ作成"
                Case 4
                    TypeStr = "エラー"
                Case Else
                    TypeStr = "状態"
            End Select
            ' The application log gets a timestamped copy of each entry, separate from the grid
            ' row.
            My.Application.Log.WriteEntry(Date.Now.ToString & " : " & Content, TraceEventType.Information)
            ' The date and the time go into separate columns, in the same order that dgvini
            ' created the columns.
            .Rows.Add(Format(Date.Today, "yy/MM/dd"), Format(DateTime.Now, "HH:mm:ss"), TypeStr, Content)

            .FirstDisplayedScrollingRowIndex = .Rows.Count - 1 '行追加後リセットかけないと最後の行への移動にならない
            .Refresh()
        End With
    End Sub
    Public Sub dgvini()
        With My.Forms.Log.DataGridView1
            DgFlg = False

            .ColumnHeadersHeight = 50
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            .BorderStyle = BorderStyle.FixedSingle
            .RowHeadersDefaultCellStyle.ForeColor = Color.Red
            .RowHeadersVisible = False
            .RowTemplate.Height = 20
            .ColumnHeadersDefaultCellStyle.BackColor = Color.Red
            .MultiSelect = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            .Columns.Add("Date", "Date")
            .Columns.Add("Time", "Time")
            .Columns.Add("Type", "Type")
            .Columns.Add("Contents", "Contents")

            ' Column widths are restored from user settings each time the grid is built.
            .Columns("Date").Width = My.Settings.Log_DateWidth
            .Columns("Time").Width = My.Settings.Log_TimeWidth
            .Columns("Type").Width = My.Settings.Log_TypeWidth
            .Columns("Contents").Width = My.Settings.Log_ContentsWidth

            .Columns("Type").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .ReadOnly = True
            .AllowUserToResizeRows = False
            .AllowUserToResizeColumns = True
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False

            DgFlg = True

            ' Turning off sorting keeps rows in the order they were added, so the last row is
            ' always the newest entry that LogWrite scrolls to.
            For Each DgColumn As DataGridViewColumn In .Columns
                DgColumn.SortMode = DataGridViewColumnSortMode.NotSortable
            Next DgColumn

        End With

    End Sub

End Module
