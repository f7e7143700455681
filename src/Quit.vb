''' <summary>
''' Declares Quit with no members or event handlers of its own in this class.
''' </summary>
Public Class Quit

End Class
