<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's own handlers as a user's click would, and answers the modal windows
''' (MsgBox, ShowDialog) that a click opens.
''' </summary>
Module Helpers
    Public ReadOnly StubDir As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
    Public ReadOnly StandinLog As String = IO.Path.Combine(IO.Path.GetTempPath(), "standin-tests.log")

    Sub New()
        Environment.SetEnvironmentVariable("STANDIN_LOG", StandinLog)
    End Sub

    ''' <summary>Runs click; each modal window it opens is handed to answer (or closed), and its title returned.</summary>
    Function ClickThrough(click As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal AndAlso f.Visible Then
                                           seen.Add(f.Text)
                                           If answer Is Nothing Then f.Close() Else answer(f)
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            click()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Puts the program stand-in at the Mono form of a fixed Windows path, or removes it.</summary>
    Sub PlaceStandin(windowsPath As String, place As Boolean)
        Dim path As String = windowsPath.Substring(2).Replace("\", "/")
        If place Then
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
            IO.File.Copy(IO.Path.Combine(StubDir, "xdg-open"), path, True)
        ElseIf IO.File.Exists(path) Then
            IO.File.Delete(path)
        End If
    End Sub

    ''' <summary>Lines that the stand-ins have written since the log was last cleared.</summary>
    Function StandinRuns() As String()
        Threading.Thread.Sleep(500)
        If Not IO.File.Exists(StandinLog) Then Return New String() {}
        Return IO.File.ReadAllLines(StandinLog)
    End Function

    Sub ClearStandinLog()
        If IO.File.Exists(StandinLog) Then IO.File.Delete(StandinLog)
    End Sub
End Module
