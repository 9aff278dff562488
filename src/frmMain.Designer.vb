<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickConvertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvanceConvertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileConvertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMain = New System.Windows.Forms.ToolStrip()
        Me.tsbRead = New System.Windows.Forms.ToolStripButton()
        Me.tsbCode = New System.Windows.Forms.ToolStripButton()
        Me.tsbFile = New System.Windows.Forms.ToolStripButton()
        Me.cmsNI = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiShowMain = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiQC = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiAC = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiFC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.niMain = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.picBG = New System.Windows.Forms.PictureBox()
        Me.MenuStrip.SuspendLayout()
        Me.tsMain.SuspendLayout()
        Me.cmsNI.SuspendLayout()
        CType(Me.picBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.AccessibleDescription = Nothing
        Me.MenuStrip.AccessibleName = Nothing
        resources.ApplyResources(Me.MenuStrip, "MenuStrip")
        Me.MenuStrip.BackgroundImage = Nothing
        Me.MenuStrip.Font = Nothing
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem, Me.OptionToolStripMenuItem, Me.ToolsToolStripMenuItem})
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.AccessibleDescription = Nothing
        Me.FileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.FileToolStripMenuItem.BackgroundImage = Nothing
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.AccessibleDescription = Nothing
        Me.ExitToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        Me.ExitToolStripMenuItem.BackgroundImage = Nothing
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.ExitICon
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.AccessibleDescription = Nothing
        Me.AboutToolStripMenuItem.AccessibleName = Nothing
        Me.AboutToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        Me.AboutToolStripMenuItem.BackgroundImage = Nothing
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.About
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        Me.AboutToolStripMenuItem.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'OptionToolStripMenuItem
        '
        Me.OptionToolStripMenuItem.AccessibleDescription = Nothing
        Me.OptionToolStripMenuItem.AccessibleName = Nothing
        Me.OptionToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.OptionToolStripMenuItem, "OptionToolStripMenuItem")
        Me.OptionToolStripMenuItem.BackgroundImage = Nothing
        Me.OptionToolStripMenuItem.Image = My.Resources.Resources.OptionIcon
        Me.OptionToolStripMenuItem.Name = "OptionToolStripMenuItem"
        Me.OptionToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.AccessibleDescription = Nothing
        Me.ToolsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolsToolStripMenuItem, "ToolsToolStripMenuItem")
        Me.ToolsToolStripMenuItem.BackgroundImage = Nothing
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuickConvertToolStripMenuItem, Me.AdvanceConvertToolStripMenuItem, Me.FileConvertToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'QuickConvertToolStripMenuItem
        '
        Me.QuickConvertToolStripMenuItem.AccessibleDescription = Nothing
        Me.QuickConvertToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.QuickConvertToolStripMenuItem, "QuickConvertToolStripMenuItem")
        Me.QuickConvertToolStripMenuItem.BackgroundImage = Nothing
        Me.QuickConvertToolStripMenuItem.Image = My.Resources.Resources.QuickConvert
        Me.QuickConvertToolStripMenuItem.Name = "QuickConvertToolStripMenuItem"
        Me.QuickConvertToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'AdvanceConvertToolStripMenuItem
        '
        Me.AdvanceConvertToolStripMenuItem.AccessibleDescription = Nothing
        Me.AdvanceConvertToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AdvanceConvertToolStripMenuItem, "AdvanceConvertToolStripMenuItem")
        Me.AdvanceConvertToolStripMenuItem.BackgroundImage = Nothing
        Me.AdvanceConvertToolStripMenuItem.Image = My.Resources.Resources.AdvanceConvert
        Me.AdvanceConvertToolStripMenuItem.Name = "AdvanceConvertToolStripMenuItem"
        Me.AdvanceConvertToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'FileConvertToolStripMenuItem
        '
        Me.FileConvertToolStripMenuItem.AccessibleDescription = Nothing
        Me.FileConvertToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FileConvertToolStripMenuItem, "FileConvertToolStripMenuItem")
        Me.FileConvertToolStripMenuItem.BackgroundImage = Nothing
        Me.FileConvertToolStripMenuItem.Image = My.Resources.Resources.FileConvert
        Me.FileConvertToolStripMenuItem.Name = "FileConvertToolStripMenuItem"
        Me.FileConvertToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'tsMain
        '
        Me.tsMain.AccessibleDescription = Nothing
        Me.tsMain.AccessibleName = Nothing
        resources.ApplyResources(Me.tsMain, "tsMain")
        Me.tsMain.BackgroundImage = Nothing
        Me.tsMain.Font = Nothing
        Me.tsMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRead, Me.tsbCode, Me.tsbFile})
        Me.tsMain.Name = "tsMain"
        Me.tsMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'tsbRead
        '
        Me.tsbRead.AccessibleDescription = Nothing
        Me.tsbRead.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbRead, "tsbRead")
        Me.tsbRead.BackgroundImage = Nothing
        Me.tsbRead.Image = My.Resources.Resources.QuickConvert
        Me.tsbRead.Name = "tsbRead"
        '
        'tsbCode
        '
        Me.tsbCode.AccessibleDescription = Nothing
        Me.tsbCode.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbCode, "tsbCode")
        Me.tsbCode.BackgroundImage = Nothing
        Me.tsbCode.Image = My.Resources.Resources.AdvanceConvert
        Me.tsbCode.Name = "tsbCode"
        '
        'tsbFile
        '
        Me.tsbFile.AccessibleDescription = Nothing
        Me.tsbFile.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbFile, "tsbFile")
        Me.tsbFile.BackgroundImage = Nothing
        Me.tsbFile.Image = My.Resources.Resources.FileConvert
        Me.tsbFile.Name = "tsbFile"
        '
        'cmsNI
        '
        Me.cmsNI.AccessibleDescription = Nothing
        Me.cmsNI.AccessibleName = Nothing
        resources.ApplyResources(Me.cmsNI, "cmsNI")
        Me.cmsNI.BackgroundImage = Nothing
        Me.cmsNI.Font = Nothing
        Me.cmsNI.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiShowMain, Me.ToolStripSeparator1, Me.tsmiQC, Me.tsmiAC, Me.tsmiFC, Me.ToolStripSeparator2, Me.tsmiOption, Me.ToolStripSeparator3, Me.tsmiAbout, Me.ToolStripSeparator4, Me.tsmiExit})
        Me.cmsNI.Name = "cmsNI"
        Me.cmsNI.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'tsmiShowMain
        '
        Me.tsmiShowMain.AccessibleDescription = Nothing
        Me.tsmiShowMain.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiShowMain, "tsmiShowMain")
        Me.tsmiShowMain.BackgroundImage = Nothing
        Me.tsmiShowMain.Image = My.Resources.Resources.Converter
        Me.tsmiShowMain.Name = "tsmiShowMain"
        Me.tsmiShowMain.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsmiQC
        '
        Me.tsmiQC.AccessibleDescription = Nothing
        Me.tsmiQC.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiQC, "tsmiQC")
        Me.tsmiQC.BackgroundImage = Nothing
        Me.tsmiQC.Image = My.Resources.Resources.QuickConvert
        Me.tsmiQC.Name = "tsmiQC"
        Me.tsmiQC.ShortcutKeyDisplayString = Nothing
        '
        'tsmiAC
        '
        Me.tsmiAC.AccessibleDescription = Nothing
        Me.tsmiAC.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiAC, "tsmiAC")
        Me.tsmiAC.BackgroundImage = Nothing
        Me.tsmiAC.Image = My.Resources.Resources.AdvanceConvert
        Me.tsmiAC.Name = "tsmiAC"
        Me.tsmiAC.ShortcutKeyDisplayString = Nothing
        '
        'tsmiFC
        '
        Me.tsmiFC.AccessibleDescription = Nothing
        Me.tsmiFC.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiFC, "tsmiFC")
        Me.tsmiFC.BackgroundImage = Nothing
        Me.tsmiFC.Image = My.Resources.Resources.FileConvert
        Me.tsmiFC.Name = "tsmiFC"
        Me.tsmiFC.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'tsmiOption
        '
        Me.tsmiOption.AccessibleDescription = Nothing
        Me.tsmiOption.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiOption, "tsmiOption")
        Me.tsmiOption.BackgroundImage = Nothing
        Me.tsmiOption.Image = My.Resources.Resources.OptionIcon1
        Me.tsmiOption.Name = "tsmiOption"
        Me.tsmiOption.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'tsmiAbout
        '
        Me.tsmiAbout.AccessibleDescription = Nothing
        Me.tsmiAbout.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiAbout, "tsmiAbout")
        Me.tsmiAbout.BackgroundImage = Nothing
        Me.tsmiAbout.Image = My.Resources.Resources.About
        Me.tsmiAbout.Name = "tsmiAbout"
        Me.tsmiAbout.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AccessibleDescription = Nothing
        Me.ToolStripSeparator4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'tsmiExit
        '
        Me.tsmiExit.AccessibleDescription = Nothing
        Me.tsmiExit.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiExit, "tsmiExit")
        Me.tsmiExit.BackgroundImage = Nothing
        Me.tsmiExit.Image = My.Resources.Resources.ExitICon
        Me.tsmiExit.Name = "tsmiExit"
        Me.tsmiExit.ShortcutKeyDisplayString = Nothing
        '
        'niMain
        '
        resources.ApplyResources(Me.niMain, "niMain")
        Me.niMain.ContextMenuStrip = Me.cmsNI
        '
        'picBG
        '
        Me.picBG.AccessibleDescription = Nothing
        Me.picBG.AccessibleName = Nothing
        resources.ApplyResources(Me.picBG, "picBG")
        Me.picBG.BackColor = System.Drawing.Color.White
        Me.picBG.BackgroundImage = Nothing
        Me.picBG.Font = Nothing
        Me.picBG.Image = My.Resources.Resources.ConverterBG
        Me.picBG.ImageLocation = Nothing
        Me.picBG.Name = "picBG"
        Me.picBG.TabStop = False
        '
        'frmMain
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.picBG)
        Me.Controls.Add(Me.tsMain)
        Me.Controls.Add(Me.MenuStrip)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        Me.cmsNI.ResumeLayout(False)
        CType(Me.picBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents cmsNI As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents niMain As System.Windows.Forms.NotifyIcon
    Friend WithEvents picBG As System.Windows.Forms.PictureBox
    Friend WithEvents tsmiShowMain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbRead As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCode As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickConvertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvanceConvertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileConvertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiQC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiFC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiExit As System.Windows.Forms.ToolStripMenuItem

End Class
