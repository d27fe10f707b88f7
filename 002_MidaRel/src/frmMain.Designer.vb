<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tscMain = New System.Windows.Forms.ToolStripContainer
        Me.stsStatus = New System.Windows.Forms.StatusStrip
        Me.tslAction = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslWordInfo = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslType = New System.Windows.Forms.ToolStripStatusLabel
        Me.splMain = New System.Windows.Forms.SplitContainer
        Me.tvwMain = New System.Windows.Forms.TreeView
        Me.imlWords = New System.Windows.Forms.ImageList(Me.components)
        Me.txtInfo = New System.Windows.Forms.TextBox
        Me.tosMain = New System.Windows.Forms.ToolStrip
        Me.ttxSearch = New System.Windows.Forms.ToolStripTextBox
        Me.tsbSearch = New System.Windows.Forms.ToolStripButton
        Me.tslDirection = New System.Windows.Forms.ToolStripSplitButton
        Me.tmiDir12 = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiDir21 = New System.Windows.Forms.ToolStripMenuItem
        Me.tscLanguages = New System.Windows.Forms.ToolStripComboBox
        Me.tsbSearchType = New System.Windows.Forms.ToolStripSplitButton
        Me.tmiSrchExact = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiSrchStarts = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiSrchContains = New System.Windows.Forms.ToolStripMenuItem
        Me.tsbNative = New System.Windows.Forms.ToolStripButton
        Me.mnsMain = New System.Windows.Forms.MenuStrip
        Me.tmiFile = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiExit = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiTools = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiImport = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiImportSimple = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiExport = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.tspTools1 = New System.Windows.Forms.ToolStripSeparator
        Me.tmiDictionaries = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.taWord = New MidaRel.MidaRelDataTableAdapters.taWord
        Me.tscMain.BottomToolStripPanel.SuspendLayout()
        Me.tscMain.ContentPanel.SuspendLayout()
        Me.tscMain.TopToolStripPanel.SuspendLayout()
        Me.tscMain.SuspendLayout()
        Me.stsStatus.SuspendLayout()
        Me.splMain.Panel1.SuspendLayout()
        Me.splMain.Panel2.SuspendLayout()
        Me.splMain.SuspendLayout()
        Me.tosMain.SuspendLayout()
        Me.mnsMain.SuspendLayout()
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
        Me.tscMain.BottomToolStripPanel.Controls.Add(Me.stsStatus)
        Me.tscMain.BottomToolStripPanel.Font = Nothing
        '
        'tscMain.ContentPanel
        '
        Me.tscMain.ContentPanel.AccessibleDescription = Nothing
        Me.tscMain.ContentPanel.AccessibleName = Nothing
        resources.ApplyResources(Me.tscMain.ContentPanel, "tscMain.ContentPanel")
        Me.tscMain.ContentPanel.BackgroundImage = Nothing
        Me.tscMain.ContentPanel.Controls.Add(Me.splMain)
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
        Me.tscMain.Name = "tscMain"
        '
        'tscMain.RightToolStripPanel
        '
        Me.tscMain.RightToolStripPanel.AccessibleDescription = Nothing
        Me.tscMain.RightToolStripPanel.AccessibleName = Nothing
        Me.tscMain.RightToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.tscMain.RightToolStripPanel, "tscMain.RightToolStripPanel")
        Me.tscMain.RightToolStripPanel.Font = Nothing
        '
        'tscMain.TopToolStripPanel
        '
        Me.tscMain.TopToolStripPanel.AccessibleDescription = Nothing
        Me.tscMain.TopToolStripPanel.AccessibleName = Nothing
        Me.tscMain.TopToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.tscMain.TopToolStripPanel, "tscMain.TopToolStripPanel")
        Me.tscMain.TopToolStripPanel.Controls.Add(Me.mnsMain)
        Me.tscMain.TopToolStripPanel.Controls.Add(Me.tosMain)
        Me.tscMain.TopToolStripPanel.Font = Nothing
        '
        'stsStatus
        '
        Me.stsStatus.AccessibleDescription = Nothing
        Me.stsStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.stsStatus, "stsStatus")
        Me.stsStatus.BackgroundImage = Nothing
        Me.stsStatus.Font = Nothing
        Me.stsStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslAction, Me.tslWordInfo, Me.tslType})
        Me.stsStatus.Name = "stsStatus"
        Me.stsStatus.ShowItemToolTips = True
        '
        'tslAction
        '
        Me.tslAction.AccessibleDescription = Nothing
        Me.tslAction.AccessibleName = Nothing
        resources.ApplyResources(Me.tslAction, "tslAction")
        Me.tslAction.BackgroundImage = Nothing
        Me.tslAction.Name = "tslAction"
        '
        'tslWordInfo
        '
        Me.tslWordInfo.AccessibleDescription = Nothing
        Me.tslWordInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.tslWordInfo, "tslWordInfo")
        Me.tslWordInfo.BackgroundImage = Nothing
        Me.tslWordInfo.Name = "tslWordInfo"
        Me.tslWordInfo.Spring = True
        '
        'tslType
        '
        Me.tslType.AccessibleDescription = Nothing
        Me.tslType.AccessibleName = Nothing
        resources.ApplyResources(Me.tslType, "tslType")
        Me.tslType.BackgroundImage = Nothing
        Me.tslType.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.tslType.Name = "tslType"
        '
        'splMain
        '
        Me.splMain.AccessibleDescription = Nothing
        Me.splMain.AccessibleName = Nothing
        resources.ApplyResources(Me.splMain, "splMain")
        Me.splMain.BackgroundImage = Nothing
        Me.splMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.splMain.Font = Nothing
        Me.splMain.Name = "splMain"
        '
        'splMain.Panel1
        '
        Me.splMain.Panel1.AccessibleDescription = Nothing
        Me.splMain.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.splMain.Panel1, "splMain.Panel1")
        Me.splMain.Panel1.BackgroundImage = Nothing
        Me.splMain.Panel1.Controls.Add(Me.tvwMain)
        Me.splMain.Panel1.Font = Nothing
        '
        'splMain.Panel2
        '
        Me.splMain.Panel2.AccessibleDescription = Nothing
        Me.splMain.Panel2.AccessibleName = Nothing
        resources.ApplyResources(Me.splMain.Panel2, "splMain.Panel2")
        Me.splMain.Panel2.BackgroundImage = Nothing
        Me.splMain.Panel2.Controls.Add(Me.txtInfo)
        Me.splMain.Panel2.Font = Nothing
        '
        'tvwMain
        '
        Me.tvwMain.AccessibleDescription = Nothing
        Me.tvwMain.AccessibleName = Nothing
        resources.ApplyResources(Me.tvwMain, "tvwMain")
        Me.tvwMain.BackgroundImage = Nothing
        Me.tvwMain.Font = Nothing
        Me.tvwMain.ImageList = Me.imlWords
        Me.tvwMain.Name = "tvwMain"
        '
        'imlWords
        '
        Me.imlWords.ImageStream = CType(resources.GetObject("imlWords.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlWords.TransparentColor = System.Drawing.Color.Transparent
        Me.imlWords.Images.SetKeyName(0, "SeeAlsoBack")
        Me.imlWords.Images.SetKeyName(1, "SeeAlso")
        Me.imlWords.Images.SetKeyName(2, "Phrase")
        Me.imlWords.Images.SetKeyName(3, "PhraseBack")
        Me.imlWords.Images.SetKeyName(4, "Lng1")
        Me.imlWords.Images.SetKeyName(5, "Lng2")
        Me.imlWords.Images.SetKeyName(6, "Nothing")
        '
        'txtInfo
        '
        Me.txtInfo.AccessibleDescription = Nothing
        Me.txtInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.txtInfo, "txtInfo")
        Me.txtInfo.BackColor = System.Drawing.SystemColors.Window
        Me.txtInfo.BackgroundImage = Nothing
        Me.txtInfo.Font = Nothing
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.ReadOnly = True
        Me.txtInfo.TabStop = False
        '
        'tosMain
        '
        Me.tosMain.AccessibleDescription = Nothing
        Me.tosMain.AccessibleName = Nothing
        resources.ApplyResources(Me.tosMain, "tosMain")
        Me.tosMain.BackgroundImage = Nothing
        Me.tosMain.Font = Nothing
        Me.tosMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ttxSearch, Me.tsbSearch, Me.tslDirection, Me.tscLanguages, Me.tsbSearchType, Me.tsbNative})
        Me.tosMain.Name = "tosMain"
        '
        'ttxSearch
        '
        Me.ttxSearch.AcceptsReturn = True
        Me.ttxSearch.AccessibleDescription = Nothing
        Me.ttxSearch.AccessibleName = Nothing
        resources.ApplyResources(Me.ttxSearch, "ttxSearch")
        Me.ttxSearch.Name = "ttxSearch"
        '
        'tsbSearch
        '
        Me.tsbSearch.AccessibleDescription = Nothing
        Me.tsbSearch.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbSearch, "tsbSearch")
        Me.tsbSearch.BackgroundImage = Nothing
        Me.tsbSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSearch.Name = "tsbSearch"
        '
        'tslDirection
        '
        Me.tslDirection.AccessibleDescription = Nothing
        Me.tslDirection.AccessibleName = Nothing
        resources.ApplyResources(Me.tslDirection, "tslDirection")
        Me.tslDirection.AutoToolTip = False
        Me.tslDirection.BackgroundImage = Nothing
        Me.tslDirection.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslDirection.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiDir12, Me.tmiDir21})
        Me.tslDirection.Name = "tslDirection"
        '
        'tmiDir12
        '
        Me.tmiDir12.AccessibleDescription = Nothing
        Me.tmiDir12.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiDir12, "tmiDir12")
        Me.tmiDir12.BackgroundImage = Nothing
        Me.tmiDir12.Checked = True
        Me.tmiDir12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tmiDir12.Name = "tmiDir12"
        Me.tmiDir12.ShortcutKeyDisplayString = Nothing
        '
        'tmiDir21
        '
        Me.tmiDir21.AccessibleDescription = Nothing
        Me.tmiDir21.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiDir21, "tmiDir21")
        Me.tmiDir21.BackgroundImage = Nothing
        Me.tmiDir21.Name = "tmiDir21"
        Me.tmiDir21.ShortcutKeyDisplayString = Nothing
        '
        'tscLanguages
        '
        Me.tscLanguages.AccessibleDescription = Nothing
        Me.tscLanguages.AccessibleName = Nothing
        resources.ApplyResources(Me.tscLanguages, "tscLanguages")
        Me.tscLanguages.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscLanguages.Name = "tscLanguages"
        '
        'tsbSearchType
        '
        Me.tsbSearchType.AccessibleDescription = Nothing
        Me.tsbSearchType.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbSearchType, "tsbSearchType")
        Me.tsbSearchType.BackgroundImage = Nothing
        Me.tsbSearchType.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiSrchExact, Me.tmiSrchStarts, Me.tmiSrchContains})
        Me.tsbSearchType.Image = My.Resources.Resources.Start
        Me.tsbSearchType.Name = "tsbSearchType"
        '
        'tmiSrchExact
        '
        Me.tmiSrchExact.AccessibleDescription = Nothing
        Me.tmiSrchExact.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiSrchExact, "tmiSrchExact")
        Me.tmiSrchExact.BackgroundImage = Nothing
        Me.tmiSrchExact.Image = My.Resources.Resources.Exact
        Me.tmiSrchExact.Name = "tmiSrchExact"
        Me.tmiSrchExact.ShortcutKeyDisplayString = Nothing
        '
        'tmiSrchStarts
        '
        Me.tmiSrchStarts.AccessibleDescription = Nothing
        Me.tmiSrchStarts.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiSrchStarts, "tmiSrchStarts")
        Me.tmiSrchStarts.BackgroundImage = Nothing
        Me.tmiSrchStarts.Checked = True
        Me.tmiSrchStarts.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tmiSrchStarts.Image = My.Resources.Resources.Start
        Me.tmiSrchStarts.Name = "tmiSrchStarts"
        Me.tmiSrchStarts.ShortcutKeyDisplayString = Nothing
        '
        'tmiSrchContains
        '
        Me.tmiSrchContains.AccessibleDescription = Nothing
        Me.tmiSrchContains.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiSrchContains, "tmiSrchContains")
        Me.tmiSrchContains.BackgroundImage = Nothing
        Me.tmiSrchContains.Image = My.Resources.Resources.Contains
        Me.tmiSrchContains.Name = "tmiSrchContains"
        Me.tmiSrchContains.ShortcutKeyDisplayString = Nothing
        '
        'tsbNative
        '
        Me.tsbNative.AccessibleDescription = Nothing
        Me.tsbNative.AccessibleName = Nothing
        resources.ApplyResources(Me.tsbNative, "tsbNative")
        Me.tsbNative.BackgroundImage = Nothing
        Me.tsbNative.Checked = True
        Me.tsbNative.CheckOnClick = True
        Me.tsbNative.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsbNative.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbNative.Image = My.Resources.Resources.Ж
        Me.tsbNative.Name = "tsbNative"
        '
        'mnsMain
        '
        Me.mnsMain.AccessibleDescription = Nothing
        Me.mnsMain.AccessibleName = Nothing
        resources.ApplyResources(Me.mnsMain, "mnsMain")
        Me.mnsMain.BackgroundImage = Nothing
        Me.mnsMain.Font = Nothing
        Me.mnsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiFile, Me.tmiTools, Me.tmiHelp})
        Me.mnsMain.Name = "mnsMain"
        '
        'tmiFile
        '
        Me.tmiFile.AccessibleDescription = Nothing
        Me.tmiFile.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiFile, "tmiFile")
        Me.tmiFile.BackgroundImage = Nothing
        Me.tmiFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiExit})
        Me.tmiFile.Name = "tmiFile"
        Me.tmiFile.ShortcutKeyDisplayString = Nothing
        '
        'tmiExit
        '
        Me.tmiExit.AccessibleDescription = Nothing
        Me.tmiExit.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiExit, "tmiExit")
        Me.tmiExit.BackgroundImage = Nothing
        Me.tmiExit.Name = "tmiExit"
        '
        'tmiTools
        '
        Me.tmiTools.AccessibleDescription = Nothing
        Me.tmiTools.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiTools, "tmiTools")
        Me.tmiTools.BackgroundImage = Nothing
        Me.tmiTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiImport, Me.tmiExport, Me.tmiSettings, Me.tspTools1, Me.tmiDictionaries})
        Me.tmiTools.Name = "tmiTools"
        Me.tmiTools.ShortcutKeyDisplayString = Nothing
        '
        'tmiImport
        '
        Me.tmiImport.AccessibleDescription = Nothing
        Me.tmiImport.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiImport, "tmiImport")
        Me.tmiImport.BackgroundImage = Nothing
        Me.tmiImport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiImportSimple})
        Me.tmiImport.Name = "tmiImport"
        Me.tmiImport.ShortcutKeyDisplayString = Nothing
        '
        'tmiImportSimple
        '
        Me.tmiImportSimple.AccessibleDescription = Nothing
        Me.tmiImportSimple.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiImportSimple, "tmiImportSimple")
        Me.tmiImportSimple.BackgroundImage = Nothing
        Me.tmiImportSimple.Name = "tmiImportSimple"
        Me.tmiImportSimple.ShortcutKeyDisplayString = Nothing
        '
        'tmiExport
        '
        Me.tmiExport.AccessibleDescription = Nothing
        Me.tmiExport.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiExport, "tmiExport")
        Me.tmiExport.BackgroundImage = Nothing
        Me.tmiExport.Name = "tmiExport"
        Me.tmiExport.ShortcutKeyDisplayString = Nothing
        '
        'tmiSettings
        '
        Me.tmiSettings.AccessibleDescription = Nothing
        Me.tmiSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiSettings, "tmiSettings")
        Me.tmiSettings.BackgroundImage = Nothing
        Me.tmiSettings.Name = "tmiSettings"
        Me.tmiSettings.ShortcutKeyDisplayString = Nothing
        '
        'tspTools1
        '
        Me.tspTools1.AccessibleDescription = Nothing
        Me.tspTools1.AccessibleName = Nothing
        resources.ApplyResources(Me.tspTools1, "tspTools1")
        Me.tspTools1.Name = "tspTools1"
        '
        'tmiDictionaries
        '
        Me.tmiDictionaries.AccessibleDescription = Nothing
        Me.tmiDictionaries.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiDictionaries, "tmiDictionaries")
        Me.tmiDictionaries.BackgroundImage = Nothing
        Me.tmiDictionaries.Name = "tmiDictionaries"
        Me.tmiDictionaries.ShortcutKeyDisplayString = Nothing
        '
        'tmiHelp
        '
        Me.tmiHelp.AccessibleDescription = Nothing
        Me.tmiHelp.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiHelp, "tmiHelp")
        Me.tmiHelp.BackgroundImage = Nothing
        Me.tmiHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiAbout})
        Me.tmiHelp.Name = "tmiHelp"
        Me.tmiHelp.ShortcutKeyDisplayString = Nothing
        '
        'tmiAbout
        '
        Me.tmiAbout.AccessibleDescription = Nothing
        Me.tmiAbout.AccessibleName = Nothing
        resources.ApplyResources(Me.tmiAbout, "tmiAbout")
        Me.tmiAbout.BackgroundImage = Nothing
        Me.tmiAbout.Image = My.Resources.Resources.MidaRel
        Me.tmiAbout.Name = "tmiAbout"
        Me.tmiAbout.ShortcutKeyDisplayString = Nothing
        '
        'taWord
        '
        Me.taWord.ClearBeforeFill = True
        '
        'frmMain
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.tscMain)
        Me.Font = Nothing
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.mnsMain
        Me.Name = "frmMain"
        Me.tscMain.BottomToolStripPanel.ResumeLayout(False)
        Me.tscMain.BottomToolStripPanel.PerformLayout()
        Me.tscMain.ContentPanel.ResumeLayout(False)
        Me.tscMain.TopToolStripPanel.ResumeLayout(False)
        Me.tscMain.TopToolStripPanel.PerformLayout()
        Me.tscMain.ResumeLayout(False)
        Me.tscMain.PerformLayout()
        Me.stsStatus.ResumeLayout(False)
        Me.stsStatus.PerformLayout()
        Me.splMain.Panel1.ResumeLayout(False)
        Me.splMain.Panel2.ResumeLayout(False)
        Me.splMain.Panel2.PerformLayout()
        Me.splMain.ResumeLayout(False)
        Me.tosMain.ResumeLayout(False)
        Me.tosMain.PerformLayout()
        Me.mnsMain.ResumeLayout(False)
        Me.mnsMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tscMain As System.Windows.Forms.ToolStripContainer
    Friend WithEvents mnsMain As System.Windows.Forms.MenuStrip
    Friend WithEvents tmiTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiImportSimple As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tosMain As System.Windows.Forms.ToolStrip
    Friend WithEvents ttxSearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbSearch As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslDirection As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents tscLanguages As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tmiDir12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiDir21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents splMain As System.Windows.Forms.SplitContainer
    Friend WithEvents tvwMain As System.Windows.Forms.TreeView
    Friend WithEvents txtInfo As System.Windows.Forms.TextBox
    Friend WithEvents imlWords As System.Windows.Forms.ImageList
    Friend WithEvents taWord As MidaRel.MidaRelDataTableAdapters.taWord
    Friend WithEvents stsStatus As System.Windows.Forms.StatusStrip
    Friend WithEvents tslAction As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslWordInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbSearchType As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents tmiSrchExact As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiSrchStarts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiSrchContains As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tslType As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbNative As System.Windows.Forms.ToolStripButton
    Friend WithEvents tmiHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmiExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspTools1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tmiDictionaries As System.Windows.Forms.ToolStripMenuItem

End Class
