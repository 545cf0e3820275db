''' <summary>
''' Declares a class that has no members, fields or behavior of its own.
''' </summary>
Public Class finalcode

End Class
