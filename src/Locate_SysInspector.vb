''' <summary>
''' Offers one program from the shared Various Applications folder. A failed start leaves the window
''' open under a warning box, and the link label opens the download page through the shell.
''' </summary>
Public Class Locate_SysInspector

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Process.Start returns once the program has started, so this window closes right after
        ' the launch.
        Try
            'Launch SysInspector
            Process.Start("C:\Program Files\Various Applications\SysInspector.exe")
            'Exit Locator upon successful launch of SysInspector
            Me.Close()
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find SysInspector")
        End Try
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        Process.Start("http://www.eset.com/download/sysinspector.php")
    End Sub
End Class
