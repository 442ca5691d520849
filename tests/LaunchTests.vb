''' <summary>
''' Tests that a launch button either starts its program or reports it missing. PlaceStandin copies
''' the file from the stubs folder to the path, and StandinRuns reads back what was logged. Dispose
''' deletes the copied file after each test, so a failed test leaves nothing behind.
''' </summary>
Public Class LaunchTests
    Implements IDisposable

    Private Const CCleanerPath As String = "C:\Program Files\CCleaner\CCleaner.exe"

    Sub Dispose() Implements IDisposable.Dispose
        PlaceStandin(CCleanerPath, False)
    End Sub

    <Fact>
    Sub MenuButtonStartsItsProgramOrSaysItIsMissing()
        Dim tasks As New CommonTasks()
        tasks.Show()
        PlaceStandin(CCleanerPath, True)
        ClearStandinLog()
        ' An empty list means no modal window, so no warning box opened. The log then holds one
        ' line: the path without its drive and with forward slashes, followed by a space.
        Assert.Empty(ClickThrough(Sub() tasks.Button5.PerformClick()))
        Assert.Equal({"/Program Files/CCleaner/CCleaner.exe "}, StandinRuns())

        PlaceStandin(CCleanerPath, False)
        ClearStandinLog()
        Dim messages As List(Of String) = ClickThrough(Sub() tasks.Button5.PerformClick())
        Assert.Single(messages)
        Assert.EndsWith("cannot find CCleaner", messages(0))
        Assert.Empty(StandinRuns())
        tasks.Close()
    End Sub

    <Fact>
    Sub AntiVirusStartsItsProgramAndOpensItsInfoPage()
        Const AvgPath As String = "C:\Program Files\AVG\AVG8\avgui.exe"
        Dim antiVirus As New AntiVirus()
        antiVirus.Show()
        PlaceStandin(AvgPath, True)
        ClearStandinLog()
        Try
            Assert.Empty(ClickThrough(Sub() antiVirus.Button1.PerformClick()))
            Assert.Equal({"/Program Files/AVG/AVG8/avgui.exe "}, StandinRuns())
        Finally
            PlaceStandin(AvgPath, False)
        End Try
        antiVirus.Button5.PerformClick()
        ' This is the same default instance that Button5 showed.
        Assert.True(WindowsApplication1.My.MyProject.Forms.Info_AVG.Visible)
        WindowsApplication1.My.MyProject.Forms.Info_AVG.Close()
        antiVirus.Close()
    End Sub
End Class
