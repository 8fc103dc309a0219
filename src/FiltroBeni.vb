''' <summary>
''' Empty form class with no members or behavior of its own.
''' </summary>
Public Class FiltroBeni

End Class
