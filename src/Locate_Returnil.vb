''' <summary>
''' Offers one program at a fixed path. A start that throws is reported in a warning box and the
''' window stays, while the link label opens the download page via the shell.
''' </summary>
Public Class Locate_Returnil

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch Returnil
            Process.Start("C:\Program Files\Returnil\Returnil.exe")
            'Exit Locator upon successful launch of Returnil
            Me.Close()
        Catch ex As Exception
            ' Because Close comes after Process.Start, it is skipped when the start throws.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find Returnil")
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.returnil.com/")
    End Sub
End Class
