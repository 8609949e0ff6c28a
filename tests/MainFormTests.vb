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
End Class
