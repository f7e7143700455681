''' <summary>
''' Declares Pdfv with no members or event handlers of its own in this class.
''' </summary>
Public Class Pdfv

End Class
