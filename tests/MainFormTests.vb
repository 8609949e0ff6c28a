''' <summary>
''' Each job of 文本加工 through MainForm as the program starts it: created, shown, its messages processed.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own form,
    ''' and Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly Form As New 文本加工.MainForm

    ''' <summary>
    ''' Show raises the form's start-up events and DoEvents processes the queued messages, so each
    ''' test starts from the state the program shows at launch.
    ''' </summary>
    Public Sub New()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
    End Sub

    ''' <summary>
    ''' Setting the source text comes before the click, so the processing button sees the new text.
    ''' PerformClick runs the handler before returning, so the result text can be read at once.
    ''' </summary>
    Private Function Result(source As String, button As Button) As String
        Form.SourceTextBox.Text = source
        button.PerformClick()
        Return Form.ResultTextBox.Text
    End Function

    ''' <summary>
    ''' Unlike Result, this pumps messages after the click, so the effect of the key on the focused
    ''' box is visible before the assertions.
    ''' </summary>
    Private Sub Press(key As ToolStripButton)
        key.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub StartOpensOnTopWithTheStartingTextAndTheCaretAtItsStart()
        ' The expected starting text is read from MainForm's resources under "tb1.Text". NotEmpty
        ' keeps the comparison below from passing on an empty box.
        Dim startText = New ComponentModel.ComponentResourceManager(GetType(文本加工.MainForm)).GetString("tb1.Text")
        Assert.NotEmpty(startText)
        Assert.Equal("文本加工", Form.Text)
        Assert.Equal(startText, Form.SourceTextBox.Text)
        Assert.Equal(0, Form.SourceTextBox.SelectionStart)
        Assert.Equal(0, Form.SourceTextBox.SelectionLength)
        Assert.True(Form.tsbTop.Checked)
        Assert.True(Form.TopMost)
    End Sub

    <Fact>
    Public Sub ProcessAllKeepsTheNonBlankLinesWithoutTabsEachEndingInCrLf()
        ' The tab is dropped, the "  " line counts as blank and is removed, and the last line
        ' still gets a CrLf.
        Assert.Equal("第一行A" & vbCrLf & "second" & vbCrLf, Result("第一行" & vbTab & "A" & vbCrLf & "  " & vbCrLf & "second", Form.btnJG))
    End Sub

    <Fact>
    Public Sub RemoveLineBreaksJoinsTheLines()
        Assert.Equal("abc", Result("a" & vbCrLf & "b" & vbCrLf & "c", Form.btncspace))
    End Sub

    <Fact>
    Public Sub RemoveBlankLinesKeepsTheOtherLinesUntrimmedEachEndingInCrLf()
        ' The tab-only line also counts as blank, while the leading space of " a" survives.
        Assert.Equal(" a" & vbCrLf & "b" & vbCrLf, Result(" a" & vbCrLf & vbTab & vbCrLf & vbCrLf & "b", Form.btnNline))
    End Sub

    <Fact>
    Public Sub RemoveTabsKeepsTheLineBreaks()
        Assert.Equal("ab" & vbCrLf & "c", Result("a" & vbTab & "b" & vbCrLf & vbTab & "c", Form.btnUnview))
    End Sub

    <Fact>
    Public Sub TagEachLineWrapsEveryNonBlankLineWithoutTabs()
        Form.cbbTag.Text = "p"
        Assert.Equal("<p>第一行A</p>" & vbCrLf & "<p>second line</p>" & vbCrLf,
                     Result("第一行" & vbTab & "A" & vbCrLf & vbCrLf & "second line", Form.btnAddP))
    End Sub

    <Fact>
    Public Sub TagEachLineLeavesTheResultEmptyWhenEveryLineIsBlank()
        ' Both lines are whitespace only, so nothing is written.
        Assert.Equal("", Result("  " & vbCrLf & vbTab, Form.btnAddP))
    End Sub

    <Fact>
    Public Sub CopyResultPutsTheWholeResultOnTheClipboard()
        Form.ResultTextBox.Text = "x" & vbCrLf & "y"
        Form.btnCopyA.PerformClick()
        Assert.Equal("x" & vbCrLf & "y", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ToolbarEditsTheSource()
        Dim box = Form.SourceTextBox
        box.Text = "abc" & vbCrLf & "d"
        box.Select(0, 1)
        Form.tsbCopy.PerformClick()
        Assert.Equal("a", Clipboard.GetText())
        ' After copying "a", cutting the selected "b" leaves "ac" & vbCrLf & "d". Pasting at index
        ' 2 then puts "b" back after "c".
        box.Select(1, 1)
        Form.CutButton.PerformClick()
        Assert.Equal("b", Clipboard.GetText())
        Assert.Equal("ac" & vbCrLf & "d", box.Text)
        box.Select(2, 0)
        Form.tsbPaste.PerformClick()
        Assert.Equal("acb" & vbCrLf & "d", box.Text)
        Form.tsbSAll.PerformClick()
        Assert.Equal(box.Text, box.SelectedText)
        Form.tsbCopyall.PerformClick()
        Assert.Equal(box.Text, Clipboard.GetText())
        ' Copying all leaves no selection behind, unlike select-all.
        Assert.Equal(0, box.SelectionLength)
        Form.tsbNew.PerformClick()
        Assert.Equal("", box.Text)
    End Sub

    <Fact>
    Public Sub OnScreenKeysReachTheFocusedSourceBox()
        Dim box = Form.SourceTextBox
        box.Text = "ab"
        box.Focus()
        ' The caret sits between "a" and "b". Space inserts there and backspace removes it again.
        ' The end key moves the caret to 2, the length of "ab", and Enter then appends
        ' Environment.NewLine.
        box.Select(1, 0)
        Press(Form.tsbSpace)
        Assert.Equal("a b", box.Text)
        Press(Form.tsbBackspace)
        Assert.Equal("ab", box.Text)
        Press(Form.tsbMosttop)
        Assert.Equal(0, box.SelectionStart)
        Press(Form.tsbMostend)
        Assert.Equal(2, box.SelectionStart)
        Press(Form.tsbEnter)
        Assert.Equal("ab" & Environment.NewLine, box.Text)
    End Sub

    <Fact>
    Public Sub KeepOnTopTogglesItsCheckAndTheWindowsTopMost()
        Form.tsbTop.PerformClick()
        Assert.False(Form.tsbTop.Checked)
        Assert.False(Form.TopMost)
        Form.tsbTop.PerformClick()
        Assert.True(Form.tsbTop.Checked)
        Assert.True(Form.TopMost)
    End Sub

    <Fact>
    Public Sub EveryProcessingButtonLeavesTheResultAloneWhileTheSourceIsEmpty()
        For Each button In {Form.btnJG, Form.btncspace, Form.btnNline, Form.btnUnview, Form.btnAddP}
            ' The result box is refilled before each button, so each of the five is checked on its
            ' own.
            Form.ResultTextBox.Text = "kept"
            Assert.Equal("kept", Result("", button))
        Next
    End Sub

    <Fact>
    Public Sub AStepWorksOnThePreviousStepsOutputAndEditingTheSourceStartsOver()
        ' Removing line breaks keeps the tab. The following click then works on that output,
        ' giving "abc". Setting a new source makes the next step work on the source again.
        Assert.Equal("a" & vbTab & "bc", Result("a" & vbTab & "b" & vbCrLf & "c", Form.btncspace))
        Form.btnUnview.PerformClick()
        Assert.Equal("abc", Form.ResultTextBox.Text)
        Assert.Equal("de" & vbCrLf & "f", Result("d" & vbTab & "e" & vbCrLf & "f", Form.btnUnview))
    End Sub
End Class
