''' <summary>
''' This class body declares no members, so it adds no fields, methods or handlers.
''' </summary>
Public Class Info_AVG

End Class
