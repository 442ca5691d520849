Public Class Locate_PCWizard

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            'Launch PC Wizard
            ' This path must match the folder shown in Label2, because a launch failure only shows
            ' the message below.
            Process.Start("C:\Program Files\PC Wizard 2008\PC Wizard.exe")
            'Exit Locator upon successful launch of PC Wizard
            Me.Close()
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "For information and download click supplied link within popup." + vbCrLf + "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find PC Wizard")
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The shell opens this URL in the default browser.
        Process.Start("http://www.softpedia.com/get/System/System-Info/PC-Wizard-Release.shtml")
    End Sub
End Class
