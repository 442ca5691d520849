''' <summary>
''' Its Load event handler is empty, so loading runs no custom code.
''' </summary>
Public Class InfoAutoRuns

    Private Sub InfoAutoRuns_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
