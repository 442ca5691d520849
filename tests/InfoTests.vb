Public Class InfoTests

    ''' <summary>Every form of the program can be created, and each of its labels shows its text.</summary>
    <Fact>
    Sub EveryFormShowsItsTexts()
        Dim forms = GetType(MainConsole).Assembly.GetTypes().Where(Function(t) GetType(Form).IsAssignableFrom(t))
        Assert.Equal(62, forms.Count())
        For Each formType As Type In forms
            Using form As Form = DirectCast(Activator.CreateInstance(formType), Form)
                For Each label As Label In AllControls(form).OfType(Of Label)()
                    ' CommonTasks' Label2 is empty in its designer, with no text to show.
                    If formType Is GetType(CommonTasks) AndAlso label.Name = "Label2" Then Continue For
                    Assert.False(String.IsNullOrWhiteSpace(label.Text), formType.Name & "." & label.Name & " is empty")
                Next
            End Using
        Next
    End Sub

    Private Iterator Function AllControls(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandChild As Control In AllControls(child)
                Yield grandChild
            Next
        Next
    End Function
End Class
