''' <summary>
''' Offers one program at a fixed path. A failed start is reported in a warning box and the window
''' is left open, while the link label hands the download page to the shell.
''' </summary>
Public Class Locate_Belarc

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch Belarc Advisor
            Process.Start("C:\Program Files\Belarc\Advisor\BelarcAdvisor.exe")
            'Exit Locator upon successful launch of Belarc Advisor
            Me.Close()
        Catch ex As Exception
            ' Process.Start throws when the file is missing, so Close is skipped and this box
            ' appears instead.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find Belarc Advisor")
        End Try
    End Sub

    Private Sub LinkLabel22_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        Process.Start("http://www.belarc.com/free_download.html")
    End Sub
End Class
