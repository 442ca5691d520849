''' <summary>
''' Starts one program from a fixed path. If starting it throws, a warning box is shown and the
''' window stays open, and the link label passes the download page to the shell.
''' </summary>
Public Class Locate_MWSnap

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch MWSnap
            Process.Start("C:\Program Files\MWSnap\MWSnap.exe")
            'Exit Locator upon successful launch of MWSnap
            Me.Close()
        Catch ex As Exception
            ' Any exception from Process.Start ends here, so Close is skipped.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find MWSnap")
        End Try
    End Sub

    Private Sub LinkLabel23_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        Process.Start("http://www.mirekw.com/winfreeware/mwsnap.html")
    End Sub
End Class
