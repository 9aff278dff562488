<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFile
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFile))
        Me.tscMain = New System.Windows.Forms.ToolStripContainer
        Me.sc1 = New System.Windows.Forms.SplitContainer
        Me.lvFile = New System.Windows.Forms.ListView
        Me.chFileName = New System.Windows.Forms.ColumnHeader
        Me.chState = New System.Windows.Forms.ColumnHeader
        Me.cmslv = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.txt = New System.Windows.Forms.TextBox
        Me.tlBar = New System.Windows.Forms.ToolStrip
        Me.tsbOpen = New System.Windows.Forms.ToolStripButton
        Me.tssinput = New System.Windows.Forms.ToolStripSeparator
        Me.tslSrc = New System.Windows.Forms.ToolStripLabel
        Me.tscbSourceEncoding = New System.Windows.Forms.ToolStripComboBox
        Me.tsscode = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSimplifiedChinese = New System.Windows.Forms.ToolStripButton
        Me.tsbTraditionalChinese = New System.Windows.Forms.ToolStripButton
        Me.tssoption = New System.Windows.Forms.ToolStripSeparator
        Me.tsbConvert = New System.Windows.Forms.ToolStripButton
        Me.tssdo = New System.Windows.Forms.ToolStripSeparator
        Me.tssbSave = New System.Windows.Forms.ToolStripSplitButton
        Me.AdvanceSaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsp = New System.Windows.Forms.ToolStrip
        Me.tspb = New System.Windows.Forms.ToolStripProgressBar
        Me.ofd = New System.Windows.Forms.OpenFileDialog
        Me.bwConvert = New System.ComponentModel.BackgroundWorker
        Me.tscMain.ContentPanel.SuspendLayout()
        Me.tscMain.RightToolStripPanel.SuspendLayout()
        Me.tscMain.SuspendLayout()
        Me.sc1.Panel1.SuspendLayout()
        Me.sc1.Panel2.SuspendLayout()
        Me.sc1.SuspendLayout()
        Me.cmslv.SuspendLayout()
        Me.tlBar.SuspendLayout()
        Me.tsp.SuspendLayout()
        Me.SuspendLayout()
        '
        'tscMain
        '
        Me.tscMain.AccessibleDescription = Nothing
        Me.tscMain.AccessibleName = Nothing
        resources.ApplyResources(Me.tscMain, "tscMain")
        '
        'tscMain.BottomToolStripPanel
        '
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
        Me.tscMain.ContentPanel.Controls.Add(Me.sc1)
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
        Me.tscMain.RightToolStripPanel.Controls.Add(Me.tlBar)
        Me.tscMain.RightToolStripPanel.Controls.Add(Me.tsp)
        Me.tscMain.RightToolStripPanel.Font = Nothing
        Me.tscMain.RightToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'tscMain.TopToolStripPanel
        '
        Me.tscMain.TopToolStripPanel.AccessibleDescription = Nothing
        Me.tscMain.TopToolStripPanel.AccessibleName = Nothing
        Me.tscMain.TopToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.tscMain.TopToolStripPanel, "tscMain.TopToolStripPanel")
        Me.tscMain.TopToolStripPanel.Font = Nothing
        Me.tscMain.TopToolStripPanelVisible = False
        '
        'sc1
        '
        Me.sc1.AccessibleDescription = Nothing
        Me.sc1.AccessibleName = Nothing
        resources.ApplyResources(Me.sc1, "sc1")
        Me.sc1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.sc1.BackgroundImage = Nothing
        Me.sc1.Font = Nothing
        Me.sc1.Name = "sc1"
        '
        'sc1.Panel1
        '
        Me.sc1.Panel1.AccessibleDescription = Nothing
        Me.sc1.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.sc1.Panel1, "sc1.Panel1")
        Me.sc1.Panel1.BackgroundImage = Nothing
        Me.sc1.Panel1.Controls.Add(Me.lvFile)
        Me.sc1.Panel1.Font = Nothing
        '
        'sc1.Panel2
        '
        Me.sc1.Panel2.AccessibleDescription = Nothing
        Me.sc1.Panel2.AccessibleName = Nothing
        resources.ApplyResources(Me.sc1.Panel2, "sc1.Panel2")
        Me.sc1.Panel2.BackgroundImage = Nothing
        Me.sc1.Panel2.Controls.Add(Me.txt)
        Me.sc1.Panel2.Font = Nothing
        '
        'lvFile
        '
        Me.lvFile.AccessibleDescription = Nothing
        Me.lvFile.AccessibleName = Nothing
        resources.ApplyResources(Me.lvFile, "lvFile")
        Me.lvFile.BackgroundImage = Nothing
        Me.lvFile.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chFileName, Me.chState})
        Me.lvFile.ContextMenuStrip = Me.cmslv
        Me.lvFile.Font = Nothing
        Me.lvFile.MultiSelect = False
        Me.lvFile.Name = "lvFile"
        Me.lvFile.UseCompatibleStateImageBehavior = False
        Me.lvFile.View = System.Windows.Forms.View.Details
        '
        'chFileName
        '
        resources.ApplyResources(Me.chFileName, "chFileName")
        '
        'chState
        '
        resources.ApplyResources(Me.chState, "chState")
        '
        'cmslv
        '
        Me.cmslv.AccessibleDescription = Nothing
        Me.cmslv.AccessibleName = Nothing
        resources.ApplyResources(Me.cmslv, "cmslv")
        Me.cmslv.BackgroundImage = Nothing
        Me.cmslv.Font = Nothing
        Me.cmslv.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem, Me.DeleteAllToolStripMenuItem})
        Me.cmslv.Name = "cmslv"
        Me.cmslv.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.AccessibleDescription = Nothing
        Me.DeleteToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DeleteToolStripMenuItem, "DeleteToolStripMenuItem")
        Me.DeleteToolStripMenuItem.BackgroundImage = Nothing
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'DeleteAllToolStripMenuItem
        '
        Me.DeleteAllToolStripMenuItem.AccessibleDescription = Nothing
        Me.DeleteAllToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DeleteAllToolStripMenuItem, "DeleteAllToolStripMenuItem")
        Me.DeleteAllToolStripMenuItem.BackgroundImage = Nothing
        Me.DeleteAllToolStripMenuItem.Name = "DeleteAllToolStripMenuItem"
        Me.DeleteAllToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'txt
        '
        Me.txt.AccessibleDescription = Nothing
        Me.txt.AccessibleName = Nothing
        resources.ApplyResources(Me.txt, "txt")
        Me.txt.BackColor = System.Drawing.SystemColors.Window
        Me.txt.BackgroundImage = Nothing
        Me.txt.Font = Nothing
        Me.txt.Name = "txt"
        Me.txt.ReadOnly = True
        '
        'tlBar
        '
        Me.tlBar.AccessibleDescription = Nothing
        Me.tlBar.AccessibleName = Nothing
        resources.ApplyResources(Me.tlBar, "tlBar")
        Me.tlBar.BackgroundImage = Nothing
        Me.tlBar.Font = Nothing
        Me.tlBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbOpen, Me.tssinput, Me.tslSrc, Me.tscbSourceEncoding, Me.tsscode, Me.tsbSimplifiedChinese, Me.tsbTraditionalChinese, Me.tssoption, Me.tsbConvert, Me.tssdo, Me.tssbSave})
        Me.tlBar.Name = "tlBar"
        Me.tlBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'tsbOpen
        '
        Me.tsbOpen.AccessibleDescription = Nothing
        Me.tsbOpen.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbOpen, "tsbOpen")
        Me.tsbOpen.BackgroundImage = Nothing
        Me.tsbOpen.Image = My.Resources.Resources.Open
        Me.tsbOpen.Name = "tsbOpen"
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
        'tsp
        '
        Me.tsp.AccessibleDescription = Nothing
        Me.tsp.AccessibleName = Nothing
        resources.ApplyResources(Me.tsp, "tsp")
        Me.tsp.BackgroundImage = Nothing
        Me.tsp.Font = Nothing
        Me.tsp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspb})
        Me.tsp.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Table
        Me.tsp.Name = "tsp"
        Me.tsp.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'tspb
        '
        Me.tspb.AccessibleDescription = Nothing
        Me.tspb.AccessibleName = Nothing
        resources.ApplyResources(Me.tspb, "tspb")
        Me.tspb.Name = "tspb"
        Me.tspb.Step = 1
        '
        'ofd
        '
        Me.ofd.DefaultExt = "txt"
        resources.ApplyResources(Me.ofd, "ofd")
        Me.ofd.Multiselect = True
        '
        'bwConvert
        '
        Me.bwConvert.WorkerReportsProgress = True
        '
        'frmFile
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.tscMain)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmFile"
        Me.tscMain.ContentPanel.ResumeLayout(False)
        Me.tscMain.RightToolStripPanel.ResumeLayout(False)
        Me.tscMain.RightToolStripPanel.PerformLayout()
        Me.tscMain.ResumeLayout(False)
        Me.tscMain.PerformLayout()
        Me.sc1.Panel1.ResumeLayout(False)
        Me.sc1.Panel2.ResumeLayout(False)
        Me.sc1.Panel2.PerformLayout()
        Me.sc1.ResumeLayout(False)
        Me.cmslv.ResumeLayout(False)
        Me.tlBar.ResumeLayout(False)
        Me.tlBar.PerformLayout()
        Me.tsp.ResumeLayout(False)
        Me.tsp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlBar As System.Windows.Forms.ToolStrip
    Friend WithEvents tssinput As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tslSrc As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tscbSourceEncoding As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tsscode As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSimplifiedChinese As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbTraditionalChinese As System.Windows.Forms.ToolStripButton
    Friend WithEvents tssoption As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbConvert As System.Windows.Forms.ToolStripButton
    Friend WithEvents tssdo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tssbSave As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AdvanceSaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tscMain As System.Windows.Forms.ToolStripContainer
    Friend WithEvents tsbOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents lvFile As System.Windows.Forms.ListView
    Friend WithEvents chFileName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chState As System.Windows.Forms.ColumnHeader
    Friend WithEvents sc1 As System.Windows.Forms.SplitContainer
    Friend WithEvents txt As System.Windows.Forms.TextBox
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmslv As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bwConvert As System.ComponentModel.BackgroundWorker
    Friend WithEvents tsp As System.Windows.Forms.ToolStrip
    Friend WithEvents tspb As System.Windows.Forms.ToolStripProgressBar
End Class
