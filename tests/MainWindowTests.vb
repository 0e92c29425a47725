''' <summary>
''' Checks the main window's behaviour through its controls: each test opens it with ShowMain,
''' reaches controls by name with Find, and types keys with Press, which reports whether the key was
''' blocked and which message box appeared.
''' </summary>
Public Class MainWindowTests
    <Theory>
    <InlineData("radLetters", "Only letters can be entered.", "AZaz" & ControlChars.Back, "@[`{09é ")>
    <InlineData("radNumbers", "Only numbers can be entered.", "09" & ControlChars.Back, "/:-.a ")>
    <InlineData("radCharacters", "Only characters can be entered.", "!/:@[`{~" & ControlChars.Back, " 09AZaz" & ChrW(127))>
    <InlineData("radEverything", Nothing, "aZ09!~ é" & ControlChars.Back & ChrW(127), "")>
    <InlineData(Nothing, "No content allowed. Please make a selection first.", "", "a1!" & ControlChars.Back)>
    Public Sub OptionFiltersTheKeysTyped(optionName As String, message As String, accepted As String, rejected As String)
        Using form = ShowMain()
            ' With optionName Nothing, no option is checked, so every key, backspace included,
            ' must be blocked with the prompt to choose one.
            If optionName IsNot Nothing Then Find(form, optionName).Checked = True
            For Each key In accepted
                Dim result = Press(form, key)
                ' The key sits in both tuples so a failure names it; accepted keys must pass with
                ' no message box.
                Assert.Equal((key, False, CStr(Nothing)), (key, result.Handled, result.Message))
            Next
            For Each key In rejected
                Dim result = Press(form, key)
                Assert.Equal((key, True, message), (key, result.Handled, result.Message))
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("radLetters")>
    <InlineData("radNumbers")>
    <InlineData("radCharacters")>
    <InlineData("radEverything")>
    Public Sub ChoosingAnOptionClearsTheTextBoxAndFocusesIt(optionName As String)
        Using form = ShowMain()
            Dim input = Find(form, "txtInput")
            input.Text = "ab1!"
            ' Focus moves away first, so the Focused check shows that choosing the option brought
            ' it back.
            Find(form, "btnExit").Focus()
            Find(form, optionName).Checked = True
            Assert.Equal("", input.Text)
            Assert.True(input.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub ShowPictureShowsAndHidesThePicture()
        Using form = ShowMain()
            Dim showPicture = Find(form, "chkShowPic"), picture = Find(form, "picGhostBust")
            ' The picture starts hidden and follows the check box both ways.
            Assert.False(picture.Visible)
            showPicture.Checked = True
            Assert.True(picture.Visible)
            showPicture.Checked = False
            Assert.False(picture.Visible)
        End Using
    End Sub
End Class
