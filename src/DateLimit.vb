''' <summary>
''' Holds no code of its own; Form1 shows it modally once today passes a fixed date.
''' </summary>
Public Class DateLimit

End Class
