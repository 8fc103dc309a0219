''' <summary>
''' Declares a class with no members, handlers or state.
''' </summary>
Public Class FiltroPrestazioni

End Class
