''' <summary>
''' Starts one program kept in the shared Various Applications folder. If the start throws, a
''' warning box appears and the window stays open, and the link label opens the download page
''' through the shell.
''' </summary>
Public Class Locate_ProcMon

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Process.Start does not wait for the program to exit, so Close runs as soon as it has
        ' started.
        Try
            'Launch ProcMon
            Process.Start("C:\Program Files\Various Applications\Procmon.exe")
            'Exit Locator upon successful launch of ProcMon
            Me.Close()
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find ProcMon")
        End Try
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Process.Start("http://technet.microsoft.com/en-us/sysinternals/bb896645.aspx")
    End Sub
End Class
