''' <summary>
''' Offers one program from the shared Various Applications folder. A failed start gives a warning
''' box and keeps the window open, and the link label opens the download page.
''' </summary>
Public Class Locate_WWDC

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch WWDC
            Process.Start("C:\Program Files\Various Applications\wwdc.exe")
            'Exit Locator upon successful launch of WWDC
            Me.Close()
        Catch ex As Exception
            ' Process.Start throws for a missing file, so control comes here instead of reaching
            ' Close.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find WWDC")
        End Try
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        Process.Start("http://www.firewallleaktester.com/wwdc.htm")
    End Sub
End Class
