<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSqlSk
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSqlSk))
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileGo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileClear = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditUndo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditCut = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditSelectedAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditIndentToLeft = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditIndentToRight = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditReSetCRLF = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditSetCRLF = New System.Windows.Forms.ToolStripMenuItem
        Me.オプションOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionFont = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionFontNormal = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionFontBig = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionFontSmall = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.stsLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.pnlBottom = New System.Windows.Forms.Panel
        Me.cmdClose = New System.Windows.Forms.Button
        Me.btnSetCRLF = New System.Windows.Forms.Button
        Me.cmdResetCRLF = New System.Windows.Forms.Button
        Me.btnIndentToRight = New System.Windows.Forms.Button
        Me.btnIndentToLeft = New System.Windows.Forms.Button
        Me.cmdGo = New System.Windows.Forms.Button
        Me.cmdClear = New System.Windows.Forms.Button
        Me.pnlMain = New System.Windows.Forms.SplitContainer
        Me.txtInSql = New System.Windows.Forms.TextBox
        Me.txtOutSql = New System.Windows.Forms.TextBox
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.mnuMain.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.pnlMain.Panel1.SuspendLayout()
        Me.pnlMain.Panel2.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.オプションOToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(632, 24)
        Me.mnuMain.TabIndex = 0
        Me.mnuMain.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileGo, Me.mnuFileClear, Me.ToolStripMenuItem3, Me.mnuFileExit})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'mnuFileGo
        '
        Me.mnuFileGo.Name = "mnuFileGo"
        Me.mnuFileGo.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuFileGo.Size = New System.Drawing.Size(158, 22)
        Me.mnuFileGo.Text = "整形実行(&G)"
        '
        'mnuFileClear
        '
        Me.mnuFileClear.Name = "mnuFileClear"
        Me.mnuFileClear.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.mnuFileClear.Size = New System.Drawing.Size(158, 22)
        Me.mnuFileClear.Text = "消去(&C)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(155, 6)
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Size = New System.Drawing.Size(158, 22)
        Me.mnuFileExit.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditUndo, Me.ToolStripMenuItem1, Me.mnuEditCut, Me.mnuEditCopy, Me.mnuEditPaste, Me.mnuEditSelectedAll, Me.ToolStripMenuItem2, Me.mnuEditIndentToLeft, Me.mnuEditIndentToRight, Me.ToolStripMenuItem4, Me.mnuEditReSetCRLF, Me.mnuEditSetCRLF})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        'mnuEditUndo
        '
        Me.mnuEditUndo.Name = "mnuEditUndo"
        Me.mnuEditUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.mnuEditUndo.Size = New System.Drawing.Size(183, 22)
        Me.mnuEditUndo.Text = "元に戻す(&U)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(180, 6)
        '
        'mnuEditCut
        '
        Me.mnuEditCut.Name = "mnuEditCut"
        Me.mnuEditCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuEditCut.Size = New System.Drawing.Size(183, 22)
        Me.mnuEditCut.Text = "切り取り(&X)"
        '
        'mnuEditCopy
        '
        Me.mnuEditCopy.Name = "mnuEditCopy"
        Me.mnuEditCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuEditCopy.Size = New System.Drawing.Size(183, 22)
        Me.mnuEditCopy.Text = "コピー(&C)"
        '
        'mnuEditPaste
        '
        Me.mnuEditPaste.Name = "mnuEditPaste"
        Me.mnuEditPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuEditPaste.Size = New System.Drawing.Size(183, 22)
        Me.mnuEditPaste.Text = "貼り付け(&V)"
        '
        'mnuEditSelectedAll
        '
        Me.mnuEditSelectedAll.Name = "mnuEditSelectedAll"
        Me.mnuEditSelectedAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuEditSelectedAll.Size = New System.Drawing.Size(183, 22)
        Me.mnuEditSelectedAll.Text = "すべて選択(&A)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(180, 6)
        '
        'mnuEditIndentToLeft
        '
        Me.mnuEditIndentToLeft.Name = "mnuEditIndentToLeft"
        Me.mnuEditIndentToLeft.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.mnuEditIndentToLeft.Size = New System.Drawing.Size(183, 22)
        Me.mnuEditIndentToLeft.Text = "左インデント(&L)"
        '
        'mnuEditIndentToRight
        '
        Me.mnuEditIndentToRight.Name = "mnuEditIndentToRight"
        Me.mnuEditIndentToRight.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.mnuEditIndentToRight.Size = New System.Drawing.Size(183, 22)
        Me.mnuEditIndentToRight.Text = "右インデント(&R)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(180, 6)
        '
        'mnuEditReSetCRLF
        '
        Me.mnuEditReSetCRLF.Name = "mnuEditReSetCRLF"
        Me.mnuEditReSetCRLF.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.mnuEditReSetCRLF.Size = New System.Drawing.Size(183, 22)
        Me.mnuEditReSetCRLF.Text = "改行リセット(&E)"
        '
        'mnuEditSetCRLF
        '
        Me.mnuEditSetCRLF.Name = "mnuEditSetCRLF"
        Me.mnuEditSetCRLF.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.mnuEditSetCRLF.Size = New System.Drawing.Size(183, 22)
        Me.mnuEditSetCRLF.Text = "改行セット(&S)"
        '
        'オプションOToolStripMenuItem
        '
        Me.オプションOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOptionFont})
        Me.オプションOToolStripMenuItem.Name = "オプションOToolStripMenuItem"
        Me.オプションOToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.オプションOToolStripMenuItem.Text = "オプション(&O)"
        '
        'mnuOptionFont
        '
        Me.mnuOptionFont.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOptionFontNormal, Me.mnuOptionFontBig, Me.mnuOptionFontSmall})
        Me.mnuOptionFont.Name = "mnuOptionFont"
        Me.mnuOptionFont.Size = New System.Drawing.Size(154, 22)
        Me.mnuOptionFont.Text = "文字の大きさ(&F)"
        '
        'mnuOptionFontNormal
        '
        Me.mnuOptionFontNormal.Checked = True
        Me.mnuOptionFontNormal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOptionFontNormal.Name = "mnuOptionFontNormal"
        Me.mnuOptionFontNormal.Size = New System.Drawing.Size(116, 22)
        Me.mnuOptionFontNormal.Text = "標準(&N)"
        '
        'mnuOptionFontBig
        '
        Me.mnuOptionFontBig.Checked = True
        Me.mnuOptionFontBig.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOptionFontBig.Name = "mnuOptionFontBig"
        Me.mnuOptionFontBig.Size = New System.Drawing.Size(116, 22)
        Me.mnuOptionFontBig.Text = "大(&B)"
        '
        'mnuOptionFontSmall
        '
        Me.mnuOptionFontSmall.Checked = True
        Me.mnuOptionFontSmall.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOptionFontSmall.Name = "mnuOptionFontSmall"
        Me.mnuOptionFontSmall.Size = New System.Drawing.Size(116, 22)
        Me.mnuOptionFontSmall.Text = "小(&S)"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpAbout})
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ(&C)"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(161, 22)
        Me.mnuHelpAbout.Text = "バージョン情報(&A)"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsLabel})
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 431)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(632, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stsLabel
        '
        Me.stsLabel.Name = "stsLabel"
        Me.stsLabel.Size = New System.Drawing.Size(48, 17)
        Me.stsLabel.Text = "stsLabel"
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.cmdClose)
        Me.pnlBottom.Controls.Add(Me.btnSetCRLF)
        Me.pnlBottom.Controls.Add(Me.cmdResetCRLF)
        Me.pnlBottom.Controls.Add(Me.btnIndentToRight)
        Me.pnlBottom.Controls.Add(Me.btnIndentToLeft)
        Me.pnlBottom.Controls.Add(Me.cmdGo)
        Me.pnlBottom.Controls.Add(Me.cmdClear)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 399)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(632, 32)
        Me.pnlBottom.TabIndex = 7
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(582, 3)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(50, 25)
        Me.cmdClose.TabIndex = 10
        Me.cmdClose.Text = "終了"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'btnSetCRLF
        '
        Me.btnSetCRLF.Location = New System.Drawing.Point(236, 3)
        Me.btnSetCRLF.Name = "btnSetCRLF"
        Me.btnSetCRLF.Size = New System.Drawing.Size(25, 25)
        Me.btnSetCRLF.TabIndex = 8
        Me.btnSetCRLF.Text = ";"
        Me.btnSetCRLF.UseVisualStyleBackColor = True
        '
        'cmdResetCRLF
        '
        Me.cmdResetCRLF.Location = New System.Drawing.Point(205, 3)
        Me.cmdResetCRLF.Name = "cmdResetCRLF"
        Me.cmdResetCRLF.Size = New System.Drawing.Size(25, 25)
        Me.cmdResetCRLF.TabIndex = 7
        Me.cmdResetCRLF.Text = ",,,"
        Me.cmdResetCRLF.UseVisualStyleBackColor = True
        '
        'btnIndentToRight
        '
        Me.btnIndentToRight.Location = New System.Drawing.Point(166, 3)
        Me.btnIndentToRight.Name = "btnIndentToRight"
        Me.btnIndentToRight.Size = New System.Drawing.Size(25, 25)
        Me.btnIndentToRight.TabIndex = 6
        Me.btnIndentToRight.Text = ">>"
        Me.btnIndentToRight.UseVisualStyleBackColor = True
        '
        'btnIndentToLeft
        '
        Me.btnIndentToLeft.Location = New System.Drawing.Point(135, 3)
        Me.btnIndentToLeft.Name = "btnIndentToLeft"
        Me.btnIndentToLeft.Size = New System.Drawing.Size(25, 25)
        Me.btnIndentToLeft.TabIndex = 5
        Me.btnIndentToLeft.Text = "<<"
        Me.btnIndentToLeft.UseVisualStyleBackColor = True
        '
        'cmdGo
        '
        Me.cmdGo.Location = New System.Drawing.Point(0, 3)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.Size = New System.Drawing.Size(65, 25)
        Me.cmdGo.TabIndex = 3
        Me.cmdGo.Text = "整形実行"
        Me.cmdGo.UseVisualStyleBackColor = True
        '
        'cmdClear
        '
        Me.cmdClear.Location = New System.Drawing.Point(71, 3)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(50, 25)
        Me.cmdClear.TabIndex = 4
        Me.cmdClear.Text = "消去"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 24)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'pnlMain.Panel1
        '
        Me.pnlMain.Panel1.Controls.Add(Me.txtInSql)
        '
        'pnlMain.Panel2
        '
        Me.pnlMain.Panel2.Controls.Add(Me.txtOutSql)
        Me.pnlMain.Size = New System.Drawing.Size(632, 375)
        Me.pnlMain.SplitterDistance = 186
        Me.pnlMain.TabIndex = 8
        '
        'txtInSql
        '
        Me.txtInSql.AcceptsTab = True
        Me.txtInSql.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInSql.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInSql.Location = New System.Drawing.Point(0, 0)
        Me.txtInSql.Multiline = True
        Me.txtInSql.Name = "txtInSql"
        Me.txtInSql.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInSql.Size = New System.Drawing.Size(632, 186)
        Me.txtInSql.TabIndex = 1
        '
        'txtOutSql
        '
        Me.txtOutSql.AcceptsTab = True
        Me.txtOutSql.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOutSql.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOutSql.Location = New System.Drawing.Point(0, 0)
        Me.txtOutSql.Multiline = True
        Me.txtOutSql.Name = "txtOutSql"
        Me.txtOutSql.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOutSql.Size = New System.Drawing.Size(632, 185)
        Me.txtOutSql.TabIndex = 2
        '
        'BackgroundWorker1
        '
        '
        'frmSqlSk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.mnuMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSqlSk"
        Me.Text = "SqlSk"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlMain.Panel1.ResumeLayout(False)
        Me.pnlMain.Panel1.PerformLayout()
        Me.pnlMain.Panel2.ResumeLayout(False)
        Me.pnlMain.Panel2.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents cmdGo As System.Windows.Forms.Button
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents pnlMain As System.Windows.Forms.SplitContainer
    Friend WithEvents txtInSql As System.Windows.Forms.TextBox
    Friend WithEvents txtOutSql As System.Windows.Forms.TextBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents オプションOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionFont As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionFontNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionFontBig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionFontSmall As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnIndentToRight As System.Windows.Forms.Button
    Friend WithEvents btnIndentToLeft As System.Windows.Forms.Button
    Friend WithEvents cmdResetCRLF As System.Windows.Forms.Button
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditUndo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditSelectedAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditIndentToLeft As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditIndentToRight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileGo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditReSetCRLF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditSetCRLF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnSetCRLF As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents stsLabel As System.Windows.Forms.ToolStripStatusLabel
End Class
