''' <summary>
''' Update reminder shown before a scan with Malwarebytes' Anti-Malware. A checked box creates the
''' DontAskAgain1 key, whose presence makes the menus skip this reminder.
''' </summary>
Public Class Reminder1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CheckBox1.Checked Then
            Registry.CurrentUser.CreateSubKey("Software\DontAskAgain1").Close()
        End If
        Me.Close()
    End Sub
End Class
