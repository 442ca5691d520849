''' <summary>
''' Form whose Load and Label1 click handlers are wired to events but have empty bodies.
''' </summary>
Public Class Info_Ashampoo

    Private Sub Info_Ashampoo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
