' Launches external cleanup, anti-malware and registry tools from fixed Program Files paths, and
' moves between this form and other forms. Each launcher calls Process.Start inside Try, and on
' any exception shows the same not-installed message with the tool's name in the title. Three
' anti-malware buttons first check for a key under HKEY_CURRENT_USER. When that key is absent they
' show a reminder dialog modally, so the tool starts only after the dialog closes. Navigation
' buttons show another form; most of them then close this one.
Imports Microsoft.Win32
Public Class CommonTasks

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            Process.Start("C:\Program Files\CCleaner\CCleaner.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find CCleaner")
        End Try
    End Sub
    ''' <summary>
    ''' Only the existence of the DontAskAgain1 key matters; no value inside it is read. OpenSubKey
    ''' returns Nothing when the key is missing, and that case shows Reminder1 through ShowDialog,
    ''' which blocks until the dialog closes. When the key exists it is closed at once to release
    ''' the handle, and the launch goes ahead with no reminder.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim OpenOrMake As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\DontAskAgain1")

        If OpenOrMake Is Nothing Then
            Reminder1.ShowDialog()
        Else
            OpenOrMake.Close()
        End If
        Try
            ' A missing executable makes Process.Start throw, and the Catch turns any such failure
            ' into a message box instead of an unhandled error. For example, if mbam.exe is absent
            ' from that folder, the user sees the box titled "AZFL cannot find Malwarebytes'
            ' Anti-Malware".
            Process.Start("C:\Program Files\Malwarebytes' Anti-Malware\mbam.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Malwarebytes' Anti-Malware")
        End Try
    End Sub
    ''' <summary>
    ''' The key and reminder numbers do not follow the button number. Button6 pairs with
    ''' DontAskAgain3 and Reminder3, while Button7 pairs with DontAskAgain2 and Reminder2, so match
    ''' them by key when changing either handler.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim OpenOrMake As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\DontAskAgain3")

        If OpenOrMake Is Nothing Then
            Reminder3.ShowDialog()
        Else
            OpenOrMake.Close()
        End If
        ' The reminder check above finishes before this Try, so the launch happens whether or not
        ' the dialog was shown.
        Try
            Process.Start("C:\Program Files\a-squared Free\a2free.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find a-squared")
        End Try
    End Sub
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim OpenOrMake As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\DontAskAgain2")

        If OpenOrMake Is Nothing Then
            Reminder2.ShowDialog()
        Else
            OpenOrMake.Close()
        End If
        Try
            Process.Start("C:\Program Files\Lavasoft\Ad-Aware\Ad-Aware.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Ad-Aware")
        End Try
    End Sub

    ''' <summary>
    ''' This button opens the same CCleaner path as CleanRegCC, so moving that install location
    ''' means editing every handler that holds the string.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            Process.Start("C:\Program Files\CCleaner\CCleaner.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find CCleaner")
        End Try
    End Sub


    Private Sub Button1_Click_3(ByVal sender As Object, ByVal e As System.EventArgs)
        MainConsole.Show()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MainConsole.Show()
    End Sub


    ''' <summary>
    ''' The ERUNT folder here is the one OptimizeReg also depends on.
    ''' </summary>
    Private Sub BackupReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupReg.Click
        Try
            Process.Start("C:\Program Files\ERUNT\ERUNT.EXE")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find ERUNT")
        End Try
    End Sub
    ''' <summary>
    ''' Opens the same CCleaner executable as the System Cleanup button.
    ''' </summary>
    Private Sub CleanRegCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanRegCC.Click
        Try
            Process.Start("C:\Program Files\CCleaner\CCleaner.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find CCleaner")
        End Try
    End Sub
    ''' <summary>
    ''' Button19 opens the same executable, so keep the two paths in step.
    ''' </summary>
    Private Sub CleanRegEu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanRegEu.Click
        Try
            Process.Start("C:\Program Files\Eusing Free Registry Cleaner\Regcleaner.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Eusing Free Registry Cleaner")
        End Try
    End Sub
    ''' <summary>
    ''' It expects NTREGOPT in the same folder that BackupReg uses for ERUNT.
    ''' </summary>
    Private Sub OptimizeReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptimizeReg.Click
        Try
            ' The message title names NTREGOPT rather than ERUNT, so the user can tell which of
            ' the two tools in the shared folder is missing.
            Process.Start("C:\Program Files\ERUNT\NTREGOPT.EXE")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find NTREGOPT")
        End Try
    End Sub

    ''' <summary>
    ''' Button9 is on the Virus Scan page. The antivirus form is shown before this form closes.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        AntiVirus.Show()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Button14 through Button17 all run the same two steps, showing MainConsole and then closing
    ''' this form. Any change to how the user returns to the main console has to be repeated in all
    ''' four.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        MainConsole.Show()
        Me.Close()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        MainConsole.Show()
        Me.Close()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        MainConsole.Show()
        Me.Close()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        MainConsole.Show()
        Me.Close()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Info_Registry opens alongside this form without closing it, unlike the MainConsole
        ' buttons.
        Info_Registry.Show()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Try
            ' If this path drifts from the one in CleanRegEu, the two buttons would report
            ' different results for the same install.
            Process.Start("C:\Program Files\Eusing Free Registry Cleaner\Regcleaner.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." & vbNewLine & "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Eusing Free Registry Cleaner")
        End Try
    End Sub
    Private Sub CommonTasks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SysCleanPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SysCleanPage.Click

    End Sub

    Private Sub SpyMalPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpyMalPage.Click

    End Sub

    ''' <summary>
    ''' Button4's Click event is wired to this method, so pressing Button4 opens the malware info
    ''' form without closing this one.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Show is non-modal, so both forms stay usable at the same time.
        Info_Malware.Show()
    End Sub


End Class
