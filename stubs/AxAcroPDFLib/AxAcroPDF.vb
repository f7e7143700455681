' Stand-in for Adobe's ActiveX PDF control (AxAcroPDFLib.AxAcroPDF), a renderer that cannot be had here.
' It renders no PDF: it shows the path of the file that it was given as its text.
Public Class AxAcroPDF
    Inherits Label

    Public Function LoadFile(fileName As String) As Boolean
        Text = fileName
        Return IO.File.Exists(fileName)
    End Function

End Class
