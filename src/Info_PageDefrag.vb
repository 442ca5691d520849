''' <summary>
''' Handles Label1's Click event with an empty method, and adds a second private handler whose body
''' is also empty.
''' </summary>
Public Class Info_PageDefrag

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
