''' <summary>
''' Starts one program from the shared Various Applications folder. A failed start warns and leaves
''' the window open, and the link label opens the download page.
''' </summary>
Public Class Locate_SIW

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch SIW
            Process.Start("C:\Program Files\Various Applications\siw.exe")
            'Exit Locator upon successful launch of SIW
            Me.Close()
        Catch ex As Exception
            ' Process.Start throws for a missing file, so this box replaces the Close.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find SIW")
        End Try
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        Process.Start("http://www.gtopala.com/")
    End Sub
End Class
