''' <summary>
''' Form that launches external defragmentation tools, opens related info forms, and returns to
''' MainConsole. Each launch button passes a hard-coded Program Files path to Process.Start and
''' turns any exception into a warning message box naming that tool. The return button shows
''' MainConsole before closing this form.
''' </summary>
Public Class Defrag

    ''' <summary>
    ''' Shows MainConsole before closing this form, so the console is on screen by the time this
    ''' form goes away.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        MainConsole.Show()
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Any launch failure, not only a missing file, lands in this catch and shows the
            ' not-installed warning.
            System.Diagnostics.Process.Start("C:\Program Files\PageDefrag\pagedfrg.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find PageDefrag")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' This follows the PageDefrag button's pattern: the path is fixed, and any failure
            ' ends in the warning titled for MyDefrag.
            System.Diagnostics.Process.Start("C:\Program Files\MyDefrag\MyDefragGUI.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find MyDefrag")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' A Defraggler installed anywhere but this exact path also lands in the catch and
            ' shows the warning.
            System.Diagnostics.Process.Start("C:\Program Files\Defraggler\Defraggler.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbCrLf & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Defraggler")
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Show leaves this form open beside the info form, unlike Button17, which closes it.
        Info_Defragmentation.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Info_Optimization.Show()
    End Sub
End Class
