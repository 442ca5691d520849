''' <summary>
''' Update reminder shown before a scan with SpywareBlaster. A checked box creates the
''' DontAskAgain4 key, whose presence makes the menus skip this reminder.
''' </summary>
Public Class Reminder4

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CheckBox1.Checked Then
            Registry.CurrentUser.CreateSubKey("Software\DontAskAgain4").Close()
        End If
        Me.Close()
    End Sub
End Class
