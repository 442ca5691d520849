''' <summary>
''' Checks both outcomes of a locator's launch button. A missing program gives one warning box and
''' leaves the window visible. A program that is present is started once and the window closes.
''' </summary>
Public Class LocateTests
    Implements IDisposable

    Private Const ReturnilPath As String = "C:\Program Files\Returnil\Returnil.exe"

    Sub Dispose() Implements IDisposable.Dispose
        PlaceStandin(ReturnilPath, False)
    End Sub

    <Fact>
    Sub LaunchOfAMissingProgramKeepsTheWindowOpen()
        Dim locate As New Locate_Returnil()
        locate.Show()
        Dim messages As List(Of String) = ClickThrough(Sub() locate.Button1.PerformClick())
        Assert.Single(messages)
        Assert.EndsWith("cannot find Returnil", messages(0))
        Assert.True(locate.Visible)
        locate.Close()
    End Sub

    <Fact>
    Sub LaunchStartsTheProgramAndClosesTheWindow()
        Dim locate As New Locate_Returnil()
        locate.Show()
        PlaceStandin(ReturnilPath, True)
        ClearStandinLog()
        Assert.Empty(ClickThrough(Sub() locate.Button1.PerformClick()))
        Assert.Equal({"/Program Files/Returnil/Returnil.exe "}, StandinRuns())
        ' IsDisposed shows that Close ran, because a form shown modelessly is disposed when it is
        ' closed.
        Assert.True(locate.IsDisposed)
    End Sub
End Class
