''' <summary>
''' Starts one program from a fixed path and reports a failed start in a warning box, leaving this
''' window open. The link label sends the user to the download page via the shell.
''' </summary>
Public Class Locate_DriverMagician

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch Driver Magician
            Process.Start("C:\Program Files\Driver Magician Lite\DriverMagicianLite.exe")
            'Exit Locator upon successful launch of Driver Magician
            Me.Close()
        Catch ex As Exception
            ' Reached only when Process.Start throws, so this window is never closed on this path.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find Driver Magician")
        End Try
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Process.Start("http://www.drivermagician.com/")
    End Sub
End Class
