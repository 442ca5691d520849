Public Class Locate_PasswordSafe

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch Password Safe
            ' If the exe is missing, Process.Start throws, so Me.Close is skipped and the popup
            ' stays open with its download link.
            Process.Start("C:\Program Files\Password Safe\pwsafe.exe")
            'Exit Locator upon successful launch of password safe
            Me.Close()
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find Password Safe")
        End Try
    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        ' The URL is handed to the shell, which opens it in the default browser.
        Process.Start("http://passwordsafe.sourceforge.net/")
    End Sub
End Class
