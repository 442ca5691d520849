''' <summary>
''' Starts one program from a fixed path. If the start throws, a warning box appears and the window
''' stays, and the link label opens the download page in the shell.
''' </summary>
Public Class Locate_CpuZ

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch CPU-Z
            Process.Start("C:\Program Files\CPUID\CPU-Z\cpuz.exe")
            'Exit Locator upon successful launch of CPU-Z
            Me.Close()
        Catch ex As Exception
            ' The title differs per locator; the message lines are shared with the others.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find CPU-Z")
        End Try
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Process.Start("http://www.cpuid.com/cpuz.php")
    End Sub
End Class
