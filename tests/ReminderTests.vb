''' <summary>
''' Tests the per-user DontAskAgain5 key. OK writes the key only when the box is ticked, and the
''' menu shows the reminder before launching until that key exists. The constructor deletes the key
''' so each test starts without it, and Dispose puts it back or removes it to match what was found.
''' </summary>
Public Class ReminderTests
    Implements IDisposable

    Private Const Key As String = "Software\DontAskAgain5"
    ''' <summary>
    ''' This is evaluated before the constructor body deletes the key, since field initializers run
    ''' first.
    ''' </summary>
    Private ReadOnly keyWasThere As Boolean = Registry.CurrentUser.OpenSubKey(Key) IsNot Nothing

    Sub New()
        Registry.CurrentUser.DeleteSubKey(Key, False)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        If keyWasThere Then Registry.CurrentUser.CreateSubKey(Key) Else Registry.CurrentUser.DeleteSubKey(Key, False)
        PlaceStandin(ThreatFirePath, False)
    End Sub

    Private Const ThreatFirePath As String = "C:\Program Files\ThreatFire\TFGui.exe"

    <Fact>
    Sub OkCreatesTheKeyOnlyWhenTheBoxIsChecked()
        Dim reminder As New Reminder5()
        reminder.Show()
        reminder.Button1.PerformClick()
        ' With the box unticked, Button1 only closes the form, so the key must still be absent.
        Assert.Null(Registry.CurrentUser.OpenSubKey(Key))

        reminder = New Reminder5()
        reminder.Show()
        reminder.CheckBox1.Checked = True
        reminder.Button1.PerformClick()
        Assert.NotNull(Registry.CurrentUser.OpenSubKey(Key))
        Assert.True(reminder.IsDisposed)
    End Sub

    <Fact>
    Sub ReminderComesFirstUntilDontRemindMeAgain()
        PlaceStandin(ThreatFirePath, True)
        ClearStandinLog()
        Dim security As New Security()
        security.Show()
        Dim tickAndOk As Action(Of Form) = Sub(f)
                                                Dim reminder As Reminder5 = DirectCast(f, Reminder5)
                                                reminder.CheckBox1.Checked = True
                                                reminder.Button1.PerformClick()
                                            End Sub
        ' The test expects exactly one modal window, the reminder, and then one program start
        ' after tickAndOk answers it.
        Dim first As List(Of String) = ClickThrough(Sub() security.ThreatFire.PerformClick(), tickAndOk)
        Assert.Equal({"Update first"}, first)
        Assert.Single(StandinRuns())

        ' With the key now present, no window opens. The log was not cleared, so it grows to two
        ' lines.
        Dim second As List(Of String) = ClickThrough(Sub() security.ThreatFire.PerformClick())
        Assert.Empty(second)
        Assert.Equal(2, StandinRuns().Length)
        security.Close()
    End Sub
End Class
