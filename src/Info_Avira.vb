''' <summary>
''' Declares no members in this body, so it contributes no behavior or state.
''' </summary>
Public Class Info_Avira

End Class
