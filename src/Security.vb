' Each button does one of three things: it starts an external tool from an absolute path under
' C:\Program Files, it opens an information form, or it switches to another navigation form. Five
' of the launch handlers first test for a per-tool DontAskAgainN key under
' HKEY_CURRENT_USER\Software. When that key is missing, they show the matching Reminder form as a
' modal dialog, and only then start the process. Every launch wraps Process.Start in a Try, so a
' missing executable gives a warning box instead of an unhandled exception. The handlers share no
' state.
Imports Microsoft.Win32

Public Class Security

    ''' <summary>
    ''' This tool starts without any reminder check, unlike the handlers that look up a DontAskAgain
    ''' key.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            System.Diagnostics.Process.Start("C:\Program Files\BillP Studios\WinPatrol\WinPatrol.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find WinPatrol")
        End Try
    End Sub

    Private Sub ThreatFire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThreatFire.Click
        ' Only whether the key exists matters, and no value is read from it. OpenSubKey returns
        ' Nothing when the key is absent. For example, with no Software\DontAskAgain5 key,
        ' Reminder5 is shown before the launch.
        Dim MyKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\DontAskAgain5")
        If MyKey Is Nothing Then
            ' ShowDialog blocks, so the launch below waits until the reminder closes. The dialog
            ' result is not checked, so the launch goes ahead however the reminder was closed.
            Reminder5.ShowDialog()
        Else
            ' The key was opened only to test for it, so its handle is released at once.
            MyKey.Close()
        End If
        Try
            System.Diagnostics.Process.Start("C:\Program Files\ThreatFire\TFGui.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find ThreatFire")
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The target form is shown before this one closes, so a window stays on screen during the
        ' switch.
        AntiVirus.Show()
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            System.Diagnostics.Process.Start("C:\Program Files\Secunia\PSI (RC4)\psi.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Secunia PSI")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This follows the same pattern as the other reminder handlers. The number in each key
        ' name matches its Reminder form: Button8 uses 1, Button7 uses 2, Button1 uses 3, Button2
        ' uses 4 and ThreatFire uses 5.
        Dim MyKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\DontAskAgain4")
        If MyKey Is Nothing Then
            Reminder4.ShowDialog()
        Else
            MyKey.Close()
        End If
        Try
            System.Diagnostics.Process.Start("C:\Program Files\SpywareBlaster\spywareblaster.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find SpywareBlaster")
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim MyKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\DontAskAgain2")
        If MyKey Is Nothing Then
            Reminder2.ShowDialog()
        Else
            MyKey.Close()
        End If
        Try
            System.Diagnostics.Process.Start("C:\Program Files\Lavasoft\Ad-Aware\Ad-Aware.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Ad-Aware")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim MyKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\DontAskAgain3")
        If MyKey Is Nothing Then
            Reminder3.ShowDialog()
        Else
            MyKey.Close()
        End If
        Try
            System.Diagnostics.Process.Start("C:\Program Files\a-squared Free\a2free.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find a-squared")
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' This goes back to the main form and then closes this one.
        MainConsole.Show()
        Me.Close()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Show is non-modal, so the information form opens beside this one. Clicking again calls
        ' Show on the same default form instance rather than making a new one.
        Info_WinPatrol.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        InfoThreatFire.Show()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Info_AntiVirus.Show()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Info_Secunia.Show()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Info_Malwarebytes.Show()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        InfoAdAware.Show()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Info_SuperAntiSpyware.Show()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        InfoSpyBlaster.Show()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Info_ZoneAlarm.Show()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Try
            ' The path is absolute, so an installation in any other folder or drive falls through
            ' to the Catch below.
            System.Diagnostics.Process.Start("C:\Program Files\Zone Labs\ZoneAlarm\zlclient.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find ZoneAlarm")
        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' If the key is missing, the reminder has not been turned off, so Reminder1 appears first.
        ' If the key exists, its handle is closed and the tool launches straight away.
        Dim MyKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\DontAskAgain1")
        If MyKey Is Nothing Then
            Reminder1.ShowDialog()
        Else
            MyKey.Close()
        End If
        Try
            System.Diagnostics.Process.Start("C:\Program Files\Malwarebytes' Anti-Malware\mbam.exe")
        Catch ex As Exception
            MsgBox("Program is either not installed or is installed in the wrong location." + vbCrLf + "View the AZFL 'Info' page for program information and download.", MsgBoxStyle.Exclamation, "AZFL cannot find Malwarebytes' Anti-Malware")
        End Try
    End Sub

    Private Sub Security_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
