' Form that launches an external program from a fixed install path and, when that fails, points
' the user to its web page. The button tries the launch and closes the form only if it succeeds;
' the link label opens the page in the default browser.
Imports System.Math
Imports System.Drawing.Printing

Public Class Locate_UpdateChecker

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        ' Passing a web address to Process.Start lets the shell open it with the default browser.
        System.Diagnostics.Process.Start("http://www.filehippo.com/updatechecker/")
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' If Start throws, Close below is skipped, so the form stays open behind the warning.
            System.Diagnostics.Process.Start("C:\Program Files\Various Applications\UpdateChecker.exe")
            Me.Close()
        Catch EX As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "For information and download click supplied link within popup." & vbCrLf & "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find UpdateChecker")
        End Try
    End Sub

    Private Sub Locate_UpdateChecker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
