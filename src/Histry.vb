''' <summary>
''' Declares Histry with no members or event handlers of its own in this class.
''' </summary>
Public Class Histry

End Class
