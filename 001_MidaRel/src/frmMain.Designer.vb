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
        Me.splMain = New System.Windows.Forms.SplitContainer
        Me.tvwMain = New System.Windows.Forms.TreeView
        Me.imlWords = New System.Windows.Forms.ImageList(Me.components)
        Me.txtInfo = New System.Windows.Forms.TextBox
        Me.mnsMain = New System.Windows.Forms.MenuStrip
        Me.tmiTools = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiImport = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiImportSimple = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiExport = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.tosMain = New System.Windows.Forms.ToolStrip
        Me.ttxSearch = New System.Windows.Forms.ToolStripTextBox
        Me.tsbSearch = New System.Windows.Forms.ToolStripButton
        Me.tslDirection = New System.Windows.Forms.ToolStripSplitButton
        Me.tmiDir12 = New System.Windows.Forms.ToolStripMenuItem
        Me.tmiDir21 = New System.Windows.Forms.ToolStripMenuItem
        Me.tscLanguages = New System.Windows.Forms.ToolStripComboBox
        Me.taWord = New MidaRel.MidaRelDataTableAdapters.taWord
        Me.tscMain.BottomToolStripPanel.SuspendLayout()
        Me.tscMain.ContentPanel.SuspendLayout()
        Me.tscMain.TopToolStripPanel.SuspendLayout()
        Me.tscMain.SuspendLayout()
        Me.stsStatus.SuspendLayout()
        Me.splMain.Panel1.SuspendLayout()
        Me.splMain.Panel2.SuspendLayout()
        Me.splMain.SuspendLayout()
        Me.mnsMain.SuspendLayout()
        Me.tosMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tscMain
        '
        '
        'tscMain.BottomToolStripPanel
        '
        Me.tscMain.BottomToolStripPanel.Controls.Add(Me.stsStatus)
        '
        'tscMain.ContentPanel
        '
        Me.tscMain.ContentPanel.Controls.Add(Me.splMain)
        Me.tscMain.ContentPanel.Size = New System.Drawing.Size(523, 340)
        Me.tscMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tscMain.Location = New System.Drawing.Point(0, 0)
        Me.tscMain.Name = "tscMain"
        Me.tscMain.Size = New System.Drawing.Size(523, 411)
        Me.tscMain.TabIndex = 0
        Me.tscMain.Text = "ToolStripContainer1"
        '
        'tscMain.TopToolStripPanel
        '
        Me.tscMain.TopToolStripPanel.Controls.Add(Me.mnsMain)
        Me.tscMain.TopToolStripPanel.Controls.Add(Me.tosMain)
        '
        'stsStatus
        '
        Me.stsStatus.Dock = System.Windows.Forms.DockStyle.None
        Me.stsStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslAction, Me.tslWordInfo})
        Me.stsStatus.Location = New System.Drawing.Point(0, 0)
        Me.stsStatus.Name = "stsStatus"
        Me.stsStatus.Size = New System.Drawing.Size(523, 22)
        Me.stsStatus.TabIndex = 1
        Me.stsStatus.Text = "Status"
        '
        'tslAction
        '
        Me.tslAction.Name = "tslAction"
        Me.tslAction.Size = New System.Drawing.Size(38, 17)
        Me.tslAction.Text = "Ready"
        '
        'tslWordInfo
        '
        Me.tslWordInfo.Name = "tslWordInfo"
        Me.tslWordInfo.Size = New System.Drawing.Size(0, 17)
        '
        'splMain
        '
        Me.splMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.splMain.Location = New System.Drawing.Point(0, 0)
        Me.splMain.Name = "splMain"
        Me.splMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splMain.Panel1
        '
        Me.splMain.Panel1.Controls.Add(Me.tvwMain)
        '
        'splMain.Panel2
        '
        Me.splMain.Panel2.Controls.Add(Me.txtInfo)
        Me.splMain.Size = New System.Drawing.Size(523, 340)
        Me.splMain.SplitterDistance = 236
        Me.splMain.TabIndex = 0
        '
        'tvwMain
        '
        Me.tvwMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwMain.ImageIndex = 0
        Me.tvwMain.ImageList = Me.imlWords
        Me.tvwMain.Location = New System.Drawing.Point(0, 0)
        Me.tvwMain.Name = "tvwMain"
        Me.tvwMain.SelectedImageIndex = 0
        Me.tvwMain.Size = New System.Drawing.Size(523, 236)
        Me.tvwMain.TabIndex = 0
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
        Me.txtInfo.BackColor = System.Drawing.SystemColors.Window
        Me.txtInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInfo.Location = New System.Drawing.Point(0, 0)
        Me.txtInfo.Multiline = True
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.ReadOnly = True
        Me.txtInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInfo.Size = New System.Drawing.Size(523, 100)
        Me.txtInfo.TabIndex = 0
        '
        'mnsMain
        '
        Me.mnsMain.Dock = System.Windows.Forms.DockStyle.None
        Me.mnsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiTools})
        Me.mnsMain.Location = New System.Drawing.Point(0, 0)
        Me.mnsMain.Name = "mnsMain"
        Me.mnsMain.Size = New System.Drawing.Size(523, 24)
        Me.mnsMain.TabIndex = 0
        Me.mnsMain.Text = "MenuStrip1"
        '
        'tmiTools
        '
        Me.tmiTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiImport, Me.tmiExport, Me.tmiSettings})
        Me.tmiTools.Name = "tmiTools"
        Me.tmiTools.Size = New System.Drawing.Size(44, 20)
        Me.tmiTools.Text = "&Tools"
        '
        'tmiImport
        '
        Me.tmiImport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiImportSimple})
        Me.tmiImport.Name = "tmiImport"
        Me.tmiImport.Size = New System.Drawing.Size(128, 22)
        Me.tmiImport.Text = "&Import"
        '
        'tmiImportSimple
        '
        Me.tmiImportSimple.Name = "tmiImportSimple"
        Me.tmiImportSimple.Size = New System.Drawing.Size(163, 22)
        Me.tmiImportSimple.Text = "From &Simple file ..."
        '
        'tmiExport
        '
        Me.tmiExport.Name = "tmiExport"
        Me.tmiExport.Size = New System.Drawing.Size(128, 22)
        Me.tmiExport.Text = "&Export"
        '
        'tmiSettings
        '
        Me.tmiSettings.Name = "tmiSettings"
        Me.tmiSettings.Size = New System.Drawing.Size(128, 22)
        Me.tmiSettings.Text = "&Settings ..."
        '
        'tosMain
        '
        Me.tosMain.Dock = System.Windows.Forms.DockStyle.None
        Me.tosMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ttxSearch, Me.tsbSearch, Me.tslDirection, Me.tscLanguages})
        Me.tosMain.Location = New System.Drawing.Point(3, 24)
        Me.tosMain.Name = "tosMain"
        Me.tosMain.Size = New System.Drawing.Size(405, 25)
        Me.tosMain.TabIndex = 1
        Me.tosMain.Text = "Main"
        '
        'ttxSearch
        '
        Me.ttxSearch.Name = "ttxSearch"
        Me.ttxSearch.Size = New System.Drawing.Size(150, 25)
        '
        'tsbSearch
        '
        Me.tsbSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSearch.Image = CType(resources.GetObject("tsbSearch.Image"), System.Drawing.Image)
        Me.tsbSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSearch.Name = "tsbSearch"
        Me.tsbSearch.Size = New System.Drawing.Size(23, 22)
        Me.tsbSearch.Text = "&Search"
        Me.tsbSearch.ToolTipText = "Search"
        '
        'tslDirection
        '
        Me.tslDirection.AutoToolTip = False
        Me.tslDirection.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslDirection.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiDir12, Me.tmiDir21})
        Me.tslDirection.Image = CType(resources.GetObject("tslDirection.Image"), System.Drawing.Image)
        Me.tslDirection.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tslDirection.Name = "tslDirection"
        Me.tslDirection.Size = New System.Drawing.Size(62, 22)
        Me.tslDirection.Text = "mn > za"
        Me.tslDirection.ToolTipText = "Discionary direction"
        '
        'tmiDir12
        '
        Me.tmiDir12.Checked = True
        Me.tmiDir12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tmiDir12.Name = "tmiDir12"
        Me.tmiDir12.Size = New System.Drawing.Size(152, 22)
        Me.tmiDir12.Text = "mn > za"
        '
        'tmiDir21
        '
        Me.tmiDir21.Name = "tmiDir21"
        Me.tmiDir21.Size = New System.Drawing.Size(152, 22)
        Me.tmiDir21.Text = "za < mn"
        '
        'tscLanguages
        '
        Me.tscLanguages.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscLanguages.Name = "tscLanguages"
        Me.tscLanguages.Size = New System.Drawing.Size(121, 25)
        '
        'taWord
        '
        Me.taWord.ClearBeforeFill = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(523, 411)
        Me.Controls.Add(Me.tscMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnsMain
        Me.Name = "frmMain"
        Me.Text = "MidaRel"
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
        Me.mnsMain.ResumeLayout(False)
        Me.mnsMain.PerformLayout()
        Me.tosMain.ResumeLayout(False)
        Me.tosMain.PerformLayout()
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

End Class
