''' <summary>
''' Starts one program from a fixed path. On a failed start it shows a warning box and keeps the
''' window open, and the link label opens the download page through the shell.
''' </summary>
Public Class Locate_HDTune

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch HD Tune
            Process.Start("C:\Program Files\HD Tune\HDTune.exe")
            'Exit Locator upon successful launch of HD Tune
            Me.Close()
        Catch ex As Exception
            ' Reached when Process.Start throws, before Close could run.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find HD Tune")
        End Try
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("http://www.hdtune.com/")
    End Sub
End Class
