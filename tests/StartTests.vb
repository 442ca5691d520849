Imports WindowsApplication1.My

''' <summary>
''' Drives the application through its own start-up path and through button clicks, checking which
''' forms open, hide and get disposed. The nested StartUp subclass calls the protected
''' OnCreateMainForm, so a test can get the form the application would show first. The navigation
''' test uses the shared MyProject.Forms default instances, so the console it asserts on is the
''' instance the menus are expected to reveal again.
''' </summary>
Public Class StartTests

    ''' <summary>Exposes the main form that the program's own start-up code creates.</summary>
    Private Class StartUp
        Inherits MyApplication
        ''' <summary>
        ''' Public wrapper that lets the test reach the protected OnCreateMainForm and the MainForm
        ''' it sets.
        ''' </summary>
        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub StartOpensMainConsoleWithItsButtons()
        Dim main As Form = New StartUp().CreateMainForm()
        Assert.IsType(Of MainConsole)(main)
        main.Show()
        Assert.True(main.Visible)
        Assert.Equal("Main Console", main.Text)
        Dim console As MainConsole = DirectCast(main, MainConsole)
        ' Nine is the number of info pages the last test expects the group box buttons to open.
        Assert.Equal(9, console.GroupBox1.Controls.Count)
        main.Close()
    End Sub

    <Fact>
    Sub MenusOpenFromTheConsoleAndComeBack()
        Dim console As MainConsole = MyProject.Forms.MainConsole
        console.Show()
        console.Button1.PerformClick()
        Dim tasks As CommonTasks = MyProject.Forms.CommonTasks
        Assert.True(tasks.Visible)
        Assert.False(console.Visible)
        tasks.Button14.PerformClick()
        Assert.True(console.Visible)
        Assert.True(tasks.IsDisposed)

        ' Security's "Anti-Virus" leads to AntiVirus, whose "Main Console" comes back too.
        console.Button2.PerformClick()
        ' This click is on the default Security instance, which assumes Button2 showed that same
        ' instance.
        MyProject.Forms.Security.Button9.PerformClick()
        Dim antiVirus As AntiVirus = MyProject.Forms.AntiVirus
        Assert.True(antiVirus.Visible)
        antiVirus.Button9.PerformClick()
        Assert.True(console.Visible)
        Assert.True(antiVirus.IsDisposed)
        console.Close()
    End Sub

    <Fact>
    Sub ConsoleInfoButtonsOpenTheirPages()
        Dim console As New MainConsole()
        console.Show()
        For Each button As Button In console.GroupBox1.Controls
            button.PerformClick()
        Next
        ' Matching titles that begin with "What is" leaves out the console. Sorting both sides
        ' makes the check independent of click order.
        Dim pages As String() = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text.StartsWith("What is")).Select(Function(f) f.Name).ToArray()
        Assert.Equal({"InfoCCleaner", "Info_Erunt", "InfoRevo", "InfoAutoRuns", "InfoWhatsRunning", "Info_ProcessExplorer", "Info_Ashampoo", "Info_Defraggler", "Info_PageDefrag"}.OrderBy(Function(n) n), pages.OrderBy(Function(n) n))
        ' ToList takes a copy first, because closing a form removes it from OpenForms during the
        ' loop.
        For Each page As Form In Application.OpenForms.Cast(Of Form).ToList()
            page.Close()
        Next
    End Sub
End Class
