<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRead
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRead))
        Me.tscMain = New System.Windows.Forms.ToolStripContainer()
        Me.txt = New System.Windows.Forms.TextBox()
        Me.cmsTxt = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToSimplifiedChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToTraditionalChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToNarrowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToWideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlBar = New System.Windows.Forms.ToolStrip()
        Me.tsbPaste = New System.Windows.Forms.ToolStripButton()
        Me.tssinput = New System.Windows.Forms.ToolStripSeparator()
        Me.tslSrc = New System.Windows.Forms.ToolStripLabel()
        Me.tscbSourceEncoding = New System.Windows.Forms.ToolStripComboBox()
        Me.tsscode = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSimplifiedChinese = New System.Windows.Forms.ToolStripButton()
        Me.tsbTraditionalChinese = New System.Windows.Forms.ToolStripButton()
        Me.tssoption = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbConvert = New System.Windows.Forms.ToolStripButton()
        Me.tssdo = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton()
        Me.tssbSave = New System.Windows.Forms.ToolStripSplitButton()
        Me.AdvanceSaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sfd = New System.Windows.Forms.SaveFileDialog()
        Me.tscMain.ContentPanel.SuspendLayout()
        Me.tscMain.TopToolStripPanel.SuspendLayout()
        Me.tscMain.SuspendLayout()
        Me.cmsTxt.SuspendLayout()
        Me.tlBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'tscMain
        '
        Me.tscMain.AccessibleDescription = Nothing
        Me.tscMain.AccessibleName = Nothing
        resources.ApplyResources(Me.tscMain, "tscMain")
        Me.tscMain.BottomToolStripPanel.AccessibleDescription = Nothing
        Me.tscMain.BottomToolStripPanel.AccessibleName = Nothing
        Me.tscMain.BottomToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.tscMain.BottomToolStripPanel, "tscMain.BottomToolStripPanel")
        Me.tscMain.BottomToolStripPanel.Font = Nothing
        Me.tscMain.BottomToolStripPanelVisible = False
        '
        'tscMain.ContentPanel
        '
        Me.tscMain.ContentPanel.AccessibleDescription = Nothing
        Me.tscMain.ContentPanel.AccessibleName = Nothing
        resources.ApplyResources(Me.tscMain.ContentPanel, "tscMain.ContentPanel")
        Me.tscMain.ContentPanel.BackgroundImage = Nothing
        Me.tscMain.ContentPanel.Controls.Add(Me.txt)
        Me.tscMain.ContentPanel.Font = Nothing
        Me.tscMain.Font = Nothing
        '
        'tscMain.LeftToolStripPanel
        '
        Me.tscMain.LeftToolStripPanel.AccessibleDescription = Nothing
        Me.tscMain.LeftToolStripPanel.AccessibleName = Nothing
        Me.tscMain.LeftToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.tscMain.LeftToolStripPanel, "tscMain.LeftToolStripPanel")
        Me.tscMain.LeftToolStripPanel.Font = Nothing
        Me.tscMain.LeftToolStripPanelVisible = False
        Me.tscMain.Name = "tscMain"
        '
        'tscMain.RightToolStripPanel
        '
        Me.tscMain.RightToolStripPanel.AccessibleDescription = Nothing
        Me.tscMain.RightToolStripPanel.AccessibleName = Nothing
        Me.tscMain.RightToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.tscMain.RightToolStripPanel, "tscMain.RightToolStripPanel")
        Me.tscMain.RightToolStripPanel.Font = Nothing
        Me.tscMain.RightToolStripPanelVisible = False
        '
        'tscMain.TopToolStripPanel
        '
        Me.tscMain.TopToolStripPanel.AccessibleDescription = Nothing
        Me.tscMain.TopToolStripPanel.AccessibleName = Nothing
        Me.tscMain.TopToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.tscMain.TopToolStripPanel, "tscMain.TopToolStripPanel")
        Me.tscMain.TopToolStripPanel.Controls.Add(Me.tlBar)
        Me.tscMain.TopToolStripPanel.Font = Nothing
        '
        'txt
        '
        Me.txt.AccessibleDescription = Nothing
        Me.txt.AccessibleName = Nothing
        resources.ApplyResources(Me.txt, "txt")
        Me.txt.BackColor = System.Drawing.SystemColors.Window
        Me.txt.BackgroundImage = Nothing
        Me.txt.ContextMenuStrip = Me.cmsTxt
        Me.txt.Font = Nothing
        Me.txt.Name = "txt"
        Me.txt.ReadOnly = True
        '
        'cmsTxt
        '
        Me.cmsTxt.AccessibleDescription = Nothing
        Me.cmsTxt.AccessibleName = Nothing
        resources.ApplyResources(Me.cmsTxt, "cmsTxt")
        Me.cmsTxt.BackgroundImage = Nothing
        Me.cmsTxt.Font = Nothing
        Me.cmsTxt.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiCopy, Me.tsmiPaste, Me.ToolStripSeparator1, Me.ToSimplifiedChineseToolStripMenuItem, Me.ToTraditionalChineseToolStripMenuItem, Me.ToNarrowToolStripMenuItem, Me.ToWideToolStripMenuItem})
        Me.cmsTxt.Name = "cmsTxt"
        Me.cmsTxt.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'tsmiCopy
        '
        Me.tsmiCopy.AccessibleDescription = Nothing
        Me.tsmiCopy.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiCopy, "tsmiCopy")
        Me.tsmiCopy.BackgroundImage = Nothing
        Me.tsmiCopy.Image = My.Resources.Resources.Copy
        Me.tsmiCopy.Name = "tsmiCopy"
        Me.tsmiCopy.ShortcutKeyDisplayString = Nothing
        '
        'tsmiPaste
        '
        Me.tsmiPaste.AccessibleDescription = Nothing
        Me.tsmiPaste.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiPaste, "tsmiPaste")
        Me.tsmiPaste.BackgroundImage = Nothing
        Me.tsmiPaste.Image = My.Resources.Resources.Paste
        Me.tsmiPaste.Name = "tsmiPaste"
        Me.tsmiPaste.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToSimplifiedChineseToolStripMenuItem
        '
        Me.ToSimplifiedChineseToolStripMenuItem.AccessibleDescription = Nothing
        Me.ToSimplifiedChineseToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ToSimplifiedChineseToolStripMenuItem, "ToSimplifiedChineseToolStripMenuItem")
        Me.ToSimplifiedChineseToolStripMenuItem.BackgroundImage = Nothing
        Me.ToSimplifiedChineseToolStripMenuItem.Name = "ToSimplifiedChineseToolStripMenuItem"
        Me.ToSimplifiedChineseToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToTraditionalChineseToolStripMenuItem
        '
        Me.ToTraditionalChineseToolStripMenuItem.AccessibleDescription = Nothing
        Me.ToTraditionalChineseToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ToTraditionalChineseToolStripMenuItem, "ToTraditionalChineseToolStripMenuItem")
        Me.ToTraditionalChineseToolStripMenuItem.BackgroundImage = Nothing
        Me.ToTraditionalChineseToolStripMenuItem.Name = "ToTraditionalChineseToolStripMenuItem"
        Me.ToTraditionalChineseToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToNarrowToolStripMenuItem
        '
        Me.ToNarrowToolStripMenuItem.AccessibleDescription = Nothing
        Me.ToNarrowToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ToNarrowToolStripMenuItem, "ToNarrowToolStripMenuItem")
        Me.ToNarrowToolStripMenuItem.BackgroundImage = Nothing
        Me.ToNarrowToolStripMenuItem.Name = "ToNarrowToolStripMenuItem"
        Me.ToNarrowToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToWideToolStripMenuItem
        '
        Me.ToWideToolStripMenuItem.AccessibleDescription = Nothing
        Me.ToWideToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ToWideToolStripMenuItem, "ToWideToolStripMenuItem")
        Me.ToWideToolStripMenuItem.BackgroundImage = Nothing
        Me.ToWideToolStripMenuItem.Name = "ToWideToolStripMenuItem"
        Me.ToWideToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'tlBar
        '
        Me.tlBar.AccessibleDescription = Nothing
        Me.tlBar.AccessibleName = Nothing
        resources.ApplyResources(Me.tlBar, "tlBar")
        Me.tlBar.BackgroundImage = Nothing
        Me.tlBar.Font = Nothing
        Me.tlBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbPaste, Me.tssinput, Me.tslSrc, Me.tscbSourceEncoding, Me.tsscode, Me.tsbSimplifiedChinese, Me.tsbTraditionalChinese, Me.tssoption, Me.tsbConvert, Me.tssdo, Me.tsbCopy, Me.tssbSave})
        Me.tlBar.Name = "tlBar"
        Me.tlBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'tsbPaste
        '
        Me.tsbPaste.AccessibleDescription = Nothing
        Me.tsbPaste.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbPaste, "tsbPaste")
        Me.tsbPaste.BackgroundImage = Nothing
        Me.tsbPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPaste.Image = My.Resources.Resources.Paste
        Me.tsbPaste.Name = "tsbPaste"
        '
        'tssinput
        '
        Me.tssinput.AccessibleDescription = Nothing
        Me.tssinput.AccessibleName = Nothing
        resources.ApplyResources(Me.tssinput, "tssinput")
        Me.tssinput.Name = "tssinput"
        '
        'tslSrc
        '
        Me.tslSrc.AccessibleDescription = Nothing
        Me.tslSrc.AccessibleName = Nothing
        resources.ApplyResources(Me.tslSrc, "tslSrc")
        Me.tslSrc.BackgroundImage = Nothing
        Me.tslSrc.Name = "tslSrc"
        '
        'tscbSourceEncoding
        '
        Me.tscbSourceEncoding.AccessibleDescription = Nothing
        Me.tscbSourceEncoding.AccessibleName = Nothing
        resources.ApplyResources(Me.tscbSourceEncoding, "tscbSourceEncoding")
        Me.tscbSourceEncoding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscbSourceEncoding.Name = "tscbSourceEncoding"
        '
        'tsscode
        '
        Me.tsscode.AccessibleDescription = Nothing
        Me.tsscode.AccessibleName = Nothing
        resources.ApplyResources(Me.tsscode, "tsscode")
        Me.tsscode.Name = "tsscode"
        '
        'tsbSimplifiedChinese
        '
        Me.tsbSimplifiedChinese.AccessibleDescription = Nothing
        Me.tsbSimplifiedChinese.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbSimplifiedChinese, "tsbSimplifiedChinese")
        Me.tsbSimplifiedChinese.BackgroundImage = Nothing
        Me.tsbSimplifiedChinese.CheckOnClick = True
        Me.tsbSimplifiedChinese.Image = My.Resources.Resources.SH
        Me.tsbSimplifiedChinese.Name = "tsbSimplifiedChinese"
        '
        'tsbTraditionalChinese
        '
        Me.tsbTraditionalChinese.AccessibleDescription = Nothing
        Me.tsbTraditionalChinese.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbTraditionalChinese, "tsbTraditionalChinese")
        Me.tsbTraditionalChinese.BackgroundImage = Nothing
        Me.tsbTraditionalChinese.CheckOnClick = True
        Me.tsbTraditionalChinese.Image = My.Resources.Resources.TH
        Me.tsbTraditionalChinese.Name = "tsbTraditionalChinese"
        '
        'tssoption
        '
        Me.tssoption.AccessibleDescription = Nothing
        Me.tssoption.AccessibleName = Nothing
        resources.ApplyResources(Me.tssoption, "tssoption")
        Me.tssoption.Name = "tssoption"
        '
        'tsbConvert
        '
        Me.tsbConvert.AccessibleDescription = Nothing
        Me.tsbConvert.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbConvert, "tsbConvert")
        Me.tsbConvert.BackgroundImage = Nothing
        Me.tsbConvert.Image = My.Resources.Resources.Converter
        Me.tsbConvert.Name = "tsbConvert"
        '
        'tssdo
        '
        Me.tssdo.AccessibleDescription = Nothing
        Me.tssdo.AccessibleName = Nothing
        resources.ApplyResources(Me.tssdo, "tssdo")
        Me.tssdo.Name = "tssdo"
        '
        'tsbCopy
        '
        Me.tsbCopy.AccessibleDescription = Nothing
        Me.tsbCopy.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbCopy, "tsbCopy")
        Me.tsbCopy.BackgroundImage = Nothing
        Me.tsbCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCopy.Image = My.Resources.Resources.Copy
        Me.tsbCopy.Name = "tsbCopy"
        '
        'tssbSave
        '
        Me.tssbSave.AccessibleDescription = Nothing
        Me.tssbSave.AccessibleName = Nothing
        resources.ApplyResources(Me.tssbSave, "tssbSave")
        Me.tssbSave.BackgroundImage = Nothing
        Me.tssbSave.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdvanceSaveToolStripMenuItem})
        Me.tssbSave.Image = My.Resources.Resources.Save
        Me.tssbSave.Name = "tssbSave"
        '
        'AdvanceSaveToolStripMenuItem
        '
        Me.AdvanceSaveToolStripMenuItem.AccessibleDescription = Nothing
        Me.AdvanceSaveToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AdvanceSaveToolStripMenuItem, "AdvanceSaveToolStripMenuItem")
        Me.AdvanceSaveToolStripMenuItem.BackgroundImage = Nothing
        Me.AdvanceSaveToolStripMenuItem.Image = My.Resources.Resources.Save2
        Me.AdvanceSaveToolStripMenuItem.Name = "AdvanceSaveToolStripMenuItem"
        Me.AdvanceSaveToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'sfd
        '
        Me.sfd.DefaultExt = "txt"
        resources.ApplyResources(Me.sfd, "sfd")
        '
        'frmRead
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.tscMain)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmRead"
        Me.tscMain.ContentPanel.ResumeLayout(False)
        Me.tscMain.ContentPanel.PerformLayout()
        Me.tscMain.TopToolStripPanel.ResumeLayout(False)
        Me.tscMain.TopToolStripPanel.PerformLayout()
        Me.tscMain.ResumeLayout(False)
        Me.tscMain.PerformLayout()
        Me.cmsTxt.ResumeLayout(False)
        Me.tlBar.ResumeLayout(False)
        Me.tlBar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlBar As System.Windows.Forms.ToolStrip
    Friend WithEvents tslSrc As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tscbSourceEncoding As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tsbConvert As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSimplifiedChinese As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbTraditionalChinese As System.Windows.Forms.ToolStripButton
    Friend WithEvents tssbSave As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AdvanceSaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tssinput As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsscode As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tssoption As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txt As System.Windows.Forms.TextBox
    Friend WithEvents tsbPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents tssdo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tscMain As System.Windows.Forms.ToolStripContainer
    Friend WithEvents sfd As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmsTxt As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToNarrowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToWideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToSimplifiedChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToTraditionalChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
