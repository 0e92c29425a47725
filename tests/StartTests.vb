' The windows of one thread at a time: the tests share the program's forms.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub StartAsksForTheNameAndShowsItAsTheTitle()
        Dim main As Form = Nothing, title As String = Nothing
        RunProgram(Answer("Ada"), Sub(form)
                                      main = form
                                      title = form.Text
                                  End Sub)
        Assert.IsType(Of frmMain)(main)
        Assert.Equal("Ada", title)
    End Sub

    <Fact>
    Public Sub CancelledNamePromptLeavesTheTitleBlank()
        Using form = ShowMain(Nothing)
            Assert.True(form.Visible)
            Assert.Equal("", form.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindowAndEndsTheProgram()
        ' The last step, closing the window by hand, is reached only if Exit left it open.
        Assert.Equal(2, RunProgram(Answer("Ada"), Sub(main) Find(main, "btnExit").PerformClick(), Sub(main) main.Close()))
    End Sub
End Class
