<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCode))
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.tlpMainText = New System.Windows.Forms.TableLayoutPanel
        Me.txtsrc = New System.Windows.Forms.TextBox
        Me.cmsSrc = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.txtdst = New System.Windows.Forms.TextBox
        Me.cmsDst = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PlaseSaveDONOTCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tlsCharacterSet = New System.Windows.Forms.ToolStrip
        Me.tslsrc = New System.Windows.Forms.ToolStripLabel
        Me.tscbsrc = New System.Windows.Forms.ToolStripComboBox
        Me.tss = New System.Windows.Forms.ToolStripSeparator
        Me.tsldst = New System.Windows.Forms.ToolStripLabel
        Me.tscbdst = New System.Windows.Forms.ToolStripComboBox
        Me.tlBar = New System.Windows.Forms.ToolStrip
        Me.tsbPaste = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSimplifiedChinese = New System.Windows.Forms.ToolStripButton
        Me.tsbTraditionalChinese = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbConvert = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tssbSave = New System.Windows.Forms.ToolStripButton
        Me.tslmsg = New System.Windows.Forms.ToolStripLabel
        Me.sfd = New System.Windows.Forms.SaveFileDialog
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.tlpMainText.SuspendLayout()
        Me.cmsSrc.SuspendLayout()
        Me.cmsDst.SuspendLayout()
        Me.tlsCharacterSet.SuspendLayout()
        Me.tlBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripContainer1
        '
        Me.ToolStripContainer1.AccessibleDescription = Nothing
        Me.ToolStripContainer1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripContainer1, "ToolStripContainer1")
        '
        'ToolStripContainer1.BottomToolStripPanel
        '
        Me.ToolStripContainer1.BottomToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.BottomToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.BottomToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.BottomToolStripPanel, "ToolStripContainer1.BottomToolStripPanel")
        Me.ToolStripContainer1.BottomToolStripPanel.Font = Nothing
        Me.ToolStripContainer1.BottomToolStripPanelVisible = False
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.ContentPanel.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.ContentPanel, "ToolStripContainer1.ContentPanel")
        Me.ToolStripContainer1.ContentPanel.BackgroundImage = Nothing
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.tlpMainText)
        Me.ToolStripContainer1.ContentPanel.Font = Nothing
        Me.ToolStripContainer1.Font = Nothing
        '
        'ToolStripContainer1.LeftToolStripPanel
        '
        Me.ToolStripContainer1.LeftToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.LeftToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.LeftToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.LeftToolStripPanel, "ToolStripContainer1.LeftToolStripPanel")
        Me.ToolStripContainer1.LeftToolStripPanel.Font = Nothing
        Me.ToolStripContainer1.LeftToolStripPanelVisible = False
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        '
        'ToolStripContainer1.RightToolStripPanel
        '
        Me.ToolStripContainer1.RightToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.RightToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.RightToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.RightToolStripPanel, "ToolStripContainer1.RightToolStripPanel")
        Me.ToolStripContainer1.RightToolStripPanel.Font = Nothing
        Me.ToolStripContainer1.RightToolStripPanelVisible = False
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.TopToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.TopToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.TopToolStripPanel, "ToolStripContainer1.TopToolStripPanel")
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.tlBar)
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.tlsCharacterSet)
        Me.ToolStripContainer1.TopToolStripPanel.Font = Nothing
        Me.ToolStripContainer1.TopToolStripPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'tlpMainText
        '
        Me.tlpMainText.AccessibleDescription = Nothing
        Me.tlpMainText.AccessibleName = Nothing
        resources.ApplyResources(Me.tlpMainText, "tlpMainText")
        Me.tlpMainText.BackColor = System.Drawing.Color.LightSkyBlue
        Me.tlpMainText.BackgroundImage = Nothing
        Me.tlpMainText.Controls.Add(Me.txtsrc, 0, 0)
        Me.tlpMainText.Controls.Add(Me.txtdst, 1, 0)
        Me.tlpMainText.Font = Nothing
        Me.tlpMainText.Name = "tlpMainText"
        '
        'txtsrc
        '
        Me.txtsrc.AccessibleDescription = Nothing
        Me.txtsrc.AccessibleName = Nothing
        resources.ApplyResources(Me.txtsrc, "txtsrc")
        Me.txtsrc.BackColor = System.Drawing.SystemColors.Window
        Me.txtsrc.BackgroundImage = Nothing
        Me.txtsrc.ContextMenuStrip = Me.cmsSrc
        Me.txtsrc.Font = Nothing
        Me.txtsrc.Name = "txtsrc"
        '
        'cmsSrc
        '
        Me.cmsSrc.AccessibleDescription = Nothing
        Me.cmsSrc.AccessibleName = Nothing
        resources.ApplyResources(Me.cmsSrc, "cmsSrc")
        Me.cmsSrc.BackgroundImage = Nothing
        Me.cmsSrc.Font = Nothing
        Me.cmsSrc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPaste})
        Me.cmsSrc.Name = "cmsSrc"
        Me.cmsSrc.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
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
        'txtdst
        '
        Me.txtdst.AccessibleDescription = Nothing
        Me.txtdst.AccessibleName = Nothing
        resources.ApplyResources(Me.txtdst, "txtdst")
        Me.txtdst.BackColor = System.Drawing.SystemColors.Window
        Me.txtdst.BackgroundImage = Nothing
        Me.txtdst.ContextMenuStrip = Me.cmsDst
        Me.txtdst.Font = Nothing
        Me.txtdst.Name = "txtdst"
        Me.txtdst.ReadOnly = True
        '
        'cmsDst
        '
        Me.cmsDst.AccessibleDescription = Nothing
        Me.cmsDst.AccessibleName = Nothing
        resources.ApplyResources(Me.cmsDst, "cmsDst")
        Me.cmsDst.BackgroundImage = Nothing
        Me.cmsDst.Font = Nothing
        Me.cmsDst.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlaseSaveDONOTCopyToolStripMenuItem})
        Me.cmsDst.Name = "cmsTxt"
        Me.cmsDst.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'PlaseSaveDONOTCopyToolStripMenuItem
        '
        Me.PlaseSaveDONOTCopyToolStripMenuItem.AccessibleDescription = Nothing
        Me.PlaseSaveDONOTCopyToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PlaseSaveDONOTCopyToolStripMenuItem, "PlaseSaveDONOTCopyToolStripMenuItem")
        Me.PlaseSaveDONOTCopyToolStripMenuItem.BackgroundImage = Nothing
        Me.PlaseSaveDONOTCopyToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.PlaseSaveDONOTCopyToolStripMenuItem.Name = "PlaseSaveDONOTCopyToolStripMenuItem"
        Me.PlaseSaveDONOTCopyToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'tlsCharacterSet
        '
        Me.tlsCharacterSet.AccessibleDescription = Nothing
        Me.tlsCharacterSet.AccessibleName = Nothing
        resources.ApplyResources(Me.tlsCharacterSet, "tlsCharacterSet")
        Me.tlsCharacterSet.BackgroundImage = Nothing
        Me.tlsCharacterSet.Font = Nothing
        Me.tlsCharacterSet.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlsCharacterSet.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslsrc, Me.tscbsrc, Me.tss, Me.tsldst, Me.tscbdst})
        Me.tlsCharacterSet.Name = "tlsCharacterSet"
        Me.tlsCharacterSet.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'tslsrc
        '
        Me.tslsrc.AccessibleDescription = Nothing
        Me.tslsrc.AccessibleName = Nothing
        resources.ApplyResources(Me.tslsrc, "tslsrc")
        Me.tslsrc.BackgroundImage = Nothing
        Me.tslsrc.Name = "tslsrc"
        '
        'tscbsrc
        '
        Me.tscbsrc.AccessibleDescription = Nothing
        Me.tscbsrc.AccessibleName = Nothing
        resources.ApplyResources(Me.tscbsrc, "tscbsrc")
        Me.tscbsrc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscbsrc.Name = "tscbsrc"
        '
        'tss
        '
        Me.tss.AccessibleDescription = Nothing
        Me.tss.AccessibleName = Nothing
        resources.ApplyResources(Me.tss, "tss")
        Me.tss.Name = "tss"
        '
        'tsldst
        '
        Me.tsldst.AccessibleDescription = Nothing
        Me.tsldst.AccessibleName = Nothing
        resources.ApplyResources(Me.tsldst, "tsldst")
        Me.tsldst.BackgroundImage = Nothing
        Me.tsldst.Name = "tsldst"
        '
        'tscbdst
        '
        Me.tscbdst.AccessibleDescription = Nothing
        Me.tscbdst.AccessibleName = Nothing
        resources.ApplyResources(Me.tscbdst, "tscbdst")
        Me.tscbdst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscbdst.Name = "tscbdst"
        '
        'tlBar
        '
        Me.tlBar.AccessibleDescription = Nothing
        Me.tlBar.AccessibleName = Nothing
        resources.ApplyResources(Me.tlBar, "tlBar")
        Me.tlBar.BackgroundImage = Nothing
        Me.tlBar.Font = Nothing
        Me.tlBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbPaste, Me.ToolStripSeparator1, Me.tsbSimplifiedChinese, Me.tsbTraditionalChinese, Me.ToolStripSeparator2, Me.tsbConvert, Me.ToolStripSeparator3, Me.tssbSave, Me.tslmsg})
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'tssbSave
        '
        Me.tssbSave.AccessibleDescription = Nothing
        Me.tssbSave.AccessibleName = Nothing
        resources.ApplyResources(Me.tssbSave, "tssbSave")
        Me.tssbSave.BackgroundImage = Nothing
        Me.tssbSave.Image = My.Resources.Resources.Save
        Me.tssbSave.Name = "tssbSave"
        '
        'tslmsg
        '
        Me.tslmsg.AccessibleDescription = Nothing
        Me.tslmsg.AccessibleName = Nothing
        resources.ApplyResources(Me.tslmsg, "tslmsg")
        Me.tslmsg.BackgroundImage = Nothing
        Me.tslmsg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tslmsg.Name = "tslmsg"
        '
        'sfd
        '
        Me.sfd.DefaultExt = "txt"
        resources.ApplyResources(Me.sfd, "sfd")
        '
        'frmCode
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmCode"
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.tlpMainText.ResumeLayout(False)
        Me.tlpMainText.PerformLayout()
        Me.cmsSrc.ResumeLayout(False)
        Me.cmsDst.ResumeLayout(False)
        Me.tlsCharacterSet.ResumeLayout(False)
        Me.tlsCharacterSet.PerformLayout()
        Me.tlBar.ResumeLayout(False)
        Me.tlBar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtsrc As System.Windows.Forms.TextBox
    Friend WithEvents txtdst As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents tlsCharacterSet As System.Windows.Forms.ToolStrip
    Friend WithEvents tlBar As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSimplifiedChinese As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbTraditionalChinese As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbConvert As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tslsrc As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tscbsrc As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tss As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsldst As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tscbdst As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tlpMainText As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tslmsg As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmsDst As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents sfd As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmsSrc As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlaseSaveDONOTCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tssbSave As System.Windows.Forms.ToolStripButton
End Class
