''' <summary>
''' Form holding a single button click handler with an empty body.
''' </summary>
Public Class Info_SuperAntiSpyware

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
