' Same launcher pattern for another program. The button starts its executable at a hard-coded path
' and closes the form. The link label opens the download page for when the launch fails.
Imports System.Math
Imports System.Drawing.Printing

Public Class Locate_WinAudit

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Any exception from Start, such as a missing file, skips Close and shows the
            ' install-location warning instead.
            System.Diagnostics.Process.Start("C:\Program Files\Various Applications\WinAudit.exe")
            Me.Close()
        Catch EX As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "For information and download click supplied link within popup." & vbCrLf & "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find WinAudit")
        End Try
    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        System.Diagnostics.Process.Start("http://www.pxserver.com/WinAudit.htm")
    End Sub


End Class
