''' <summary>
''' A read-only text on how to use the program.
''' </summary>
Public Class f_help

End Class
