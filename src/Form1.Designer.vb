<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsBtnEnum = New System.Windows.Forms.ToolStripButton
        Me.tsBtnExport = New System.Windows.Forms.ToolStripSplitButton
        Me.tsBtnExportHidden = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.lbKeys = New System.Windows.Forms.ToolStripLabel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.EnumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.websiteMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.pList = New System.Windows.Forms.ListBox
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dlgSave
        '
        Me.dlgSave.DefaultExt = "txt"
        resources.ApplyResources(Me.dlgSave, "dlgSave")
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = Nothing
        Me.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackgroundImage = Nothing
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Controls.Add(Me.MenuStrip1)
        Me.Panel1.Font = Nothing
        Me.Panel1.Name = "Panel1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackgroundImage = Nothing
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnEnum, Me.tsBtnExport, Me.ToolStripSeparator1, Me.lbKeys})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'tsBtnEnum
        '
        Me.tsBtnEnum.AccessibleDescription = Nothing
        Me.tsBtnEnum.AccessibleName = Nothing
        resources.ApplyResources(Me.tsBtnEnum, "tsBtnEnum")
        Me.tsBtnEnum.BackgroundImage = Nothing
        Me.tsBtnEnum.Image = Global.syleBex.My.Resources.Resources.enumerate
        Me.tsBtnEnum.Name = "tsBtnEnum"
        '
        'tsBtnExport
        '
        Me.tsBtnExport.AccessibleDescription = Nothing
        Me.tsBtnExport.AccessibleName = Nothing
        resources.ApplyResources(Me.tsBtnExport, "tsBtnExport")
        Me.tsBtnExport.BackgroundImage = Nothing
        Me.tsBtnExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnExportHidden})
        Me.tsBtnExport.Image = Global.syleBex.My.Resources.Resources.export
        Me.tsBtnExport.Name = "tsBtnExport"
        '
        'tsBtnExportHidden
        '
        Me.tsBtnExportHidden.AccessibleDescription = Nothing
        Me.tsBtnExportHidden.AccessibleName = Nothing
        resources.ApplyResources(Me.tsBtnExportHidden, "tsBtnExportHidden")
        Me.tsBtnExportHidden.BackgroundImage = Nothing
        Me.tsBtnExportHidden.Name = "tsBtnExportHidden"
        Me.tsBtnExportHidden.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'lbKeys
        '
        Me.lbKeys.AccessibleDescription = Nothing
        Me.lbKeys.AccessibleName = Nothing
        resources.ApplyResources(Me.lbKeys, "lbKeys")
        Me.lbKeys.BackgroundImage = Nothing
        Me.lbKeys.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lbKeys.Name = "lbKeys"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AccessibleDescription = Nothing
        Me.MenuStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.BackgroundImage = Nothing
        Me.MenuStrip1.Font = Nothing
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolStripMenuItem1, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.AccessibleDescription = Nothing
        Me.FileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.FileToolStripMenuItem.BackgroundImage = Nothing
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.AccessibleDescription = Nothing
        Me.QuitToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.QuitToolStripMenuItem, "QuitToolStripMenuItem")
        Me.QuitToolStripMenuItem.BackgroundImage = Nothing
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.AccessibleDescription = Nothing
        Me.ToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.BackgroundImage = Nothing
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnumToolStripMenuItem, Me.ExportToFileToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'EnumToolStripMenuItem
        '
        Me.EnumToolStripMenuItem.AccessibleDescription = Nothing
        Me.EnumToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.EnumToolStripMenuItem, "EnumToolStripMenuItem")
        Me.EnumToolStripMenuItem.BackgroundImage = Nothing
        Me.EnumToolStripMenuItem.Name = "EnumToolStripMenuItem"
        Me.EnumToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ExportToFileToolStripMenuItem
        '
        Me.ExportToFileToolStripMenuItem.AccessibleDescription = Nothing
        Me.ExportToFileToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ExportToFileToolStripMenuItem, "ExportToFileToolStripMenuItem")
        Me.ExportToFileToolStripMenuItem.BackgroundImage = Nothing
        Me.ExportToFileToolStripMenuItem.Name = "ExportToFileToolStripMenuItem"
        Me.ExportToFileToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.AccessibleDescription = Nothing
        Me.HelpToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        Me.HelpToolStripMenuItem.BackgroundImage = Nothing
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.websiteMenuItem2, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'websiteMenuItem2
        '
        Me.websiteMenuItem2.AccessibleDescription = Nothing
        Me.websiteMenuItem2.AccessibleName = Nothing
        resources.ApplyResources(Me.websiteMenuItem2, "websiteMenuItem2")
        Me.websiteMenuItem2.BackgroundImage = Nothing
        Me.websiteMenuItem2.Name = "websiteMenuItem2"
        Me.websiteMenuItem2.ShortcutKeyDisplayString = Nothing
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.AccessibleDescription = Nothing
        Me.AboutToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        Me.AboutToolStripMenuItem.BackgroundImage = Nothing
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'StatusBar1
        '
        Me.StatusBar1.AccessibleDescription = Nothing
        Me.StatusBar1.AccessibleName = Nothing
        resources.ApplyResources(Me.StatusBar1, "StatusBar1")
        Me.StatusBar1.BackgroundImage = Nothing
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.ShowPanels = True
        '
        'StatusBarPanel1
        '
        resources.ApplyResources(Me.StatusBarPanel1, "StatusBarPanel1")
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Icon = Nothing
        '
        'StatusBarPanel2
        '
        resources.ApplyResources(Me.StatusBarPanel2, "StatusBarPanel2")
        Me.StatusBarPanel2.Icon = Nothing
        '
        'pList
        '
        Me.pList.AccessibleDescription = Nothing
        Me.pList.AccessibleName = Nothing
        resources.ApplyResources(Me.pList, "pList")
        Me.pList.BackgroundImage = Nothing
        Me.pList.Font = Nothing
        Me.pList.Name = "pList"
        Me.pList.Sorted = True
        '
        'Form1
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.pList)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = Nothing
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


#Region " - Windows Form Designer generated code - "

    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents EnumToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExportToFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents websiteMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsBtnExport As ToolStripSplitButton
    Friend WithEvents tsBtnExportHidden As ToolStripMenuItem
    Friend WithEvents tsBtnEnum As ToolStripButton
    Friend WithEvents lbKeys As ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents pList As System.Windows.Forms.ListBox

#End Region

End Class
