''' <summary>
''' Offers one program from the shared Various Applications folder. A start that throws is answered
''' with a warning box and the window stays, while the link label opens the download page.
''' </summary>
Public Class Locate_JavaRa

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Process.Start returns once the program is started, without waiting for it to exit, so
        ' the window closes right after launch.
        Try
            'Launch JavaRa
            Process.Start("C:\Program Files\Various Applications\JavaRa.exe")
            'Exit Locator upon successful launch of JavaRa
            Me.Close()
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find JavaRa")
        End Try
    End Sub

    Private Sub LinkLabel24_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        Process.Start("http://raproducts.org/")
    End Sub
End Class
