''' <summary>
''' Start form of the program. Each menu button shows its menu and hides the console, which is
''' never closed here: it is the main form, and closing it ends the program. The Info buttons open
''' the info pages that no menu opens.
''' </summary>
Public Class MainConsole

    ''' <summary>
    ''' Menu buttons 1 to 5 show the chosen menu first and only then hide the console, so one window
    ''' is always visible. A menu brings the console back through MainConsole.Show, as the antivirus
    ''' menu's last button does.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CommonTasks.Show()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Security.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Defrag.Show()
        Me.Hide()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Backup.Show()
        Me.Hide()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MoreTools.Show()
        Me.Hide()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Info buttons 6 to 14 only show a page and leave the console visible, so several info
        ' pages can sit open beside it. Each shows the form's default instance, so a second click
        ' reuses an open page instead of making another.
        InfoCCleaner.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Info_Erunt.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        InfoRevo.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        InfoAutoRuns.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        InfoWhatsRunning.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Info_ProcessExplorer.Show()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Info_Ashampoo.Show()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Info_Defraggler.Show()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Like the other info buttons, this one neither hides nor closes the console, so closing
        ' the page leaves the console as it was.
        Info_PageDefrag.Show()
    End Sub
End Class
