''' <summary>
''' Holds no code of its own, since the class body is empty.
''' </summary>
Public Class fclsExtra

End Class
