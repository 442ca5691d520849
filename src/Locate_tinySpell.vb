' Same launcher form for a third program, whose executable sits in its own folder rather than the
' shared folder the other launchers use. The button launches it or warns, and the link label opens
' its page.
Imports System.Math
Imports System.Drawing.Printing


Public Class Locate_tinySpell

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' No other location is searched, which is why the warning tells the user to install
            ' exactly here.
            System.Diagnostics.Process.Start("C:\Program Files\TinySpell\tinyspell.exe")
            Me.Close()
        Catch EX As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "For information and download click supplied link within popup." & vbCrLf & "Remember: Install to the specified location.", MsgBoxStyle.Exclamation, "AZFL cannot find TinySpell")
        End Try
    End Sub
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        System.Diagnostics.Process.Start("http://www.tinyspell.m6.net/")
    End Sub


    ''' <summary>
    ''' Empty handler, so the form appears exactly as laid out in the designer.
    ''' </summary>
    Private Sub Locate_tinySpell_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
