''' <summary>
''' Declares a class named Help with no members of its own.
''' </summary>
Public Class Help

End Class
