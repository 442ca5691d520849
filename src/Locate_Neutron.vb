''' <summary>
''' Offers one program from the shared Various Applications folder. A failed start brings up a
''' warning box with the window left open, and the link label opens the download page.
''' </summary>
Public Class Locate_Neutron

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch Neutron
            Process.Start("C:\Program Files\Various Applications\Neutron.exe")
            'Exit Locator upon successful launch of Neutron
            Me.Close()
        Catch ex As Exception
            ' Process.Start throws for a missing file, so control skips Close and lands here.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find Neutron")
        End Try
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        Process.Start("http://keir.net/neutron.html")
    End Sub
End Class
