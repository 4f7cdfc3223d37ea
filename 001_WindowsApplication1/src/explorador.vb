''' <summary>
''' Declares an empty class that adds no members or behaviour of its own.
''' </summary>
Public Class explorador

End Class
