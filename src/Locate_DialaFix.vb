''' <summary>
''' Offers one program kept in the shared Various Applications folder. The button starts it, or
''' warns and keeps the window open when Process.Start throws, and the link label opens its download
''' page.
''' </summary>
Public Class Locate_DialaFix

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch Dial-a-fix
            Process.Start("C:\Program Files\Various Applications\Dial-a-fix.exe")
            'Exit Locator upon successful launch of Dial-a-fix
            Me.Close()
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find Dial-a-fix")
        End Try
    End Sub

    ''' <summary>
    ''' The URL goes to the shell's default handler, and this window stays open afterwards.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Process.Start("http://www.softpedia.com/get/Tweak/System-Tweak/Dial-a-fix.shtml")
    End Sub
End Class
