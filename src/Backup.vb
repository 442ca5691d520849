' Form that starts two external programs from fixed install paths and goes back to MainConsole.
' Importing the Process type lets Start be called unqualified. Each launch handler catches any
' failure from Start and shows a warning box instead of letting the exception escape.
Imports System.Diagnostics.Process

Public Class Backup

    ''' <summary>
    ''' MainConsole is shown before this form closes, so a window stays open for the user.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        MainConsole.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Start throws when the path is missing, and the Catch turns any exception into the
            ' same message.
            Start("C:\Program Files\Macrium\Reflect\reflect.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + _
            "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Macrium Reflect")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Start("C:\Program Files\Ashampoo\Ashampoo Burning Studio 6 FREE\burningstudio.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + _
                "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Ashampoo Burning Studio")
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
