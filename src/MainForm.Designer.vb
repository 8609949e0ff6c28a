<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form 重寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.SourceTextBox = New System.Windows.Forms.TextBox()
        Me.ResultTextBox = New System.Windows.Forms.TextBox()
        Me.btnJG = New System.Windows.Forms.Button()
        Me.btncspace = New System.Windows.Forms.Button()
        Me.btnNline = New System.Windows.Forms.Button()
        Me.btnUnview = New System.Windows.Forms.Button()
        Me.btnAddP = New System.Windows.Forms.Button()
        Me.ToolTipInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.cbbTag = New System.Windows.Forms.ComboBox()
        Me.MainToolStrip = New System.Windows.Forms.ToolStrip()
        Me.tsbNew = New System.Windows.Forms.ToolStripButton()
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton()
        Me.CutButton = New System.Windows.Forms.ToolStripButton()
        Me.tsbPaste = New System.Windows.Forms.ToolStripButton()
        Me.tsbSAll = New System.Windows.Forms.ToolStripButton()
        Me.tsbCopyall = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbBackspace = New System.Windows.Forms.ToolStripButton()
        Me.tsbSpace = New System.Windows.Forms.ToolStripButton()
        Me.tsbEnter = New System.Windows.Forms.ToolStripButton()
        Me.tsbMosttop = New System.Windows.Forms.ToolStripButton()
        Me.tsbMostend = New System.Windows.Forms.ToolStripButton()
        Me.tsbDel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbTop = New System.Windows.Forms.ToolStripButton()
        Me.lblAbout = New System.Windows.Forms.ToolStripLabel()
        Me.btnCopyA = New System.Windows.Forms.Button()
        Me.MainToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'SourceTextBox
        '
        Me.SourceTextBox.Font = New System.Drawing.Font(My.Resources.Resources.j人生使用者, 10.0!)
        Me.SourceTextBox.Location = New System.Drawing.Point(12, 31)
        Me.SourceTextBox.MaxLength = 1000000
        Me.SourceTextBox.Multiline = True
        Me.SourceTextBox.Name = "SourceTextBox"
        Me.SourceTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SourceTextBox.Size = New System.Drawing.Size(800, 262)
        Me.SourceTextBox.TabIndex = 0
        Me.SourceTextBox.Text = resources.GetString("tb1.Text")
        '
        'ResultTextBox
        '
        Me.ResultTextBox.Font = New System.Drawing.Font(My.Resources.Resources.j人生使用者, 10.0!)
        Me.ResultTextBox.Location = New System.Drawing.Point(12, 335)
        Me.ResultTextBox.Multiline = True
        Me.ResultTextBox.Name = "ResultTextBox"
        Me.ResultTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ResultTextBox.Size = New System.Drawing.Size(800, 217)
        Me.ResultTextBox.TabIndex = 1
        '
        'btnJG
        '
        Me.btnJG.Location = New System.Drawing.Point(12, 299)
        Me.btnJG.Name = "btnJG"
        Me.btnJG.Size = New System.Drawing.Size(88, 28)
        Me.btnJG.TabIndex = 2
        Me.btnJG.Text = "全部文本加工"
        Me.ToolTipInfo.SetToolTip(Me.btnJG, "包含 空格 空换行 TAB")
        Me.btnJG.UseVisualStyleBackColor = True
        '
        'btncspace
        '
        Me.btncspace.Location = New System.Drawing.Point(284, 302)
        Me.btncspace.Name = "btncspace"
        Me.btncspace.Size = New System.Drawing.Size(75, 23)
        Me.btncspace.TabIndex = 3
        Me.btncspace.Text = "空格--删除"
        Me.btncspace.UseVisualStyleBackColor = True
        '
        'btnNline
        '
        Me.btnNline.Location = New System.Drawing.Point(468, 302)
        Me.btnNline.Name = "btnNline"
        Me.btnNline.Size = New System.Drawing.Size(75, 23)
        Me.btnNline.TabIndex = 4
        Me.btnNline.Text = "空换行-删除"
        Me.btnNline.UseVisualStyleBackColor = True
        '
        'btnUnview
        '
        Me.btnUnview.Location = New System.Drawing.Point(376, 302)
        Me.btnUnview.Name = "btnUnview"
        Me.btnUnview.Size = New System.Drawing.Size(75, 23)
        Me.btnUnview.TabIndex = 5
        Me.btnUnview.Text = "Tab--删除"
        Me.btnUnview.UseVisualStyleBackColor = True
        '
        'btnAddP
        '
        Me.btnAddP.Location = New System.Drawing.Point(189, 302)
        Me.btnAddP.Name = "btnAddP"
        Me.btnAddP.Size = New System.Drawing.Size(75, 23)
        Me.btnAddP.TabIndex = 6
        Me.btnAddP.Text = "批量加标签"
        Me.btnAddP.UseVisualStyleBackColor = True
        '
        'ToolTipInfo
        '
        '
        'cbbTag
        '
        Me.cbbTag.FormattingEnabled = True
        Me.cbbTag.Items.AddRange(New Object() {" ", "1", "2", "3"})
        Me.cbbTag.Location = New System.Drawing.Point(113, 304)
        Me.cbbTag.Name = "cbbTag"
        Me.cbbTag.Size = New System.Drawing.Size(70, 20)
        Me.cbbTag.TabIndex = 7
        Me.cbbTag.Text = " "
        '
        'MainToolStrip
        '
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNew, Me.tsbCopy, Me.CutButton, Me.tsbPaste, Me.tsbSAll, Me.tsbCopyall, Me.ToolStripSeparator1, Me.tsbBackspace, Me.tsbSpace, Me.tsbEnter, Me.tsbMosttop, Me.tsbMostend, Me.tsbDel, Me.ToolStripSeparator2, Me.tsbTop, Me.lblAbout})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainToolStrip.Name = "MainToolStrip"
        Me.MainToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MainToolStrip.Size = New System.Drawing.Size(820, 25)
        Me.MainToolStrip.TabIndex = 8
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'tsbNew
        '
        Me.tsbNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbNew.Image = My.Resources.Resources._new
        Me.tsbNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNew.Name = "tsbNew"
        Me.tsbNew.Size = New System.Drawing.Size(23, 22)
        Me.tsbNew.ToolTipText = "清空"
        '
        'tsbCopy
        '
        Me.tsbCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCopy.Image = My.Resources.Resources.papercopy
        Me.tsbCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Size = New System.Drawing.Size(23, 22)
        Me.tsbCopy.Text = "Copy"
        Me.tsbCopy.ToolTipText = "复制文本"
        '
        'CutButton
        '
        Me.CutButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutButton.Image = My.Resources.Resources.Cut
        Me.CutButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutButton.Name = "CutButton"
        Me.CutButton.Size = New System.Drawing.Size(23, 22)
        Me.CutButton.Text = "Cut"
        Me.CutButton.ToolTipText = "剪切文本"
        '
        'tsbPaste
        '
        Me.tsbPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPaste.Image = My.Resources.Resources.paste
        Me.tsbPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPaste.Name = "tsbPaste"
        Me.tsbPaste.Size = New System.Drawing.Size(23, 22)
        Me.tsbPaste.Text = "Paste"
        Me.tsbPaste.ToolTipText = "粘贴文本"
        '
        'tsbSAll
        '
        Me.tsbSAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSAll.Image = My.Resources.Resources.selectall
        Me.tsbSAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSAll.Name = "tsbSAll"
        Me.tsbSAll.Size = New System.Drawing.Size(23, 22)
        Me.tsbSAll.Text = "全选"
        Me.tsbSAll.ToolTipText = "全选文本"
        '
        'tsbCopyall
        '
        Me.tsbCopyall.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCopyall.Image = My.Resources.Resources.copyall
        Me.tsbCopyall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCopyall.Name = "tsbCopyall"
        Me.tsbCopyall.Size = New System.Drawing.Size(23, 22)
        Me.tsbCopyall.Text = "全选复制"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbBackspace
        '
        Me.tsbBackspace.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbBackspace.Image = My.Resources.Resources.arrowleft
        Me.tsbBackspace.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBackspace.Name = "tsbBackspace"
        Me.tsbBackspace.Size = New System.Drawing.Size(23, 22)
        Me.tsbBackspace.Text = "BackSpace"
        '
        'tsbSpace
        '
        Me.tsbSpace.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSpace.Image = My.Resources.Resources.arrowright
        Me.tsbSpace.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSpace.Name = "tsbSpace"
        Me.tsbSpace.Size = New System.Drawing.Size(23, 22)
        Me.tsbSpace.Text = "Space"
        '
        'tsbEnter
        '
        Me.tsbEnter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbEnter.Image = My.Resources.Resources.d1
        Me.tsbEnter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEnter.Name = "tsbEnter"
        Me.tsbEnter.Size = New System.Drawing.Size(23, 22)
        Me.tsbEnter.Text = "Enter"
        '
        'tsbMosttop
        '
        Me.tsbMosttop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbMosttop.Image = My.Resources.Resources.mostleft
        Me.tsbMosttop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbMosttop.Name = "tsbMosttop"
        Me.tsbMosttop.Size = New System.Drawing.Size(23, 22)
        Me.tsbMosttop.Text = "光标至最左"
        '
        'tsbMostend
        '
        Me.tsbMostend.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbMostend.Image = My.Resources.Resources.mostdonw
        Me.tsbMostend.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbMostend.Name = "tsbMostend"
        Me.tsbMostend.Size = New System.Drawing.Size(23, 22)
        Me.tsbMostend.Text = "光标置最右"
        '
        'tsbDel
        '
        Me.tsbDel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDel.Image = My.Resources.Resources.del
        Me.tsbDel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Size = New System.Drawing.Size(23, 22)
        Me.tsbDel.Text = "删除"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbTop
        '
        Me.tsbTop.Checked = True
        Me.tsbTop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsbTop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTop.Image = My.Resources.Resources.Chartreuse
        Me.tsbTop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTop.Name = "tsbTop"
        Me.tsbTop.Size = New System.Drawing.Size(23, 22)
        Me.tsbTop.Text = "最前"
        '
        'lblAbout
        '
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(43, 22)
        Me.lblAbout.Text = "About"
        '
        'btnCopyA
        '
        Me.btnCopyA.Location = New System.Drawing.Point(733, 304)
        Me.btnCopyA.Name = "btnCopyA"
        Me.btnCopyA.Size = New System.Drawing.Size(75, 23)
        Me.btnCopyA.TabIndex = 9
        Me.btnCopyA.Text = "复制全部"
        Me.btnCopyA.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 574)
        Me.Controls.Add(Me.btnCopyA)
        Me.Controls.Add(Me.MainToolStrip)
        Me.Controls.Add(Me.cbbTag)
        Me.Controls.Add(Me.btnAddP)
        Me.Controls.Add(Me.btnUnview)
        Me.Controls.Add(Me.btnNline)
        Me.Controls.Add(Me.btncspace)
        Me.Controls.Add(Me.btnJG)
        Me.Controls.Add(Me.ResultTextBox)
        Me.Controls.Add(Me.SourceTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.Text = "文本加工"
        Me.TopMost = True
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SourceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnJG As System.Windows.Forms.Button
    Friend WithEvents btncspace As System.Windows.Forms.Button
    Friend WithEvents btnNline As System.Windows.Forms.Button
    Friend WithEvents btnUnview As System.Windows.Forms.Button
    Friend WithEvents btnAddP As System.Windows.Forms.Button
    Friend WithEvents ToolTipInfo As System.Windows.Forms.ToolTip
    Friend WithEvents cbbTag As System.Windows.Forms.ComboBox
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents CutButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbBackspace As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSpace As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEnter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbMosttop As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbMostend As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbTop As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCopyall As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCopyA As System.Windows.Forms.Button
    Friend WithEvents lblAbout As System.Windows.Forms.ToolStripLabel

End Class
