''' <summary>
''' Offers one program kept in the shared Various Applications folder. The button starts it or, if
''' Process.Start throws, shows a warning box and keeps the window, and the link label opens the
''' download page.
''' </summary>
Public Class Locate_StartUpLite

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch StartUpLite
            Process.Start("C:\Program Files\Various Applications\StartUpLite.exe")
            'Exit Locator upon successful launch of StartUpLite
            Me.Close()
        Catch ex As Exception
            ' Every exception type is caught here, so a failed start never escapes the handler.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find StartUpLite")
        End Try
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        Process.Start("http://www.malwarebytes.org/startuplite.php")
    End Sub
End Class
