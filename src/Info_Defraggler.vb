''' <summary>
''' Both the Load handler and the Label1 Click handler have empty bodies, so neither event changes
''' anything.
''' </summary>
Public Class Info_Defraggler

    Private Sub Info_Defraggler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
