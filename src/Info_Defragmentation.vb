''' <summary>
''' This class body is empty and adds no members, state or event handling.
''' </summary>
Public Class Info_Defragmentation

End Class
