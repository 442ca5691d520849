''' <summary>
''' Starts one program from a fixed path. If the start throws, a warning box appears and the window
''' stays open, while the link label passes the download page to the shell.
''' </summary>
Public Class Locate_StickyPad

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch StickyPad
            Process.Start("C:\Program Files\StickyPad\StickyPad.exe")
            'Exit Locator upon successful launch of StickyPad
            Me.Close()
        Catch ex As Exception
            ' Reached only when Process.Start throws, so Close never runs on this path.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find StickyPad")
        End Try
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        Process.Start("http://www.stickypad.com/")
    End Sub
End Class
