' A text-cleanup form: it strips line breaks, blank lines and tabs from the source box, or wraps
' each line in a tag typed in cbbTag, and shows the output in ResultTextBox. The working text
' lives in the shared string vMod.goText. Each step reads it and writes its output back, so
' repeated clicks build on the previous result until the source box is edited again. The combined
' buttons run the single steps in a fixed order by raising their Click events.
Imports System.Text

Public Class MainForm

    Private Sub btnJG_Click(sender As Object, e As EventArgs) Handles btnJG.Click
        If SourceTextBox.Text = "" Then Exit Sub
        ' btnNline rebuilds its output from SourceTextBox.Lines rather than from goText, so it
        ' replaces what btncspace just produced. After this call and btnUnview, the text is the
        ' non-blank source lines, each ending in CrLf, with their tabs removed.
        btncspace.PerformClick()
        btnNline.PerformClick()
        btnUnview.PerformClick()
        ResultTextBox.Text = Replace(vMod.goText, vbCrLf & vbTab, "")
        vMod.goText = ResultTextBox.Text
    End Sub

    Private Sub btncspace_Click(sender As Object, e As EventArgs) Handles btncspace.Click
        If SourceTextBox.Text = "" Then Exit Sub
        ResultTextBox.Text = Replace(vMod.goText, vbCrLf, "") 'Replace要新建變數，不能改變原始值
        vMod.goText = ResultTextBox.Text
    End Sub

    Private Sub btnNline_Click(sender As Object, e As EventArgs) Handles btnNline.Click
        If SourceTextBox.Text = "" Then Exit Sub
        Dim sb As New StringBuilder
        Dim i As Integer
        For i = 0 To SourceTextBox.Lines.Length - 1
            ' Trim is used only for this test, so lines holding only spaces or tabs are dropped.
            ' Kept lines are appended untrimmed, and each one gets a CrLf, the last one too.
            If SourceTextBox.Lines(i).Trim <> "" Then
                sb.Append(SourceTextBox.Lines(i) & vbCrLf)
            End If
        Next

        ResultTextBox.Text = sb.ToString
        vMod.goText = ResultTextBox.Text
    End Sub

    Private Sub btnUnview_Click(sender As Object, e As EventArgs) Handles btnUnview.Click
        If SourceTextBox.Text = "" Then Exit Sub
        ResultTextBox.Text = Replace(vMod.goText, vbTab, "")
        vMod.goText = ResultTextBox.Text
    End Sub


    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This seeds the working text with whatever the source box holds at startup. Without it,
        ' the first step would run on an empty goText.
        vMod.goText = SourceTextBox.Text
        SourceTextBox.Select(0, 0)
        Me.TopMost = True
    End Sub


    Private Sub SourceTextBox_TextChanged(sender As Object, e As EventArgs) Handles SourceTextBox.TextChanged
        ' Any edit to the source box resets the working text, which ends the chaining of earlier
        ' results.
        vMod.goText = SourceTextBox.Text
    End Sub

    Private Sub btnAddP_Click(sender As Object, e As EventArgs) Handles btnAddP.Click
        If SourceTextBox.Text = "" Then Exit Sub
        Dim tmpTagHead As String
        Dim tmpTagEnd As String
        Dim tagHeadLength As Integer
        Dim tagName As String

        tagName = cbbTag.Text
        tmpTagHead = "<" & tagName & ">"
        tmpTagEnd = "</" & tagName & ">"
        ' The opening tag is the name plus "<" and ">": tag "1" gives "<1>", of length 3.
        tagHeadLength = Len(tagName)
        tagHeadLength = tagHeadLength + 2

        ' After these three steps, every kept line ends in CrLf, so the replacement below leaves
        ' exactly one trailing open tag.
        btncspace.PerformClick()
        btnNline.PerformClick()
        btnUnview.PerformClick()

        ' If every source line was blank, goText is empty here. Len minus tagHeadLength would then
        ' be negative, and Mid would throw on a negative length.
        If vMod.goText = "" Then Exit Sub
        ' Each CrLf becomes the close tag, a CrLf, then the open tag.
        ResultTextBox.Text = Replace(vMod.goText, vbCrLf, tmpTagEnd & vbCrLf & tmpTagHead)
        vMod.goText = ResultTextBox.Text

        ' Drops the last tagHeadLength characters, the open tag after the last CrLf.
        vMod.goText = tmpTagHead & Mid(vMod.goText, 1, Len(vMod.goText) - tagHeadLength)
        ResultTextBox.Text = vMod.goText
    End Sub

    Private Sub tsbNew_Click(sender As Object, e As EventArgs) Handles tsbNew.Click
        SourceTextBox.Text = ""
    End Sub

    Private Sub tsbCopy_Click(sender As Object, e As EventArgs) Handles tsbCopy.Click
        SourceTextBox.Copy()
    End Sub

    Private Sub tsbPaste_Click(sender As Object, e As EventArgs) Handles tsbPaste.Click
        SourceTextBox.Paste()
    End Sub

    Private Sub tsbSAll_Click(sender As Object, e As EventArgs) Handles tsbSAll.Click
        SourceTextBox.SelectAll()
    End Sub

    Private Sub CutButton_Click(sender As Object, e As EventArgs) Handles CutButton.Click
        SourceTextBox.Cut()
    End Sub

    Private Sub tsbBackspace_Click(sender As Object, e As EventArgs) Handles tsbBackspace.Click
        ' SendKeys sends the keystroke to whichever control has keyboard focus, not to a named
        ' box.
        Windows.Forms.SendKeys.Send("{BACKSPACE}")
    End Sub

    Private Sub tsbSpace_Click(sender As Object, e As EventArgs) Handles tsbSpace.Click
        Windows.Forms.SendKeys.Send(" ")
    End Sub

    Private Sub tsbEnter_Click(sender As Object, e As EventArgs) Handles tsbEnter.Click
        Windows.Forms.SendKeys.Send("{ENTER}")
    End Sub

    Private Sub tsbMosttop_Click(sender As Object, e As EventArgs) Handles tsbMosttop.Click
        Windows.Forms.SendKeys.Send("{HOME}{HOME}")
    End Sub

    Private Sub tsbMostend_Click(sender As Object, e As EventArgs) Handles tsbMostend.Click
        Windows.Forms.SendKeys.Send("{END}{END}")
    End Sub

    Private Sub tsbDel_Click(sender As Object, e As EventArgs) Handles tsbDel.Click
        Windows.Forms.SendKeys.Send("{DEL}")
    End Sub

    Private Sub tsbTop_Click(sender As Object, e As EventArgs) Handles tsbTop.Click
        ' The button's checked state and the window's always-on-top flag are kept equal by copying
        ' one to the other.
        Me.tsbTop.Checked = Not Me.tsbTop.Checked
        Me.TopMost = Me.tsbTop.Checked
    End Sub

    Private Sub tsbCopyall_Click(sender As Object, e As EventArgs) Handles tsbCopyall.Click
        SourceTextBox.SelectAll()
        SourceTextBox.Copy()
        ' Setting the length to zero removes the highlight, and the copied text stays on the
        ' clipboard.
        SourceTextBox.SelectionLength = 0
    End Sub

    Private Sub btnCopyA_Click(sender As Object, e As EventArgs) Handles btnCopyA.Click
        ResultTextBox.SelectAll()
        ResultTextBox.Copy()
        ResultTextBox.SelectionLength = 0
    End Sub

    Private Sub lblAbout_Click(sender As Object, e As EventArgs) Handles lblAbout.Click
        ' Process.Start passes the address to the shell, which opens it with the default handler.
        System.Diagnostics.Process.Start("http://www.textworks.example/")
    End Sub
End Class
