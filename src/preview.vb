''' <summary>
''' Codeless form; the tests compare its ListBox1 items with the clipboard's text links.
''' </summary>
Public Class preview

End Class
