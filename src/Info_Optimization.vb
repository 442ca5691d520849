''' <summary>
''' Declares Info_Optimization with an empty body, adding no fields, methods or handlers.
''' </summary>
Public Class Info_Optimization

End Class
