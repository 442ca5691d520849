''' <summary>
''' Holds one private click handler whose body is empty, so calling it changes nothing.
''' </summary>
Public Class Info_Registry

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
