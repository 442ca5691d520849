''' <summary>
''' Handles the base Load event but does nothing, so loading adds no behavior.
''' </summary>
Public Class InfoAvast

    Private Sub InfoAvast_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
