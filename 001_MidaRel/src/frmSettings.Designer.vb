<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tapDictionaries = New System.Windows.Forms.TabPage()
        Me.tlpDirectories = New System.Windows.Forms.TableLayoutPanel()
        Me.fraIcons = New System.Windows.Forms.GroupBox()
        Me.tlpIcons = New System.Windows.Forms.TableLayoutPanel()
        Me.optIcoProgramFiles = New System.Windows.Forms.RadioButton()
        Me.optIcoUserDefined = New System.Windows.Forms.RadioButton()
        Me.optIcoPrivate = New System.Windows.Forms.RadioButton()
        Me.optIcoShared = New System.Windows.Forms.RadioButton()
        Me.flpIcoBrowse = New System.Windows.Forms.FlowLayoutPanel()
        Me.txtIcoUserDefined = New System.Windows.Forms.TextBox()
        Me.cmdIcoBw = New System.Windows.Forms.Button()
        Me.cmdIcoProgramFiles = New System.Windows.Forms.Button()
        Me.cmdIcoUser = New System.Windows.Forms.Button()
        Me.cmdIcoShared = New System.Windows.Forms.Button()
        Me.fraLocations = New System.Windows.Forms.GroupBox()
        Me.tlpDatabase = New System.Windows.Forms.TableLayoutPanel()
        Me.optLocProgramFiles = New System.Windows.Forms.RadioButton()
        Me.optLocUserDefined = New System.Windows.Forms.RadioButton()
        Me.optLocPrivate = New System.Windows.Forms.RadioButton()
        Me.optLocShared = New System.Windows.Forms.RadioButton()
        Me.flpDatabaseCustom = New System.Windows.Forms.FlowLayoutPanel()
        Me.txtLocUserDefined = New System.Windows.Forms.TextBox()
        Me.cmdLocBw = New System.Windows.Forms.Button()
        Me.cmdDBProgramFiles = New System.Windows.Forms.Button()
        Me.cmdDBUser = New System.Windows.Forms.Button()
        Me.cmdDBShared = New System.Windows.Forms.Button()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblClickOnce = New System.Windows.Forms.Label()
        Me.sfdLocBw = New System.Windows.Forms.SaveFileDialog()
        Me.tlpButtons = New System.Windows.Forms.TableLayoutPanel()
        Me.flpButtons = New System.Windows.Forms.FlowLayoutPanel()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.totHelp = New System.Windows.Forms.ToolTip(Me.components)
        Me.fbdIcoLoc = New System.Windows.Forms.FolderBrowserDialog()
        Me.tabMain.SuspendLayout()
        Me.tapDictionaries.SuspendLayout()
        Me.tlpDirectories.SuspendLayout()
        Me.fraIcons.SuspendLayout()
        Me.tlpIcons.SuspendLayout()
        Me.flpIcoBrowse.SuspendLayout()
        Me.fraLocations.SuspendLayout()
        Me.tlpDatabase.SuspendLayout()
        Me.flpDatabaseCustom.SuspendLayout()
        Me.tlpButtons.SuspendLayout()
        Me.flpButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tapDictionaries)
        Me.tabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMain.Location = New System.Drawing.Point(0, 0)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(444, 399)
        Me.tabMain.TabIndex = 0
        '
        'tapDictionaries
        '
        Me.tapDictionaries.Controls.Add(Me.tlpDirectories)
        Me.tapDictionaries.Location = New System.Drawing.Point(4, 22)
        Me.tapDictionaries.Name = "tapDictionaries"
        Me.tapDictionaries.Padding = New System.Windows.Forms.Padding(3)
        Me.tapDictionaries.Size = New System.Drawing.Size(436, 373)
        Me.tapDictionaries.TabIndex = 1
        Me.tapDictionaries.Text = "File locations"
        Me.tapDictionaries.UseVisualStyleBackColor = True
        '
        'tlpDirectories
        '
        Me.tlpDirectories.AutoSize = True
        Me.tlpDirectories.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpDirectories.ColumnCount = 1
        Me.tlpDirectories.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDirectories.Controls.Add(Me.fraIcons, 0, 1)
        Me.tlpDirectories.Controls.Add(Me.fraLocations, 0, 0)
        Me.tlpDirectories.Controls.Add(Me.lblInfo, 0, 2)
        Me.tlpDirectories.Controls.Add(Me.lblClickOnce, 0, 3)
        Me.tlpDirectories.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDirectories.Location = New System.Drawing.Point(3, 3)
        Me.tlpDirectories.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpDirectories.Name = "tlpDirectories"
        Me.tlpDirectories.RowCount = 4
        Me.tlpDirectories.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDirectories.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDirectories.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDirectories.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDirectories.Size = New System.Drawing.Size(430, 367)
        Me.tlpDirectories.TabIndex = 2
        '
        'fraIcons
        '
        Me.fraIcons.Controls.Add(Me.tlpIcons)
        Me.fraIcons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraIcons.Location = New System.Drawing.Point(3, 128)
        Me.fraIcons.Name = "fraIcons"
        Me.fraIcons.Size = New System.Drawing.Size(424, 119)
        Me.fraIcons.TabIndex = 1
        Me.fraIcons.TabStop = False
        Me.fraIcons.Text = "Icons location"
        '
        'tlpIcons
        '
        Me.tlpIcons.ColumnCount = 3
        Me.tlpIcons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpIcons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpIcons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpIcons.Controls.Add(Me.optIcoProgramFiles, 0, 0)
        Me.tlpIcons.Controls.Add(Me.optIcoUserDefined, 0, 3)
        Me.tlpIcons.Controls.Add(Me.optIcoPrivate, 0, 1)
        Me.tlpIcons.Controls.Add(Me.optIcoShared, 0, 2)
        Me.tlpIcons.Controls.Add(Me.flpIcoBrowse, 1, 3)
        Me.tlpIcons.Controls.Add(Me.cmdIcoProgramFiles, 2, 0)
        Me.tlpIcons.Controls.Add(Me.cmdIcoUser, 2, 1)
        Me.tlpIcons.Controls.Add(Me.cmdIcoShared, 2, 2)
        Me.tlpIcons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpIcons.Location = New System.Drawing.Point(3, 16)
        Me.tlpIcons.Name = "tlpIcons"
        Me.tlpIcons.RowCount = 4
        Me.tlpIcons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpIcons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpIcons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpIcons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpIcons.Size = New System.Drawing.Size(418, 100)
        Me.tlpIcons.TabIndex = 1
        '
        'optIcoProgramFiles
        '
        Me.optIcoProgramFiles.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optIcoProgramFiles.AutoSize = True
        Me.tlpIcons.SetColumnSpan(Me.optIcoProgramFiles, 2)
        Me.optIcoProgramFiles.Location = New System.Drawing.Point(3, 4)
        Me.optIcoProgramFiles.Name = "optIcoProgramFiles"
        Me.optIcoProgramFiles.Size = New System.Drawing.Size(240, 17)
        Me.optIcoProgramFiles.TabIndex = 0
        Me.optIcoProgramFiles.TabStop = True
        Me.optIcoProgramFiles.Text = "Application directory (typically in Program files)"
        Me.optIcoProgramFiles.UseVisualStyleBackColor = True
        '
        'optIcoUserDefined
        '
        Me.optIcoUserDefined.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optIcoUserDefined.AutoSize = True
        Me.optIcoUserDefined.Location = New System.Drawing.Point(3, 79)
        Me.optIcoUserDefined.Name = "optIcoUserDefined"
        Me.optIcoUserDefined.Size = New System.Drawing.Size(163, 17)
        Me.optIcoUserDefined.TabIndex = 3
        Me.optIcoUserDefined.TabStop = True
        Me.optIcoUserDefined.Text = "User defined storage location"
        Me.optIcoUserDefined.UseVisualStyleBackColor = True
        '
        'optIcoPrivate
        '
        Me.optIcoPrivate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optIcoPrivate.AutoSize = True
        Me.tlpIcons.SetColumnSpan(Me.optIcoPrivate, 2)
        Me.optIcoPrivate.Location = New System.Drawing.Point(3, 29)
        Me.optIcoPrivate.Name = "optIcoPrivate"
        Me.optIcoPrivate.Size = New System.Drawing.Size(350, 17)
        Me.optIcoPrivate.TabIndex = 1
        Me.optIcoPrivate.TabStop = True
        Me.optIcoPrivate.Text = "User Application Data directory (typically in Documents and Settings) "
        Me.optIcoPrivate.UseVisualStyleBackColor = True
        '
        'optIcoShared
        '
        Me.optIcoShared.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optIcoShared.AutoSize = True
        Me.tlpIcons.SetColumnSpan(Me.optIcoShared, 2)
        Me.optIcoShared.Location = New System.Drawing.Point(3, 54)
        Me.optIcoShared.Name = "optIcoShared"
        Me.optIcoShared.Size = New System.Drawing.Size(362, 17)
        Me.optIcoShared.TabIndex = 2
        Me.optIcoShared.TabStop = True
        Me.optIcoShared.Text = "Shared Application Data (typically in Documents and Settings\All Users)"
        Me.optIcoShared.UseVisualStyleBackColor = True
        '
        'flpIcoBrowse
        '
        Me.flpIcoBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.flpIcoBrowse.AutoSize = True
        Me.flpIcoBrowse.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpIcons.SetColumnSpan(Me.flpIcoBrowse, 2)
        Me.flpIcoBrowse.Controls.Add(Me.txtIcoUserDefined)
        Me.flpIcoBrowse.Controls.Add(Me.cmdIcoBw)
        Me.flpIcoBrowse.Enabled = False
        Me.flpIcoBrowse.Location = New System.Drawing.Point(169, 75)
        Me.flpIcoBrowse.Margin = New System.Windows.Forms.Padding(0)
        Me.flpIcoBrowse.Name = "flpIcoBrowse"
        Me.flpIcoBrowse.Size = New System.Drawing.Size(249, 25)
        Me.flpIcoBrowse.TabIndex = 4
        '
        'txtIcoUserDefined
        '
        Me.txtIcoUserDefined.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtIcoUserDefined.Location = New System.Drawing.Point(3, 4)
        Me.txtIcoUserDefined.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.txtIcoUserDefined.Name = "txtIcoUserDefined"
        Me.txtIcoUserDefined.Size = New System.Drawing.Size(213, 20)
        Me.txtIcoUserDefined.TabIndex = 4
        '
        'cmdIcoBw
        '
        Me.cmdIcoBw.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdIcoBw.AutoSize = True
        Me.cmdIcoBw.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdIcoBw.Location = New System.Drawing.Point(216, 3)
        Me.cmdIcoBw.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cmdIcoBw.Name = "cmdIcoBw"
        Me.cmdIcoBw.Size = New System.Drawing.Size(26, 23)
        Me.cmdIcoBw.TabIndex = 5
        Me.cmdIcoBw.Text = "..."
        Me.cmdIcoBw.UseVisualStyleBackColor = True
        '
        'cmdIcoProgramFiles
        '
        Me.cmdIcoProgramFiles.AutoSize = True
        Me.cmdIcoProgramFiles.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdIcoProgramFiles.FlatAppearance.BorderSize = 0
        Me.cmdIcoProgramFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdIcoProgramFiles.Image = CType(resources.GetObject("cmdIcoProgramFiles.Image"), System.Drawing.Image)
        Me.cmdIcoProgramFiles.Location = New System.Drawing.Point(393, 3)
        Me.cmdIcoProgramFiles.Name = "cmdIcoProgramFiles"
        Me.cmdIcoProgramFiles.Size = New System.Drawing.Size(22, 19)
        Me.cmdIcoProgramFiles.TabIndex = 5
        Me.cmdIcoProgramFiles.UseVisualStyleBackColor = True
        '
        'cmdIcoUser
        '
        Me.cmdIcoUser.AutoSize = True
        Me.cmdIcoUser.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdIcoUser.FlatAppearance.BorderSize = 0
        Me.cmdIcoUser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdIcoUser.Image = CType(resources.GetObject("cmdIcoUser.Image"), System.Drawing.Image)
        Me.cmdIcoUser.Location = New System.Drawing.Point(393, 28)
        Me.cmdIcoUser.Name = "cmdIcoUser"
        Me.cmdIcoUser.Size = New System.Drawing.Size(22, 19)
        Me.cmdIcoUser.TabIndex = 5
        Me.cmdIcoUser.UseVisualStyleBackColor = True
        '
        'cmdIcoShared
        '
        Me.cmdIcoShared.AutoSize = True
        Me.cmdIcoShared.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdIcoShared.FlatAppearance.BorderSize = 0
        Me.cmdIcoShared.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdIcoShared.Image = CType(resources.GetObject("cmdIcoShared.Image"), System.Drawing.Image)
        Me.cmdIcoShared.Location = New System.Drawing.Point(393, 53)
        Me.cmdIcoShared.Name = "cmdIcoShared"
        Me.cmdIcoShared.Size = New System.Drawing.Size(22, 19)
        Me.cmdIcoShared.TabIndex = 5
        Me.cmdIcoShared.UseVisualStyleBackColor = True
        '
        'fraLocations
        '
        Me.fraLocations.Controls.Add(Me.tlpDatabase)
        Me.fraLocations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraLocations.Location = New System.Drawing.Point(3, 3)
        Me.fraLocations.Name = "fraLocations"
        Me.fraLocations.Size = New System.Drawing.Size(424, 119)
        Me.fraLocations.TabIndex = 0
        Me.fraLocations.TabStop = False
        Me.fraLocations.Text = "Database location"
        '
        'tlpDatabase
        '
        Me.tlpDatabase.ColumnCount = 3
        Me.tlpDatabase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDatabase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDatabase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDatabase.Controls.Add(Me.optLocProgramFiles, 0, 0)
        Me.tlpDatabase.Controls.Add(Me.optLocUserDefined, 0, 3)
        Me.tlpDatabase.Controls.Add(Me.optLocPrivate, 0, 1)
        Me.tlpDatabase.Controls.Add(Me.optLocShared, 0, 2)
        Me.tlpDatabase.Controls.Add(Me.flpDatabaseCustom, 1, 3)
        Me.tlpDatabase.Controls.Add(Me.cmdDBProgramFiles, 2, 0)
        Me.tlpDatabase.Controls.Add(Me.cmdDBUser, 2, 1)
        Me.tlpDatabase.Controls.Add(Me.cmdDBShared, 2, 2)
        Me.tlpDatabase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDatabase.Location = New System.Drawing.Point(3, 16)
        Me.tlpDatabase.Name = "tlpDatabase"
        Me.tlpDatabase.RowCount = 4
        Me.tlpDatabase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpDatabase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpDatabase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpDatabase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpDatabase.Size = New System.Drawing.Size(418, 100)
        Me.tlpDatabase.TabIndex = 1
        '
        'optLocProgramFiles
        '
        Me.optLocProgramFiles.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optLocProgramFiles.AutoSize = True
        Me.tlpDatabase.SetColumnSpan(Me.optLocProgramFiles, 2)
        Me.optLocProgramFiles.Location = New System.Drawing.Point(3, 4)
        Me.optLocProgramFiles.Name = "optLocProgramFiles"
        Me.optLocProgramFiles.Size = New System.Drawing.Size(240, 17)
        Me.optLocProgramFiles.TabIndex = 0
        Me.optLocProgramFiles.TabStop = True
        Me.optLocProgramFiles.Text = "Application directory (typically in Program files)"
        Me.optLocProgramFiles.UseVisualStyleBackColor = True
        '
        'optLocUserDefined
        '
        Me.optLocUserDefined.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optLocUserDefined.AutoSize = True
        Me.optLocUserDefined.Location = New System.Drawing.Point(3, 79)
        Me.optLocUserDefined.Name = "optLocUserDefined"
        Me.optLocUserDefined.Size = New System.Drawing.Size(163, 17)
        Me.optLocUserDefined.TabIndex = 3
        Me.optLocUserDefined.TabStop = True
        Me.optLocUserDefined.Text = "User defined storage location"
        Me.optLocUserDefined.UseVisualStyleBackColor = True
        '
        'optLocPrivate
        '
        Me.optLocPrivate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optLocPrivate.AutoSize = True
        Me.tlpDatabase.SetColumnSpan(Me.optLocPrivate, 2)
        Me.optLocPrivate.Location = New System.Drawing.Point(3, 29)
        Me.optLocPrivate.Name = "optLocPrivate"
        Me.optLocPrivate.Size = New System.Drawing.Size(350, 17)
        Me.optLocPrivate.TabIndex = 1
        Me.optLocPrivate.TabStop = True
        Me.optLocPrivate.Text = "User Application Data directory (typically in Documents and Settings) "
        Me.optLocPrivate.UseVisualStyleBackColor = True
        '
        'optLocShared
        '
        Me.optLocShared.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optLocShared.AutoSize = True
        Me.tlpDatabase.SetColumnSpan(Me.optLocShared, 2)
        Me.optLocShared.Location = New System.Drawing.Point(3, 54)
        Me.optLocShared.Name = "optLocShared"
        Me.optLocShared.Size = New System.Drawing.Size(362, 17)
        Me.optLocShared.TabIndex = 2
        Me.optLocShared.TabStop = True
        Me.optLocShared.Text = "Shared Application Data (typically in Documents and Settings\All Users)"
        Me.optLocShared.UseVisualStyleBackColor = True
        '
        'flpDatabaseCustom
        '
        Me.flpDatabaseCustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.flpDatabaseCustom.AutoSize = True
        Me.flpDatabaseCustom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpDatabase.SetColumnSpan(Me.flpDatabaseCustom, 2)
        Me.flpDatabaseCustom.Controls.Add(Me.txtLocUserDefined)
        Me.flpDatabaseCustom.Controls.Add(Me.cmdLocBw)
        Me.flpDatabaseCustom.Enabled = False
        Me.flpDatabaseCustom.Location = New System.Drawing.Point(169, 75)
        Me.flpDatabaseCustom.Margin = New System.Windows.Forms.Padding(0)
        Me.flpDatabaseCustom.Name = "flpDatabaseCustom"
        Me.flpDatabaseCustom.Size = New System.Drawing.Size(249, 25)
        Me.flpDatabaseCustom.TabIndex = 4
        '
        'txtLocUserDefined
        '
        Me.txtLocUserDefined.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtLocUserDefined.Location = New System.Drawing.Point(3, 4)
        Me.txtLocUserDefined.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.txtLocUserDefined.Name = "txtLocUserDefined"
        Me.txtLocUserDefined.Size = New System.Drawing.Size(213, 20)
        Me.txtLocUserDefined.TabIndex = 4
        '
        'cmdLocBw
        '
        Me.cmdLocBw.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdLocBw.AutoSize = True
        Me.cmdLocBw.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdLocBw.Location = New System.Drawing.Point(216, 3)
        Me.cmdLocBw.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cmdLocBw.Name = "cmdLocBw"
        Me.cmdLocBw.Size = New System.Drawing.Size(26, 23)
        Me.cmdLocBw.TabIndex = 5
        Me.cmdLocBw.Text = "..."
        Me.cmdLocBw.UseVisualStyleBackColor = True
        '
        'cmdDBProgramFiles
        '
        Me.cmdDBProgramFiles.AutoSize = True
        Me.cmdDBProgramFiles.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdDBProgramFiles.FlatAppearance.BorderSize = 0
        Me.cmdDBProgramFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDBProgramFiles.Image = CType(resources.GetObject("cmdDBProgramFiles.Image"), System.Drawing.Image)
        Me.cmdDBProgramFiles.Location = New System.Drawing.Point(393, 3)
        Me.cmdDBProgramFiles.Name = "cmdDBProgramFiles"
        Me.cmdDBProgramFiles.Size = New System.Drawing.Size(22, 19)
        Me.cmdDBProgramFiles.TabIndex = 5
        Me.cmdDBProgramFiles.UseVisualStyleBackColor = True
        '
        'cmdDBUser
        '
        Me.cmdDBUser.AutoSize = True
        Me.cmdDBUser.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdDBUser.FlatAppearance.BorderSize = 0
        Me.cmdDBUser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDBUser.Image = CType(resources.GetObject("cmdDBUser.Image"), System.Drawing.Image)
        Me.cmdDBUser.Location = New System.Drawing.Point(393, 28)
        Me.cmdDBUser.Name = "cmdDBUser"
        Me.cmdDBUser.Size = New System.Drawing.Size(22, 19)
        Me.cmdDBUser.TabIndex = 5
        Me.cmdDBUser.UseVisualStyleBackColor = True
        '
        'cmdDBShared
        '
        Me.cmdDBShared.AutoSize = True
        Me.cmdDBShared.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdDBShared.FlatAppearance.BorderSize = 0
        Me.cmdDBShared.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDBShared.Image = CType(resources.GetObject("cmdDBShared.Image"), System.Drawing.Image)
        Me.cmdDBShared.Location = New System.Drawing.Point(393, 53)
        Me.cmdDBShared.Name = "cmdDBShared"
        Me.cmdDBShared.Size = New System.Drawing.Size(22, 19)
        Me.cmdDBShared.TabIndex = 5
        Me.cmdDBShared.UseVisualStyleBackColor = True
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Location = New System.Drawing.Point(3, 250)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(419, 104)
        Me.lblInfo.TabIndex = 2
        Me.lblInfo.Text = resources.GetString("lblInfo.Text")
        '
        'lblClickOnce
        '
        Me.lblClickOnce.AutoSize = True
        Me.lblClickOnce.Location = New System.Drawing.Point(3, 354)
        Me.lblClickOnce.Name = "lblClickOnce"
        Me.lblClickOnce.Size = New System.Drawing.Size(39, 13)
        Me.lblClickOnce.TabIndex = 3
        Me.lblClickOnce.Text = "Label2"
        '
        'sfdLocBw
        '
        Me.sfdLocBw.DefaultExt = "sdf"
        Me.sfdLocBw.Filter = "Database files (*.sdf)|*.sdf"
        Me.sfdLocBw.Title = "New location for database file"
        '
        'tlpButtons
        '
        Me.tlpButtons.AutoSize = True
        Me.tlpButtons.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpButtons.ColumnCount = 1
        Me.tlpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpButtons.Controls.Add(Me.flpButtons, 0, 0)
        Me.tlpButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tlpButtons.Location = New System.Drawing.Point(0, 399)
        Me.tlpButtons.Name = "tlpButtons"
        Me.tlpButtons.RowCount = 1
        Me.tlpButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpButtons.Size = New System.Drawing.Size(444, 35)
        Me.tlpButtons.TabIndex = 1
        '
        'flpButtons
        '
        Me.flpButtons.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.flpButtons.AutoSize = True
        Me.flpButtons.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpButtons.Controls.Add(Me.cmdOK)
        Me.flpButtons.Controls.Add(Me.cmdCancel)
        Me.flpButtons.Location = New System.Drawing.Point(175, 3)
        Me.flpButtons.Name = "flpButtons"
        Me.flpButtons.Size = New System.Drawing.Size(94, 29)
        Me.flpButtons.TabIndex = 0
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmdOK.AutoSize = True
        Me.cmdOK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdOK.Location = New System.Drawing.Point(3, 3)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(32, 23)
        Me.cmdOK.TabIndex = 0
        Me.cmdOK.Text = "&OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(41, 3)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(50, 23)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'totHelp
        '
        Me.totHelp.AutoPopDelay = 5000
        Me.totHelp.InitialDelay = 0
        Me.totHelp.IsBalloon = True
        Me.totHelp.ReshowDelay = 100
        Me.totHelp.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.totHelp.ToolTipTitle = "Path information"
        '
        'fbdIcoLoc
        '
        Me.fbdIcoLoc.Description = "Select new location from where icons will be loaded."
        '
        'frmSettings
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(444, 434)
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.tlpButtons)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettings"
        Me.ShowInTaskbar = False
        Me.Text = "Settings"
        Me.tabMain.ResumeLayout(False)
        Me.tapDictionaries.ResumeLayout(False)
        Me.tapDictionaries.PerformLayout()
        Me.tlpDirectories.ResumeLayout(False)
        Me.tlpDirectories.PerformLayout()
        Me.fraIcons.ResumeLayout(False)
        Me.tlpIcons.ResumeLayout(False)
        Me.tlpIcons.PerformLayout()
        Me.flpIcoBrowse.ResumeLayout(False)
        Me.flpIcoBrowse.PerformLayout()
        Me.fraLocations.ResumeLayout(False)
        Me.tlpDatabase.ResumeLayout(False)
        Me.tlpDatabase.PerformLayout()
        Me.flpDatabaseCustom.ResumeLayout(False)
        Me.flpDatabaseCustom.PerformLayout()
        Me.tlpButtons.ResumeLayout(False)
        Me.tlpButtons.PerformLayout()
        Me.flpButtons.ResumeLayout(False)
        Me.flpButtons.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tapDictionaries As System.Windows.Forms.TabPage
    Friend WithEvents fraLocations As System.Windows.Forms.GroupBox
    Friend WithEvents optLocPrivate As System.Windows.Forms.RadioButton
    Friend WithEvents optLocProgramFiles As System.Windows.Forms.RadioButton
    Friend WithEvents optLocShared As System.Windows.Forms.RadioButton
    Friend WithEvents txtLocUserDefined As System.Windows.Forms.TextBox
    Friend WithEvents optLocUserDefined As System.Windows.Forms.RadioButton
    Friend WithEvents sfdLocBw As System.Windows.Forms.SaveFileDialog
    Friend WithEvents tlpDatabase As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents flpDatabaseCustom As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cmdLocBw As System.Windows.Forms.Button
    Friend WithEvents tlpButtons As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents flpButtons As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents tlpDirectories As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents fraIcons As System.Windows.Forms.GroupBox
    Friend WithEvents tlpIcons As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents optIcoProgramFiles As System.Windows.Forms.RadioButton
    Friend WithEvents optIcoUserDefined As System.Windows.Forms.RadioButton
    Friend WithEvents optIcoPrivate As System.Windows.Forms.RadioButton
    Friend WithEvents optIcoShared As System.Windows.Forms.RadioButton
    Friend WithEvents flpIcoBrowse As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents txtIcoUserDefined As System.Windows.Forms.TextBox
    Friend WithEvents cmdIcoBw As System.Windows.Forms.Button
    Friend WithEvents cmdIcoProgramFiles As System.Windows.Forms.Button
    Friend WithEvents cmdIcoUser As System.Windows.Forms.Button
    Friend WithEvents cmdIcoShared As System.Windows.Forms.Button
    Friend WithEvents cmdDBProgramFiles As System.Windows.Forms.Button
    Friend WithEvents cmdDBUser As System.Windows.Forms.Button
    Friend WithEvents cmdDBShared As System.Windows.Forms.Button
    Friend WithEvents totHelp As System.Windows.Forms.ToolTip
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents fbdIcoLoc As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblClickOnce As System.Windows.Forms.Label
End Class
