''' <summary>
''' Starts one program from a fixed path. A failed start gives a warning box and keeps the window
''' open, and the link label opens the download page in the shell.
''' </summary>
Public Class Locate_Recuva

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch Recuva
            Process.Start("C:\Program Files\Recuva\recuva.exe")
            'Exit Locator upon successful launch of Recuva
            Me.Close()
        Catch ex As Exception
            ' Reached for any exception from Process.Start, with Close not yet run.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find Recuva")
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://www.recuva.com/")
    End Sub
End Class
