Public Class Locate_PopTray

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch popTray
            ' On failure the form is not closed, so the user can still click the download link.
            Process.Start("C:\Program Files\PopTray\PopTray.exe")
            'Exit Locator upon successful launch of PopTray
            Me.Close()
        Catch ex As Exception
            ' Every exception, not just a missing file, gets this same message.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find PopTray")
        End Try
    End Sub

    Private Sub LinkLabel19_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        Process.Start("http://www.poptray.org/")
    End Sub
End Class
