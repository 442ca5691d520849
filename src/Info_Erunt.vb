''' <summary>
''' The Load and Label1 Click handlers are wired to their events but contain no statements, so
''' nothing runs.
''' </summary>
Public Class Info_Erunt

    Private Sub Info_Erunt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
