''' <summary>
''' Starts one program from a fixed path. On a start that throws, a warning box is shown and the
''' window remains, and the link label opens the download page in the shell.
''' </summary>
Public Class Locate_TeamViewer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch TeamViewer
            Process.Start("C:\Program Files\TeamViewer\Version4\TeamViewer.exe")
            'Exit Locator upon successful launch of TeamViewer
            Me.Close()
        Catch ex As Exception
            ' Any exception from Process.Start arrives here, with Close skipped.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find TeamViewer")
        End Try
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Process.Start("http://www.teamviewer.com/")
    End Sub
End Class
