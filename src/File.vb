''' <summary>
''' パスの分解、フォルダの存在確認、一時ファイル、エラー表示
''' </summary>
Public Module File

    ''' <summary>
    ''' フォルダが存在すればTrue、空のパスはFalse
    ''' </summary>
    Public Function PathExist(Path As String) As Boolean
        ' A path that names a file rather than a folder also gives False.
        Return IO.Directory.Exists(Path)
    End Function

    ''' <summary>
    ''' フルパスからフォルダ部分を返す
    ''' </summary>
    Public Function MyPathfromPath(Path As String) As String
        ' For example, "C:\Docs\a.pdf" gives "C:\Docs".
        Return IO.Path.GetDirectoryName(LocalPath(Path))
    End Function

    ''' <summary>
    ''' フルパスから拡張子付きのファイル名を返す
    ''' </summary>
    Public Function MyPathfromFile(Path As String) As String
        Return IO.Path.GetFileName(LocalPath(Path))
    End Function

    ''' <summary>
    ''' フルパスから拡張子を除いたファイル名を返す
    ''' </summary>
    Public Function MyPathfromFileExt(Path As String) As String
        ' Only the last extension is removed, so "a.b.pdf" gives "a.b".
        Return IO.Path.GetFileNameWithoutExtension(LocalPath(Path))
    End Function

    ''' <summary>
    ''' フルパスから拡張子を「.」付きで、大文字小文字もそのまま返す
    ''' </summary>
    Public Function MyPathfromExt(Path As String) As String
        ' A name without an extension gives an empty string.
        Return IO.Path.GetExtension(LocalPath(Path))
    End Function

    ''' <summary>
    ''' ファイルを一時フォルダに複写してその複写のパスを返す、表示中も元ファイルを開いたままにしない
    ''' </summary>
    Public Function TmpFilePath(Path As String) As String
        ' The copy keeps the source extension after a random name, so a ".pdf" source gives a
        ' random ".pdf" copy.
        Dim TmpPath As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & MyPathfromExt(Path))
        ' A missing source makes Copy throw, and the exception goes to the caller.
        IO.File.Copy(LocalPath(Path), TmpPath)
        Return TmpPath
    End Function

    ''' <summary>
    ''' エラーをメッセージボックスで知らせ、ログに「エラー」として書き込む
    ''' </summary>
    Public Sub ErrMsg(Message As String, StackTrace As String, TargetSite As String)
        ' The box shows only the message and method. The stack trace goes to the log alone.
        MsgBox(Message & vbCrLf & TargetSite, MsgBoxStyle.Critical, "エラー")
        LogWrite(4, Message & vbCrLf & TargetSite & vbCrLf & StackTrace, False)
    End Sub

    ''' <summary>
    ''' 「\」で連結したパスをこのOSの区切り文字に直す
    ''' </summary>
    Private Function LocalPath(Path As String) As String
        ' Only backslashes are replaced. On Windows the separator is already a backslash, so the
        ' path comes back unchanged.
        Return Path.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Function

End Module
