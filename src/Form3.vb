Public Class Form3

    ' The image picked in Boot from ISO.
    Public FileName As String

End Class
