''' <summary>
''' Help window form; this class body adds no members of its own.
''' </summary>
Public Class FormHelp
End Class
