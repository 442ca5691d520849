''' <summary>
''' Menu of antivirus programs. Each launch button starts its program from one fixed path, and the
''' "?" beside it opens that program's info page.
''' </summary>
Public Class AntiVirus

    ''' <summary>
    ''' Launch buttons 1 to 4 share one pattern. Process.Start hands the fixed path to the shell and
    ''' returns without waiting, and any exception it throws, such as for a missing file, becomes a
    ''' warning box. Unlike the locator windows, this menu stays open whether or not the launch
    ''' succeeds.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            System.Diagnostics.Process.Start("C:\Program Files\AVG\AVG8\avgui.exe")
        Catch ex As Exception
            ' The message text is the same for all four launch buttons. Only the title names the
            ' missing program, so the four failures can be told apart by title alone.
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find AVG")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            System.Diagnostics.Process.Start("C:\Program Files\Alwil Software\Avast4\ashAvast.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find avast! 4")
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            System.Diagnostics.Process.Start("C:\Program Files\AVAST Software\Avast\AvastUI.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find avast! 5")
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            System.Diagnostics.Process.Start("C:\Program Files\Avira\AntiVir Desktop\avcenter.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Avira AntiVir")
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Buttons 5 to 8 show each info form's default instance, so a repeated click brings up the
        ' same page rather than a second copy. The menu itself stays open.
        Info_AVG.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        InfoAvast.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Info_Avast5.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Info_Avira.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The console is shown before this menu closes, bringing the hidden main form back into
        ' view. Close then disposes this menu instead of merely hiding it.
        MainConsole.Show()
        Me.Close()
    End Sub
End Class
