''' <summary>
''' An empty class body that defines no fields, methods or event handlers.
''' </summary>
Public Class Info_Avast5

End Class
