''' <summary>
''' Tests drive Form1 only through its named controls. Computed shows the form, fills five inputs
''' and clicks Button1, and every test starts from that computed state. The tests then check the two
''' results, a second form appearing on an empty input while the results stay, and Button2 clearing
''' everything. Each test closes its form at the end.
''' </summary>
Public Class Form1Tests

    ' PerformClick does nothing on a form that is not shown.
    Private Shared Function Computed() As Form1
        Dim f As New Form1
        f.Show()
        f.Controls("depth0").Text = "50"
        f.Controls("wheight").Text = "3"
        f.Controls("period").Text = "10"
        f.Controls("slope").Text = "2"
        f.Controls("depthb").Text = "5"
        ' Inputs 50, 3, 10, 2 and 5 give the 67.64 and 4.29 that the tests below expect.
        CType(f.Controls("Button1"), Button).PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub ConfirmShowsSiteWaveLengthAndCriticalBreakerHeight()
        Dim f = Computed()
        Assert.Equal("67.64", f.Controls("lengthb").Text)
        Assert.Equal("4.29", f.Controls("criticalH").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ConfirmWithAnEmptyInputShowsAMessageAndKeepsTheResults()
        Dim f = Computed()
        f.Controls("slope").Text = ""
        ' The message box runs its own loop, where this timer finds and closes it.
        Dim shown As Form = Nothing
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    ' The newest open form is taken as the message box, and the
                                    ' test then checks that it is not Form1.
                                    shown = Application.OpenForms(Application.OpenForms.Count - 1)
                                    shown.Close()
                                End Sub
        ' The timer starts before the click because PerformClick does not return until the modal
        ' box is closed.
        closer.Start()
        CType(f.Controls("Button1"), Button).PerformClick()
        Assert.NotNull(shown)
        Assert.NotSame(f, shown)
        Assert.Equal("67.64", f.Controls("lengthb").Text)
        Assert.Equal("4.29", f.Controls("criticalH").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ReenterEmptiesEveryInputAndBothResults()
        Dim f = Computed()
        CType(f.Controls("Button2"), Button).PerformClick()
        For Each name In {"depth0", "wheight", "period", "slope", "depthb", "constA", "lengthb", "criticalH"}
            ' Trim lets a box that holds only whitespace count as empty.
            Assert.Equal("", f.Controls(name).Text.Trim())
        Next
        f.Close()
    End Sub

End Class
