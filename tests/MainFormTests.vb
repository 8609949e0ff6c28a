''' <summary>
''' Each job of 文本加工 through MainForm as the program starts it: created, shown, its messages processed.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly Form As New 文本加工.MainForm

    Public Sub New()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
    End Sub

    Private Function Result(source As String, button As Button) As String
        Form.SourceTextBox.Text = source
        button.PerformClick()
        Return Form.ResultTextBox.Text
    End Function

    Private Sub Press(key As ToolStripButton)
        key.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub StartOpensOnTopWithTheStartingTextAndTheCaretAtItsStart()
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
    Public Sub RemoveBlankLinesKeepsTheOtherLinesUntrimmedEachEndingInCrLf()
        Assert.Equal(" a" & vbCrLf & "b" & vbCrLf, Result(" a" & vbCrLf & vbTab & vbCrLf & vbCrLf & "b", Form.btnNline))
    End Sub

    <Fact>
    Public Sub TagEachLineWrapsEveryNonBlankLineWithoutTabs()
        Form.cbbTag.Text = "p"
        Assert.Equal("<p>第一行A</p>" & vbCrLf & "<p>second line</p>" & vbCrLf,
                     Result("第一行" & vbTab & "A" & vbCrLf & vbCrLf & "second line", Form.btnAddP))
    End Sub

    <Fact>
    Public Sub TagEachLineLeavesTheResultEmptyWhenEveryLineIsBlank()
        Assert.Equal("", Result("  " & vbCrLf & vbTab, Form.btnAddP))
    End Sub

    <Fact>
    Public Sub OnScreenKeysReachTheFocusedSourceBox()
        Dim box = Form.SourceTextBox
        box.Text = "ab"
        box.Focus()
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
End Class
