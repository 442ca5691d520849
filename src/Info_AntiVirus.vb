''' <summary>
''' Form class with no members of its own declared here.
''' </summary>
Public Class Info_AntiVirus

End Class
