''' <summary>
''' Public class body that declares no fields, methods or event handlers.
''' </summary>
Public Class form_progress

End Class
