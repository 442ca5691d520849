''' <summary>
''' Its Load and Label1 Click handlers are both empty, so neither event does any work.
''' </summary>
Public Class InfoCCleaner

    Private Sub InfoCCleaner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
