''' <summary>
''' Runs the tests' form work on one thread, as the program runs on its one UI thread, and starts
''' Form1 as My.Application does: its default instance, shown, with the settings it reads.
''' </summary>
Friend Module Ui

    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Worker As Threading.Thread = StartWorker()

    Private Function StartWorker() As Threading.Thread
        Dim Thread As New Threading.Thread(Sub()
                                                For Each Job In Work.GetConsumingEnumerable()
                                                    Job()
                                                Next
                                            End Sub) With {.IsBackground = True}
        Thread.SetApartmentState(Threading.ApartmentState.STA)
        Thread.Start()
        Return Thread
    End Function

    Public ReadOnly Property Settings As Global.FileReName.My.MySettings
        Get
            Return Global.FileReName.My.MySettings.Default
        End Get
    End Property

    Public ReadOnly Property Forms As Global.FileReName.My.MyProject.MyForms
        Get
            Return Global.FileReName.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Resets the settings (unless Fresh is False), lets Setup change them, starts Form1, runs Test
    ''' with it and closes it.
    ''' </summary>
    Public Sub WithForm(Test As Action(Of Form1), Optional Setup As Action(Of Global.FileReName.My.MySettings) = Nothing, Optional Fresh As Boolean = True)
        Dim Failure As Exception = Nothing
        Using Done As New Threading.ManualResetEventSlim
            Work.Add(Sub()
                         Dim Main As Form1 = Nothing
                         Try
                             If Fresh Then
                                 ' A new process starts with none of the last one's choices. Mono's Reset
                                 ' resets only the values that were read.
                                 For Each Setting As Configuration.SettingsProperty In Settings.Properties
                                     Dim Loaded = Settings(Setting.Name)
                                 Next
                                 Settings.Reset()
                                 TeikeiNo = 0
                                 TeikeiName = Nothing
                                 TeikeiCbox = Nothing
                                 StateLabel = Nothing
                                 DragFlg = False
                                 DragSavePath = Nothing
                             End If
                             If Setup IsNot Nothing Then
                                 ' As a last session leaves them: saved.
                                 Setup(Settings)
                                 Settings.Save()
                             End If
                             Main = Forms.Form1
                             Main.Show()
                             Application.DoEvents()
                             Test(Main)
                         Catch ex As Exception
                             Failure = ex
                         Finally
                             If Main IsNot Nothing AndAlso Not Main.IsDisposed Then Main.Close()
                             Application.DoEvents()
                             Done.Set()
                         End Try
                     End Sub)
            If Not Done.Wait(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("a dialog was left open")
        End Using
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ''' <summary>
    ''' Runs Action and answers the modal dialogs that it opens, in turn, each with the next of
    ''' Answers (which may also work the dialog, and returns the DialogResult to close it with, or
    ''' None when it closed the dialog itself). Returns the text that each dialog showed.
    ''' </summary>
    Public Function Answering(Action As Action, ParamArray Answers() As Func(Of Form, DialogResult)) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Timer As New Timer With {.Interval = 50}
        AddHandler Timer.Tick, Sub()
                                   For Each Dialog In Application.OpenForms.Cast(Of Form).ToList()
                                       If Dialog.Modal AndAlso Dialog.Visible AndAlso Dialog.DialogResult = DialogResult.None AndAlso Seen.Count < Answers.Length Then
                                           Seen.Add(Shown(Dialog))
                                           Dim Result = Answers(Seen.Count - 1)(Dialog)
                                           If Result <> DialogResult.None Then Dialog.DialogResult = Result
                                       End If
                                   Next
                               End Sub
        Timer.Start()
        Try
            Action()
        Finally
            Timer.Dispose()
        End Try
        Return Seen
    End Function

    ''' <summary>
    ''' Answers every dialog that Action opens with Result.
    ''' </summary>
    Public Function Answering(Action As Action, Result As DialogResult) As List(Of String)
        Return Answering(Action, Enumerable.Repeat(Of Func(Of Form, DialogResult))(Function(Dialog) Result, 10).ToArray())
    End Function

    ''' <summary>
    ''' A message box's text (Mono's MessageBox is a form that keeps it in a field), else the
    ''' dialog's type name.
    ''' </summary>
    Private Function Shown(Dialog As Form) As String
        Dim Message = Dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If Message Is Nothing Then Return Dialog.GetType().Name
        Return CStr(Message.GetValue(Dialog))
    End Function

    ''' <summary>
    ''' Raises a control's protected event method, as Windows Forms does for a user's drop, click
    ''' or key.
    ''' </summary>
    Public Sub Raise(Target As Control, Method As String, Args As EventArgs)
        GetType(Control).GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {Args})
    End Sub

    Public Sub Drop(Target As Control, ParamArray Paths() As String)
        Raise(Target, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, Paths), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
    End Sub

    ''' <summary>
    ''' A user's click on a template's radio button: it is checked, then MouseClick follows.
    ''' </summary>
    Public Sub Choose(Button As RadioButton)
        Button.PerformClick()
        Raise(Button, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    ''' <summary>
    ''' Leaving a text box: Validating, then Validated.
    ''' </summary>
    Public Sub Leave(Box As TextBox)
        Raise(Box, "OnValidating", New ComponentModel.CancelEventArgs())
        Raise(Box, "OnValidated", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' A new empty folder under the temporary folder, holding the named files, each of Size bytes.
    ''' </summary>
    Public Function NewFolder(Size As Integer, ParamArray Names() As String) As String
        Dim Folder = IO.Path.Combine(IO.Path.GetTempPath(), "FileReNameTests", IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        For Each Name In Names
            IO.File.WriteAllBytes(IO.Path.Combine(Folder, Name), New Byte(Size - 1) {})
        Next
        Return Folder
    End Function

    ''' <summary>
    ''' Saved settings for a rename: template 1, files taken from Source, the fixed save folder Target,
    ''' the old folder as asked, and no PDF viewer.
    ''' </summary>
    Public Function FixedSaveFolder(Source As String, Target As String, Optional OldFolder As Boolean = False) As Action(Of Global.FileReName.My.MySettings)
        Return Sub(Saved)
                   Saved.SelectRedioBoxName = "RadioButton101"
                   Saved.TargetFolder = Source
                   Saved.SaveFolderSetFlg = True
                   Saved.SaveDefFolder = Target
                   Saved.OldFolderFlg = OldFolder
                   Saved.PdfVierFlg = False
               End Sub
    End Function

    ''' <summary>
    ''' Selects the grid's row of the named file, as a user's click does.
    ''' </summary>
    Public Sub SelectFile(Main As Form1, Name As String)
        Dim Row = Main.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(R) CStr(R.Cells("Name").Value) = Name)
        Main.DataGridView1.CurrentCell = Row.Cells(0)
        Application.DoEvents()
    End Sub

End Module
