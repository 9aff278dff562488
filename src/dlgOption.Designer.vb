<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgOption
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgOption))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.lstAvailable = New System.Windows.Forms.ListBox
        Me.SupportEncodingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SupportEncodingDS = New Global.Converter.EncodingDataSet
        Me.lstAA = New System.Windows.Forms.ListBox
        Me.AAEncodingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AAEncodingDS = New Global.Converter.EncodingDataSet
        Me.labAvailable = New System.Windows.Forms.Label
        Me.labAA = New System.Windows.Forms.Label
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel
        Me.tlpCMD = New System.Windows.Forms.TableLayoutPanel
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDel = New System.Windows.Forms.Button
        Me.lab = New System.Windows.Forms.Label
        Me.flpSTH = New System.Windows.Forms.FlowLayoutPanel
        Me.labST = New System.Windows.Forms.Label
        Me.chkSC = New System.Windows.Forms.CheckBox
        Me.chkTC = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SupportEncodingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupportEncodingDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AAEncodingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AAEncodingDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpMain.SuspendLayout()
        Me.tlpCMD.SuspendLayout()
        Me.flpSTH.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnReset, 0, 0)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AccessibleDescription = Nothing
        Me.Cancel_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.BackgroundImage = Nothing
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Font = Nothing
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = Nothing
        Me.OK_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.BackgroundImage = Nothing
        Me.OK_Button.Font = Nothing
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.AccessibleDescription = Nothing
        Me.btnReset.AccessibleName = Nothing
        resources.ApplyResources(Me.btnReset, "btnReset")
        Me.btnReset.BackgroundImage = Nothing
        Me.btnReset.Font = Nothing
        Me.btnReset.Name = "btnReset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'lstAvailable
        '
        Me.lstAvailable.AccessibleDescription = Nothing
        Me.lstAvailable.AccessibleName = Nothing
        resources.ApplyResources(Me.lstAvailable, "lstAvailable")
        Me.lstAvailable.BackgroundImage = Nothing
        Me.lstAvailable.DataSource = Me.SupportEncodingBindingSource
        Me.lstAvailable.DisplayMember = "Display Name"
        Me.lstAvailable.Font = Nothing
        Me.lstAvailable.FormattingEnabled = True
        Me.lstAvailable.Name = "lstAvailable"
        Me.lstAvailable.ValueMember = "CodePage"
        '
        'SupportEncodingBindingSource
        '
        Me.SupportEncodingBindingSource.DataMember = "Encoding"
        Me.SupportEncodingBindingSource.DataSource = Me.SupportEncodingDS
        Me.SupportEncodingDS.DefaultViewManager.DataViewSettings("Encoding").Sort = "Display Name"
        '
        'SupportEncodingDS
        '
        Me.SupportEncodingDS.DataSetName = "SupportEncodingDS"
        Me.SupportEncodingDS.Locale = New System.Globalization.CultureInfo("")
        Me.SupportEncodingDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lstAA
        '
        Me.lstAA.AccessibleDescription = Nothing
        Me.lstAA.AccessibleName = Nothing
        resources.ApplyResources(Me.lstAA, "lstAA")
        Me.lstAA.BackgroundImage = Nothing
        Me.lstAA.DataSource = Me.AAEncodingBindingSource
        Me.lstAA.DisplayMember = "Display Name"
        Me.lstAA.Font = Nothing
        Me.lstAA.FormattingEnabled = True
        Me.lstAA.Name = "lstAA"
        Me.lstAA.ValueMember = "CodePage"
        '
        'AAEncodingBindingSource
        '
        Me.AAEncodingBindingSource.DataMember = "Encoding"
        Me.AAEncodingBindingSource.DataSource = Me.AAEncodingDS
        Me.AAEncodingDS.DefaultViewManager.DataViewSettings("Encoding").Sort = "Display Name"
        '
        'AAEncodingDS
        '
        Me.AAEncodingDS.DataSetName = "AAEncodingDS"
        Me.AAEncodingDS.Locale = New System.Globalization.CultureInfo("")
        Me.AAEncodingDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'labAvailable
        '
        Me.labAvailable.AccessibleDescription = Nothing
        Me.labAvailable.AccessibleName = Nothing
        resources.ApplyResources(Me.labAvailable, "labAvailable")
        Me.labAvailable.Font = Nothing
        Me.labAvailable.Name = "labAvailable"
        '
        'labAA
        '
        Me.labAA.AccessibleDescription = Nothing
        Me.labAA.AccessibleName = Nothing
        resources.ApplyResources(Me.labAA, "labAA")
        Me.labAA.Font = Nothing
        Me.labAA.Name = "labAA"
        '
        'tlpMain
        '
        Me.tlpMain.AccessibleDescription = Nothing
        Me.tlpMain.AccessibleName = Nothing
        resources.ApplyResources(Me.tlpMain, "tlpMain")
        Me.tlpMain.BackgroundImage = Nothing
        Me.tlpMain.Controls.Add(Me.lstAvailable, 0, 2)
        Me.tlpMain.Controls.Add(Me.labAvailable, 0, 1)
        Me.tlpMain.Controls.Add(Me.lstAA, 2, 2)
        Me.tlpMain.Controls.Add(Me.labAA, 2, 1)
        Me.tlpMain.Controls.Add(Me.tlpCMD, 1, 2)
        Me.tlpMain.Controls.Add(Me.lab, 0, 0)
        Me.tlpMain.Controls.Add(Me.TableLayoutPanel1, 2, 4)
        Me.tlpMain.Controls.Add(Me.flpSTH, 0, 3)
        Me.tlpMain.Font = Nothing
        Me.tlpMain.Name = "tlpMain"
        '
        'tlpCMD
        '
        Me.tlpCMD.AccessibleDescription = Nothing
        Me.tlpCMD.AccessibleName = Nothing
        resources.ApplyResources(Me.tlpCMD, "tlpCMD")
        Me.tlpCMD.BackgroundImage = Nothing
        Me.tlpCMD.Controls.Add(Me.btnAdd, 0, 0)
        Me.tlpCMD.Controls.Add(Me.btnDel, 0, 1)
        Me.tlpCMD.Font = Nothing
        Me.tlpCMD.Name = "tlpCMD"
        '
        'btnAdd
        '
        Me.btnAdd.AccessibleDescription = Nothing
        Me.btnAdd.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAdd, "btnAdd")
        Me.btnAdd.BackgroundImage = Nothing
        Me.btnAdd.Font = Nothing
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDel
        '
        Me.btnDel.AccessibleDescription = Nothing
        Me.btnDel.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDel, "btnDel")
        Me.btnDel.BackgroundImage = Nothing
        Me.btnDel.Font = Nothing
        Me.btnDel.Name = "btnDel"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'lab
        '
        Me.lab.AccessibleDescription = Nothing
        Me.lab.AccessibleName = Nothing
        resources.ApplyResources(Me.lab, "lab")
        Me.tlpMain.SetColumnSpan(Me.lab, 3)
        Me.lab.Font = Nothing
        Me.lab.Name = "lab"
        '
        'flpSTH
        '
        Me.flpSTH.AccessibleDescription = Nothing
        Me.flpSTH.AccessibleName = Nothing
        resources.ApplyResources(Me.flpSTH, "flpSTH")
        Me.flpSTH.BackgroundImage = Nothing
        Me.tlpMain.SetColumnSpan(Me.flpSTH, 3)
        Me.flpSTH.Controls.Add(Me.labST)
        Me.flpSTH.Controls.Add(Me.chkSC)
        Me.flpSTH.Controls.Add(Me.chkTC)
        Me.flpSTH.Font = Nothing
        Me.flpSTH.Name = "flpSTH"
        '
        'labST
        '
        Me.labST.AccessibleDescription = Nothing
        Me.labST.AccessibleName = Nothing
        resources.ApplyResources(Me.labST, "labST")
        Me.labST.Font = Nothing
        Me.labST.Name = "labST"
        '
        'chkSC
        '
        Me.chkSC.AccessibleDescription = Nothing
        Me.chkSC.AccessibleName = Nothing
        resources.ApplyResources(Me.chkSC, "chkSC")
        Me.chkSC.BackgroundImage = Nothing
        Me.chkSC.Font = Nothing
        Me.chkSC.Name = "chkSC"
        Me.chkSC.UseVisualStyleBackColor = True
        '
        'chkTC
        '
        Me.chkTC.AccessibleDescription = Nothing
        Me.chkTC.AccessibleName = Nothing
        resources.ApplyResources(Me.chkTC, "chkTC")
        Me.chkTC.BackgroundImage = Nothing
        Me.chkTC.Font = Nothing
        Me.chkTC.Name = "chkTC"
        Me.chkTC.UseVisualStyleBackColor = True
        '
        'dlgOption
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.tlpMain)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgOption"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.SupportEncodingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupportEncodingDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AAEncodingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AAEncodingDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpMain.ResumeLayout(False)
        Me.tlpMain.PerformLayout()
        Me.tlpCMD.ResumeLayout(False)
        Me.flpSTH.ResumeLayout(False)
        Me.flpSTH.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lstAvailable As System.Windows.Forms.ListBox
    Friend WithEvents lstAA As System.Windows.Forms.ListBox
    Friend WithEvents labAvailable As System.Windows.Forms.Label
    Friend WithEvents labAA As System.Windows.Forms.Label
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpCMD As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents lab As System.Windows.Forms.Label
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents flpSTH As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents labST As System.Windows.Forms.Label
    Friend WithEvents chkSC As System.Windows.Forms.CheckBox
    Friend WithEvents chkTC As System.Windows.Forms.CheckBox
    Friend WithEvents SupportEncodingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SupportEncodingDS As Global.Converter.EncodingDataSet
    Friend WithEvents AAEncodingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AAEncodingDS As Global.Converter.EncodingDataSet
End Class
