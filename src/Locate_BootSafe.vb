''' <summary>
''' Offers one program from the shared Various Applications folder. A failed start leaves the window
''' open behind a warning box, and the link label opens the download page through the shell.
''' </summary>
Public Class Locate_BootSafe

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch BootSafe
            Process.Start("C:\Program Files\Various Applications\BootSafe.exe")
            'Exit Locator upon successful launch of BootSafe
            Me.Close()
        Catch ex As Exception
            ' Any exception from Process.Start lands here, not only a missing file, and Close has
            ' not yet run.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find BootSafe")
        End Try
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Process.Start("http://www.superantispyware.com/bootsafe.html")
    End Sub
End Class
