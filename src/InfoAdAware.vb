''' <summary>
''' Form whose Load and Label1 click handlers have empty bodies, so neither event changes anything.
''' </summary>
Public Class InfoAdAware

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub InfoAdAware_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
