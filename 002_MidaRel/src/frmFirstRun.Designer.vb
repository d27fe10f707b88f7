<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFirstRun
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFirstRun))
        Me.splDatabaseLocation = New System.Windows.Forms.SplitContainer
        Me.rtbDatabase = New System.Windows.Forms.RichTextBox
        Me.lblClickOnce = New System.Windows.Forms.Label
        Me.tlpDatabase = New System.Windows.Forms.TableLayoutPanel
        Me.cmdLocBw = New System.Windows.Forms.Button
        Me.optLocProgramFiles = New System.Windows.Forms.RadioButton
        Me.txtLocUserDefined = New System.Windows.Forms.TextBox
        Me.optLocUserDefined = New System.Windows.Forms.RadioButton
        Me.optLocPrivate = New System.Windows.Forms.RadioButton
        Me.optLocShared = New System.Windows.Forms.RadioButton
        Me.cmdDBProgramFiles = New System.Windows.Forms.Button
        Me.cmdDBUser = New System.Windows.Forms.Button
        Me.cmdDBShared = New System.Windows.Forms.Button
        Me.lblMidaRelsdf = New System.Windows.Forms.Label
        Me.splIcoLocation = New System.Windows.Forms.SplitContainer
        Me.rtbIco = New System.Windows.Forms.RichTextBox
        Me.lblIcoClickOnce = New System.Windows.Forms.Label
        Me.tlpIco = New System.Windows.Forms.TableLayoutPanel
        Me.cmdIcoBw = New System.Windows.Forms.Button
        Me.optIcoProgramFiles = New System.Windows.Forms.RadioButton
        Me.txtIcoUserDefined = New System.Windows.Forms.TextBox
        Me.optIcoUserDefined = New System.Windows.Forms.RadioButton
        Me.optIcoPrivate = New System.Windows.Forms.RadioButton
        Me.optIcoShared = New System.Windows.Forms.RadioButton
        Me.cmdIcoProgramFiles = New System.Windows.Forms.Button
        Me.cmdIcoUser = New System.Windows.Forms.Button
        Me.cmdIcoShared = New System.Windows.Forms.Button
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdPrev = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdFinish = New System.Windows.Forms.Button
        Me.tabWiz = New System.Windows.Forms.TabControl
        Me.tap1_Wellcome = New System.Windows.Forms.TabPage
        Me.rtbWellcome = New System.Windows.Forms.RichTextBox
        Me.picIco = New System.Windows.Forms.PictureBox
        Me.tapDatabaseLocation = New System.Windows.Forms.TabPage
        Me.tapIcons = New System.Windows.Forms.TabPage
        Me.tapCompleted = New System.Windows.Forms.TabPage
        Me.rtbCompleted = New System.Windows.Forms.RichTextBox
        Me.picIcoCompleted = New System.Windows.Forms.PictureBox
        Me.totHelp = New System.Windows.Forms.ToolTip(Me.components)
        Me.sfdLocBw = New System.Windows.Forms.SaveFileDialog
        Me.fbdIcons = New System.Windows.Forms.FolderBrowserDialog
        Me.splDatabaseLocation.Panel1.SuspendLayout()
        Me.splDatabaseLocation.Panel2.SuspendLayout()
        Me.splDatabaseLocation.SuspendLayout()
        Me.tlpDatabase.SuspendLayout()
        Me.splIcoLocation.Panel1.SuspendLayout()
        Me.splIcoLocation.Panel2.SuspendLayout()
        Me.splIcoLocation.SuspendLayout()
        Me.tlpIco.SuspendLayout()
        Me.tlpMain.SuspendLayout()
        Me.tabWiz.SuspendLayout()
        Me.tap1_Wellcome.SuspendLayout()
        CType(Me.picIco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tapDatabaseLocation.SuspendLayout()
        Me.tapIcons.SuspendLayout()
        Me.tapCompleted.SuspendLayout()
        CType(Me.picIcoCompleted, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'splDatabaseLocation
        '
        Me.splDatabaseLocation.AccessibleDescription = Nothing
        Me.splDatabaseLocation.AccessibleName = Nothing
        resources.ApplyResources(Me.splDatabaseLocation, "splDatabaseLocation")
        Me.splDatabaseLocation.BackgroundImage = Nothing
        Me.splDatabaseLocation.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.splDatabaseLocation.Font = Nothing
        Me.splDatabaseLocation.Name = "splDatabaseLocation"
        '
        'splDatabaseLocation.Panel1
        '
        Me.splDatabaseLocation.Panel1.AccessibleDescription = Nothing
        Me.splDatabaseLocation.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.splDatabaseLocation.Panel1, "splDatabaseLocation.Panel1")
        Me.splDatabaseLocation.Panel1.BackgroundImage = Nothing
        Me.splDatabaseLocation.Panel1.Controls.Add(Me.rtbDatabase)
        Me.splDatabaseLocation.Panel1.Controls.Add(Me.lblClickOnce)
        Me.splDatabaseLocation.Panel1.Font = Nothing
        Me.totHelp.SetToolTip(Me.splDatabaseLocation.Panel1, resources.GetString("splDatabaseLocation.Panel1.ToolTip"))
        '
        'splDatabaseLocation.Panel2
        '
        Me.splDatabaseLocation.Panel2.AccessibleDescription = Nothing
        Me.splDatabaseLocation.Panel2.AccessibleName = Nothing
        resources.ApplyResources(Me.splDatabaseLocation.Panel2, "splDatabaseLocation.Panel2")
        Me.splDatabaseLocation.Panel2.BackgroundImage = Nothing
        Me.splDatabaseLocation.Panel2.Controls.Add(Me.tlpDatabase)
        Me.splDatabaseLocation.Panel2.Controls.Add(Me.lblMidaRelsdf)
        Me.splDatabaseLocation.Panel2.Font = Nothing
        Me.totHelp.SetToolTip(Me.splDatabaseLocation.Panel2, resources.GetString("splDatabaseLocation.Panel2.ToolTip"))
        Me.totHelp.SetToolTip(Me.splDatabaseLocation, resources.GetString("splDatabaseLocation.ToolTip"))
        '
        'rtbDatabase
        '
        Me.rtbDatabase.AccessibleDescription = Nothing
        Me.rtbDatabase.AccessibleName = Nothing
        resources.ApplyResources(Me.rtbDatabase, "rtbDatabase")
        Me.rtbDatabase.BackgroundImage = Nothing
        Me.rtbDatabase.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbDatabase.Font = Nothing
        Me.rtbDatabase.Name = "rtbDatabase"
        Me.rtbDatabase.ReadOnly = True
        Me.totHelp.SetToolTip(Me.rtbDatabase, resources.GetString("rtbDatabase.ToolTip"))
        '
        'lblClickOnce
        '
        Me.lblClickOnce.AccessibleDescription = Nothing
        Me.lblClickOnce.AccessibleName = Nothing
        resources.ApplyResources(Me.lblClickOnce, "lblClickOnce")
        Me.lblClickOnce.Font = Nothing
        Me.lblClickOnce.Image = My.Resources.Resources.NoClickOnce
        Me.lblClickOnce.Name = "lblClickOnce"
        Me.totHelp.SetToolTip(Me.lblClickOnce, resources.GetString("lblClickOnce.ToolTip"))
        '
        'tlpDatabase
        '
        Me.tlpDatabase.AccessibleDescription = Nothing
        Me.tlpDatabase.AccessibleName = Nothing
        resources.ApplyResources(Me.tlpDatabase, "tlpDatabase")
        Me.tlpDatabase.BackgroundImage = Nothing
        Me.tlpDatabase.Controls.Add(Me.cmdLocBw, 2, 3)
        Me.tlpDatabase.Controls.Add(Me.optLocProgramFiles, 0, 0)
        Me.tlpDatabase.Controls.Add(Me.txtLocUserDefined, 1, 3)
        Me.tlpDatabase.Controls.Add(Me.optLocUserDefined, 0, 3)
        Me.tlpDatabase.Controls.Add(Me.optLocPrivate, 0, 1)
        Me.tlpDatabase.Controls.Add(Me.optLocShared, 0, 2)
        Me.tlpDatabase.Controls.Add(Me.cmdDBProgramFiles, 2, 0)
        Me.tlpDatabase.Controls.Add(Me.cmdDBUser, 2, 1)
        Me.tlpDatabase.Controls.Add(Me.cmdDBShared, 2, 2)
        Me.tlpDatabase.Font = Nothing
        Me.tlpDatabase.Name = "tlpDatabase"
        Me.totHelp.SetToolTip(Me.tlpDatabase, resources.GetString("tlpDatabase.ToolTip"))
        '
        'cmdLocBw
        '
        Me.cmdLocBw.AccessibleDescription = Nothing
        Me.cmdLocBw.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdLocBw, "cmdLocBw")
        Me.cmdLocBw.BackgroundImage = Nothing
        Me.cmdLocBw.Font = Nothing
        Me.cmdLocBw.Name = "cmdLocBw"
        Me.totHelp.SetToolTip(Me.cmdLocBw, resources.GetString("cmdLocBw.ToolTip"))
        Me.cmdLocBw.UseVisualStyleBackColor = True
        '
        'optLocProgramFiles
        '
        Me.optLocProgramFiles.AccessibleDescription = Nothing
        Me.optLocProgramFiles.AccessibleName = Nothing
        resources.ApplyResources(Me.optLocProgramFiles, "optLocProgramFiles")
        Me.optLocProgramFiles.BackgroundImage = Nothing
        Me.tlpDatabase.SetColumnSpan(Me.optLocProgramFiles, 2)
        Me.optLocProgramFiles.Font = Nothing
        Me.optLocProgramFiles.Name = "optLocProgramFiles"
        Me.optLocProgramFiles.TabStop = True
        Me.totHelp.SetToolTip(Me.optLocProgramFiles, resources.GetString("optLocProgramFiles.ToolTip"))
        Me.optLocProgramFiles.UseVisualStyleBackColor = True
        '
        'txtLocUserDefined
        '
        Me.txtLocUserDefined.AccessibleDescription = Nothing
        Me.txtLocUserDefined.AccessibleName = Nothing
        resources.ApplyResources(Me.txtLocUserDefined, "txtLocUserDefined")
        Me.txtLocUserDefined.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtLocUserDefined.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtLocUserDefined.BackgroundImage = Nothing
        Me.txtLocUserDefined.Font = Nothing
        Me.txtLocUserDefined.Name = "txtLocUserDefined"
        Me.totHelp.SetToolTip(Me.txtLocUserDefined, resources.GetString("txtLocUserDefined.ToolTip"))
        '
        'optLocUserDefined
        '
        Me.optLocUserDefined.AccessibleDescription = Nothing
        Me.optLocUserDefined.AccessibleName = Nothing
        resources.ApplyResources(Me.optLocUserDefined, "optLocUserDefined")
        Me.optLocUserDefined.BackgroundImage = Nothing
        Me.optLocUserDefined.Font = Nothing
        Me.optLocUserDefined.Name = "optLocUserDefined"
        Me.optLocUserDefined.TabStop = True
        Me.totHelp.SetToolTip(Me.optLocUserDefined, resources.GetString("optLocUserDefined.ToolTip"))
        Me.optLocUserDefined.UseVisualStyleBackColor = True
        '
        'optLocPrivate
        '
        Me.optLocPrivate.AccessibleDescription = Nothing
        Me.optLocPrivate.AccessibleName = Nothing
        resources.ApplyResources(Me.optLocPrivate, "optLocPrivate")
        Me.optLocPrivate.BackgroundImage = Nothing
        Me.tlpDatabase.SetColumnSpan(Me.optLocPrivate, 2)
        Me.optLocPrivate.Font = Nothing
        Me.optLocPrivate.Name = "optLocPrivate"
        Me.optLocPrivate.TabStop = True
        Me.totHelp.SetToolTip(Me.optLocPrivate, resources.GetString("optLocPrivate.ToolTip"))
        Me.optLocPrivate.UseVisualStyleBackColor = True
        '
        'optLocShared
        '
        Me.optLocShared.AccessibleDescription = Nothing
        Me.optLocShared.AccessibleName = Nothing
        resources.ApplyResources(Me.optLocShared, "optLocShared")
        Me.optLocShared.BackgroundImage = Nothing
        Me.tlpDatabase.SetColumnSpan(Me.optLocShared, 2)
        Me.optLocShared.Font = Nothing
        Me.optLocShared.Name = "optLocShared"
        Me.optLocShared.TabStop = True
        Me.totHelp.SetToolTip(Me.optLocShared, resources.GetString("optLocShared.ToolTip"))
        Me.optLocShared.UseVisualStyleBackColor = True
        '
        'cmdDBProgramFiles
        '
        Me.cmdDBProgramFiles.AccessibleDescription = Nothing
        Me.cmdDBProgramFiles.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdDBProgramFiles, "cmdDBProgramFiles")
        Me.cmdDBProgramFiles.BackgroundImage = Nothing
        Me.cmdDBProgramFiles.FlatAppearance.BorderSize = 0
        Me.cmdDBProgramFiles.Font = Nothing
        Me.cmdDBProgramFiles.Name = "cmdDBProgramFiles"
        Me.totHelp.SetToolTip(Me.cmdDBProgramFiles, resources.GetString("cmdDBProgramFiles.ToolTip"))
        Me.cmdDBProgramFiles.UseVisualStyleBackColor = True
        '
        'cmdDBUser
        '
        Me.cmdDBUser.AccessibleDescription = Nothing
        Me.cmdDBUser.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdDBUser, "cmdDBUser")
        Me.cmdDBUser.BackgroundImage = Nothing
        Me.cmdDBUser.FlatAppearance.BorderSize = 0
        Me.cmdDBUser.Font = Nothing
        Me.cmdDBUser.Name = "cmdDBUser"
        Me.totHelp.SetToolTip(Me.cmdDBUser, resources.GetString("cmdDBUser.ToolTip"))
        Me.cmdDBUser.UseVisualStyleBackColor = True
        '
        'cmdDBShared
        '
        Me.cmdDBShared.AccessibleDescription = Nothing
        Me.cmdDBShared.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdDBShared, "cmdDBShared")
        Me.cmdDBShared.BackgroundImage = Nothing
        Me.cmdDBShared.FlatAppearance.BorderSize = 0
        Me.cmdDBShared.Font = Nothing
        Me.cmdDBShared.Name = "cmdDBShared"
        Me.totHelp.SetToolTip(Me.cmdDBShared, resources.GetString("cmdDBShared.ToolTip"))
        Me.cmdDBShared.UseVisualStyleBackColor = True
        '
        'lblMidaRelsdf
        '
        Me.lblMidaRelsdf.AccessibleDescription = Nothing
        Me.lblMidaRelsdf.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMidaRelsdf, "lblMidaRelsdf")
        Me.lblMidaRelsdf.Font = Nothing
        Me.lblMidaRelsdf.Name = "lblMidaRelsdf"
        Me.totHelp.SetToolTip(Me.lblMidaRelsdf, resources.GetString("lblMidaRelsdf.ToolTip"))
        '
        'splIcoLocation
        '
        Me.splIcoLocation.AccessibleDescription = Nothing
        Me.splIcoLocation.AccessibleName = Nothing
        resources.ApplyResources(Me.splIcoLocation, "splIcoLocation")
        Me.splIcoLocation.BackgroundImage = Nothing
        Me.splIcoLocation.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.splIcoLocation.Font = Nothing
        Me.splIcoLocation.Name = "splIcoLocation"
        '
        'splIcoLocation.Panel1
        '
        Me.splIcoLocation.Panel1.AccessibleDescription = Nothing
        Me.splIcoLocation.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.splIcoLocation.Panel1, "splIcoLocation.Panel1")
        Me.splIcoLocation.Panel1.BackgroundImage = Nothing
        Me.splIcoLocation.Panel1.Controls.Add(Me.rtbIco)
        Me.splIcoLocation.Panel1.Controls.Add(Me.lblIcoClickOnce)
        Me.splIcoLocation.Panel1.Font = Nothing
        Me.totHelp.SetToolTip(Me.splIcoLocation.Panel1, resources.GetString("splIcoLocation.Panel1.ToolTip"))
        '
        'splIcoLocation.Panel2
        '
        Me.splIcoLocation.Panel2.AccessibleDescription = Nothing
        Me.splIcoLocation.Panel2.AccessibleName = Nothing
        resources.ApplyResources(Me.splIcoLocation.Panel2, "splIcoLocation.Panel2")
        Me.splIcoLocation.Panel2.BackgroundImage = Nothing
        Me.splIcoLocation.Panel2.Controls.Add(Me.tlpIco)
        Me.splIcoLocation.Panel2.Font = Nothing
        Me.totHelp.SetToolTip(Me.splIcoLocation.Panel2, resources.GetString("splIcoLocation.Panel2.ToolTip"))
        Me.totHelp.SetToolTip(Me.splIcoLocation, resources.GetString("splIcoLocation.ToolTip"))
        '
        'rtbIco
        '
        Me.rtbIco.AccessibleDescription = Nothing
        Me.rtbIco.AccessibleName = Nothing
        resources.ApplyResources(Me.rtbIco, "rtbIco")
        Me.rtbIco.BackgroundImage = Nothing
        Me.rtbIco.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbIco.Font = Nothing
        Me.rtbIco.Name = "rtbIco"
        Me.rtbIco.ReadOnly = True
        Me.totHelp.SetToolTip(Me.rtbIco, resources.GetString("rtbIco.ToolTip"))
        '
        'lblIcoClickOnce
        '
        Me.lblIcoClickOnce.AccessibleDescription = Nothing
        Me.lblIcoClickOnce.AccessibleName = Nothing
        resources.ApplyResources(Me.lblIcoClickOnce, "lblIcoClickOnce")
        Me.lblIcoClickOnce.Font = Nothing
        Me.lblIcoClickOnce.Image = My.Resources.Resources.NoClickOnce
        Me.lblIcoClickOnce.Name = "lblIcoClickOnce"
        Me.totHelp.SetToolTip(Me.lblIcoClickOnce, resources.GetString("lblIcoClickOnce.ToolTip"))
        '
        'tlpIco
        '
        Me.tlpIco.AccessibleDescription = Nothing
        Me.tlpIco.AccessibleName = Nothing
        resources.ApplyResources(Me.tlpIco, "tlpIco")
        Me.tlpIco.BackgroundImage = Nothing
        Me.tlpIco.Controls.Add(Me.cmdIcoBw, 2, 3)
        Me.tlpIco.Controls.Add(Me.optIcoProgramFiles, 0, 0)
        Me.tlpIco.Controls.Add(Me.txtIcoUserDefined, 1, 3)
        Me.tlpIco.Controls.Add(Me.optIcoUserDefined, 0, 3)
        Me.tlpIco.Controls.Add(Me.optIcoPrivate, 0, 1)
        Me.tlpIco.Controls.Add(Me.optIcoShared, 0, 2)
        Me.tlpIco.Controls.Add(Me.cmdIcoProgramFiles, 2, 0)
        Me.tlpIco.Controls.Add(Me.cmdIcoUser, 2, 1)
        Me.tlpIco.Controls.Add(Me.cmdIcoShared, 2, 2)
        Me.tlpIco.Font = Nothing
        Me.tlpIco.Name = "tlpIco"
        Me.totHelp.SetToolTip(Me.tlpIco, resources.GetString("tlpIco.ToolTip"))
        '
        'cmdIcoBw
        '
        Me.cmdIcoBw.AccessibleDescription = Nothing
        Me.cmdIcoBw.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdIcoBw, "cmdIcoBw")
        Me.cmdIcoBw.BackgroundImage = Nothing
        Me.cmdIcoBw.Font = Nothing
        Me.cmdIcoBw.Name = "cmdIcoBw"
        Me.totHelp.SetToolTip(Me.cmdIcoBw, resources.GetString("cmdIcoBw.ToolTip"))
        Me.cmdIcoBw.UseVisualStyleBackColor = True
        '
        'optIcoProgramFiles
        '
        Me.optIcoProgramFiles.AccessibleDescription = Nothing
        Me.optIcoProgramFiles.AccessibleName = Nothing
        resources.ApplyResources(Me.optIcoProgramFiles, "optIcoProgramFiles")
        Me.optIcoProgramFiles.BackgroundImage = Nothing
        Me.optIcoProgramFiles.Checked = True
        Me.tlpIco.SetColumnSpan(Me.optIcoProgramFiles, 2)
        Me.optIcoProgramFiles.Font = Nothing
        Me.optIcoProgramFiles.Name = "optIcoProgramFiles"
        Me.optIcoProgramFiles.TabStop = True
        Me.totHelp.SetToolTip(Me.optIcoProgramFiles, resources.GetString("optIcoProgramFiles.ToolTip"))
        Me.optIcoProgramFiles.UseVisualStyleBackColor = True
        '
        'txtIcoUserDefined
        '
        Me.txtIcoUserDefined.AccessibleDescription = Nothing
        Me.txtIcoUserDefined.AccessibleName = Nothing
        resources.ApplyResources(Me.txtIcoUserDefined, "txtIcoUserDefined")
        Me.txtIcoUserDefined.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtIcoUserDefined.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.txtIcoUserDefined.BackgroundImage = Nothing
        Me.txtIcoUserDefined.Font = Nothing
        Me.txtIcoUserDefined.Name = "txtIcoUserDefined"
        Me.totHelp.SetToolTip(Me.txtIcoUserDefined, resources.GetString("txtIcoUserDefined.ToolTip"))
        '
        'optIcoUserDefined
        '
        Me.optIcoUserDefined.AccessibleDescription = Nothing
        Me.optIcoUserDefined.AccessibleName = Nothing
        resources.ApplyResources(Me.optIcoUserDefined, "optIcoUserDefined")
        Me.optIcoUserDefined.BackgroundImage = Nothing
        Me.optIcoUserDefined.Font = Nothing
        Me.optIcoUserDefined.Name = "optIcoUserDefined"
        Me.totHelp.SetToolTip(Me.optIcoUserDefined, resources.GetString("optIcoUserDefined.ToolTip"))
        Me.optIcoUserDefined.UseVisualStyleBackColor = True
        '
        'optIcoPrivate
        '
        Me.optIcoPrivate.AccessibleDescription = Nothing
        Me.optIcoPrivate.AccessibleName = Nothing
        resources.ApplyResources(Me.optIcoPrivate, "optIcoPrivate")
        Me.optIcoPrivate.BackgroundImage = Nothing
        Me.tlpIco.SetColumnSpan(Me.optIcoPrivate, 2)
        Me.optIcoPrivate.Font = Nothing
        Me.optIcoPrivate.Name = "optIcoPrivate"
        Me.totHelp.SetToolTip(Me.optIcoPrivate, resources.GetString("optIcoPrivate.ToolTip"))
        Me.optIcoPrivate.UseVisualStyleBackColor = True
        '
        'optIcoShared
        '
        Me.optIcoShared.AccessibleDescription = Nothing
        Me.optIcoShared.AccessibleName = Nothing
        resources.ApplyResources(Me.optIcoShared, "optIcoShared")
        Me.optIcoShared.BackgroundImage = Nothing
        Me.tlpIco.SetColumnSpan(Me.optIcoShared, 2)
        Me.optIcoShared.Font = Nothing
        Me.optIcoShared.Name = "optIcoShared"
        Me.totHelp.SetToolTip(Me.optIcoShared, resources.GetString("optIcoShared.ToolTip"))
        Me.optIcoShared.UseVisualStyleBackColor = True
        '
        'cmdIcoProgramFiles
        '
        Me.cmdIcoProgramFiles.AccessibleDescription = Nothing
        Me.cmdIcoProgramFiles.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdIcoProgramFiles, "cmdIcoProgramFiles")
        Me.cmdIcoProgramFiles.BackgroundImage = Nothing
        Me.cmdIcoProgramFiles.FlatAppearance.BorderSize = 0
        Me.cmdIcoProgramFiles.Font = Nothing
        Me.cmdIcoProgramFiles.Name = "cmdIcoProgramFiles"
        Me.totHelp.SetToolTip(Me.cmdIcoProgramFiles, resources.GetString("cmdIcoProgramFiles.ToolTip"))
        Me.cmdIcoProgramFiles.UseVisualStyleBackColor = True
        '
        'cmdIcoUser
        '
        Me.cmdIcoUser.AccessibleDescription = Nothing
        Me.cmdIcoUser.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdIcoUser, "cmdIcoUser")
        Me.cmdIcoUser.BackgroundImage = Nothing
        Me.cmdIcoUser.FlatAppearance.BorderSize = 0
        Me.cmdIcoUser.Font = Nothing
        Me.cmdIcoUser.Name = "cmdIcoUser"
        Me.totHelp.SetToolTip(Me.cmdIcoUser, resources.GetString("cmdIcoUser.ToolTip"))
        Me.cmdIcoUser.UseVisualStyleBackColor = True
        '
        'cmdIcoShared
        '
        Me.cmdIcoShared.AccessibleDescription = Nothing
        Me.cmdIcoShared.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdIcoShared, "cmdIcoShared")
        Me.cmdIcoShared.BackgroundImage = Nothing
        Me.cmdIcoShared.FlatAppearance.BorderSize = 0
        Me.cmdIcoShared.Font = Nothing
        Me.cmdIcoShared.Name = "cmdIcoShared"
        Me.totHelp.SetToolTip(Me.cmdIcoShared, resources.GetString("cmdIcoShared.ToolTip"))
        Me.cmdIcoShared.UseVisualStyleBackColor = True
        '
        'tlpMain
        '
        Me.tlpMain.AccessibleDescription = Nothing
        Me.tlpMain.AccessibleName = Nothing
        resources.ApplyResources(Me.tlpMain, "tlpMain")
        Me.tlpMain.BackgroundImage = Nothing
        Me.tlpMain.Controls.Add(Me.cmdCancel, 0, 1)
        Me.tlpMain.Controls.Add(Me.cmdPrev, 1, 1)
        Me.tlpMain.Controls.Add(Me.cmdNext, 2, 1)
        Me.tlpMain.Controls.Add(Me.cmdFinish, 3, 1)
        Me.tlpMain.Controls.Add(Me.tabWiz, 0, 0)
        Me.tlpMain.Font = Nothing
        Me.tlpMain.Name = "tlpMain"
        Me.totHelp.SetToolTip(Me.tlpMain, resources.GetString("tlpMain.ToolTip"))
        '
        'cmdCancel
        '
        Me.cmdCancel.AccessibleDescription = Nothing
        Me.cmdCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdCancel, "cmdCancel")
        Me.cmdCancel.BackgroundImage = Nothing
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = Nothing
        Me.cmdCancel.Name = "cmdCancel"
        Me.totHelp.SetToolTip(Me.cmdCancel, resources.GetString("cmdCancel.ToolTip"))
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdPrev
        '
        Me.cmdPrev.AccessibleDescription = Nothing
        Me.cmdPrev.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdPrev, "cmdPrev")
        Me.cmdPrev.BackgroundImage = Nothing
        Me.cmdPrev.Font = Nothing
        Me.cmdPrev.Name = "cmdPrev"
        Me.totHelp.SetToolTip(Me.cmdPrev, resources.GetString("cmdPrev.ToolTip"))
        Me.cmdPrev.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.AccessibleDescription = Nothing
        Me.cmdNext.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdNext, "cmdNext")
        Me.cmdNext.BackgroundImage = Nothing
        Me.cmdNext.Font = Nothing
        Me.cmdNext.Name = "cmdNext"
        Me.totHelp.SetToolTip(Me.cmdNext, resources.GetString("cmdNext.ToolTip"))
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdFinish
        '
        Me.cmdFinish.AccessibleDescription = Nothing
        Me.cmdFinish.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdFinish, "cmdFinish")
        Me.cmdFinish.BackgroundImage = Nothing
        Me.cmdFinish.Font = Nothing
        Me.cmdFinish.Name = "cmdFinish"
        Me.totHelp.SetToolTip(Me.cmdFinish, resources.GetString("cmdFinish.ToolTip"))
        Me.cmdFinish.UseVisualStyleBackColor = True
        '
        'tabWiz
        '
        Me.tabWiz.AccessibleDescription = Nothing
        Me.tabWiz.AccessibleName = Nothing
        resources.ApplyResources(Me.tabWiz, "tabWiz")
        Me.tabWiz.BackgroundImage = Nothing
        Me.tlpMain.SetColumnSpan(Me.tabWiz, 4)
        Me.tabWiz.Controls.Add(Me.tap1_Wellcome)
        Me.tabWiz.Controls.Add(Me.tapDatabaseLocation)
        Me.tabWiz.Controls.Add(Me.tapIcons)
        Me.tabWiz.Controls.Add(Me.tapCompleted)
        Me.tabWiz.Font = Nothing
        Me.tabWiz.Name = "tabWiz"
        Me.tabWiz.SelectedIndex = 0
        Me.totHelp.SetToolTip(Me.tabWiz, resources.GetString("tabWiz.ToolTip"))
        '
        'tap1_Wellcome
        '
        Me.tap1_Wellcome.AccessibleDescription = Nothing
        Me.tap1_Wellcome.AccessibleName = Nothing
        resources.ApplyResources(Me.tap1_Wellcome, "tap1_Wellcome")
        Me.tap1_Wellcome.BackColor = System.Drawing.SystemColors.Control
        Me.tap1_Wellcome.BackgroundImage = Nothing
        Me.tap1_Wellcome.Controls.Add(Me.rtbWellcome)
        Me.tap1_Wellcome.Controls.Add(Me.picIco)
        Me.tap1_Wellcome.Font = Nothing
        Me.tap1_Wellcome.Name = "tap1_Wellcome"
        Me.totHelp.SetToolTip(Me.tap1_Wellcome, resources.GetString("tap1_Wellcome.ToolTip"))
        '
        'rtbWellcome
        '
        Me.rtbWellcome.AccessibleDescription = Nothing
        Me.rtbWellcome.AccessibleName = Nothing
        resources.ApplyResources(Me.rtbWellcome, "rtbWellcome")
        Me.rtbWellcome.BackgroundImage = Nothing
        Me.rtbWellcome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbWellcome.Font = Nothing
        Me.rtbWellcome.Name = "rtbWellcome"
        Me.rtbWellcome.ReadOnly = True
        Me.totHelp.SetToolTip(Me.rtbWellcome, resources.GetString("rtbWellcome.ToolTip"))
        '
        'picIco
        '
        Me.picIco.AccessibleDescription = Nothing
        Me.picIco.AccessibleName = Nothing
        resources.ApplyResources(Me.picIco, "picIco")
        Me.picIco.BackgroundImage = Nothing
        Me.picIco.Font = Nothing
        Me.picIco.ImageLocation = Nothing
        Me.picIco.Name = "picIco"
        Me.picIco.TabStop = False
        Me.totHelp.SetToolTip(Me.picIco, resources.GetString("picIco.ToolTip"))
        '
        'tapDatabaseLocation
        '
        Me.tapDatabaseLocation.AccessibleDescription = Nothing
        Me.tapDatabaseLocation.AccessibleName = Nothing
        resources.ApplyResources(Me.tapDatabaseLocation, "tapDatabaseLocation")
        Me.tapDatabaseLocation.BackColor = System.Drawing.SystemColors.Control
        Me.tapDatabaseLocation.BackgroundImage = Nothing
        Me.tapDatabaseLocation.Controls.Add(Me.splDatabaseLocation)
        Me.tapDatabaseLocation.Font = Nothing
        Me.tapDatabaseLocation.Name = "tapDatabaseLocation"
        Me.totHelp.SetToolTip(Me.tapDatabaseLocation, resources.GetString("tapDatabaseLocation.ToolTip"))
        '
        'tapIcons
        '
        Me.tapIcons.AccessibleDescription = Nothing
        Me.tapIcons.AccessibleName = Nothing
        resources.ApplyResources(Me.tapIcons, "tapIcons")
        Me.tapIcons.BackColor = System.Drawing.SystemColors.Control
        Me.tapIcons.BackgroundImage = Nothing
        Me.tapIcons.Controls.Add(Me.splIcoLocation)
        Me.tapIcons.Font = Nothing
        Me.tapIcons.Name = "tapIcons"
        Me.totHelp.SetToolTip(Me.tapIcons, resources.GetString("tapIcons.ToolTip"))
        '
        'tapCompleted
        '
        Me.tapCompleted.AccessibleDescription = Nothing
        Me.tapCompleted.AccessibleName = Nothing
        resources.ApplyResources(Me.tapCompleted, "tapCompleted")
        Me.tapCompleted.BackColor = System.Drawing.SystemColors.Control
        Me.tapCompleted.BackgroundImage = Nothing
        Me.tapCompleted.Controls.Add(Me.rtbCompleted)
        Me.tapCompleted.Controls.Add(Me.picIcoCompleted)
        Me.tapCompleted.Font = Nothing
        Me.tapCompleted.Name = "tapCompleted"
        Me.totHelp.SetToolTip(Me.tapCompleted, resources.GetString("tapCompleted.ToolTip"))
        '
        'rtbCompleted
        '
        Me.rtbCompleted.AccessibleDescription = Nothing
        Me.rtbCompleted.AccessibleName = Nothing
        resources.ApplyResources(Me.rtbCompleted, "rtbCompleted")
        Me.rtbCompleted.BackgroundImage = Nothing
        Me.rtbCompleted.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbCompleted.Font = Nothing
        Me.rtbCompleted.Name = "rtbCompleted"
        Me.rtbCompleted.ReadOnly = True
        Me.totHelp.SetToolTip(Me.rtbCompleted, resources.GetString("rtbCompleted.ToolTip"))
        '
        'picIcoCompleted
        '
        Me.picIcoCompleted.AccessibleDescription = Nothing
        Me.picIcoCompleted.AccessibleName = Nothing
        resources.ApplyResources(Me.picIcoCompleted, "picIcoCompleted")
        Me.picIcoCompleted.BackgroundImage = Nothing
        Me.picIcoCompleted.Font = Nothing
        Me.picIcoCompleted.ImageLocation = Nothing
        Me.picIcoCompleted.Name = "picIcoCompleted"
        Me.picIcoCompleted.TabStop = False
        Me.totHelp.SetToolTip(Me.picIcoCompleted, resources.GetString("picIcoCompleted.ToolTip"))
        '
        'totHelp
        '
        resources.ApplyResources(Me.totHelp, "totHelp")
        '
        'sfdLocBw
        '
        Me.sfdLocBw.DefaultExt = "sdf"
        resources.ApplyResources(Me.sfdLocBw, "sfdLocBw")
        Me.sfdLocBw.OverwritePrompt = False
        '
        'fbdIcons
        '
        resources.ApplyResources(Me.fbdIcons, "fbdIcons")
        '
        'frmFirstRun
        '
        Me.AcceptButton = Me.cmdFinish
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.cmdCancel
        Me.Controls.Add(Me.tlpMain)
        Me.Font = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFirstRun"
        Me.totHelp.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.splDatabaseLocation.Panel1.ResumeLayout(False)
        Me.splDatabaseLocation.Panel2.ResumeLayout(False)
        Me.splDatabaseLocation.Panel2.PerformLayout()
        Me.splDatabaseLocation.ResumeLayout(False)
        Me.tlpDatabase.ResumeLayout(False)
        Me.tlpDatabase.PerformLayout()
        Me.splIcoLocation.Panel1.ResumeLayout(False)
        Me.splIcoLocation.Panel2.ResumeLayout(False)
        Me.splIcoLocation.ResumeLayout(False)
        Me.tlpIco.ResumeLayout(False)
        Me.tlpIco.PerformLayout()
        Me.tlpMain.ResumeLayout(False)
        Me.tlpMain.PerformLayout()
        Me.tabWiz.ResumeLayout(False)
        Me.tap1_Wellcome.ResumeLayout(False)
        CType(Me.picIco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tapDatabaseLocation.ResumeLayout(False)
        Me.tapIcons.ResumeLayout(False)
        Me.tapCompleted.ResumeLayout(False)
        CType(Me.picIcoCompleted, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdPrev As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdFinish As System.Windows.Forms.Button
    Friend WithEvents tabWiz As System.Windows.Forms.TabControl
    Friend WithEvents tap1_Wellcome As System.Windows.Forms.TabPage
    Friend WithEvents tapDatabaseLocation As System.Windows.Forms.TabPage
    Friend WithEvents rtbWellcome As System.Windows.Forms.RichTextBox
    Friend WithEvents picIco As System.Windows.Forms.PictureBox
    Friend WithEvents rtbDatabase As System.Windows.Forms.RichTextBox
    Friend WithEvents splDatabaseLocation As System.Windows.Forms.SplitContainer
    Friend WithEvents tlpDatabase As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmdLocBw As System.Windows.Forms.Button
    Friend WithEvents optLocProgramFiles As System.Windows.Forms.RadioButton
    Friend WithEvents txtLocUserDefined As System.Windows.Forms.TextBox
    Friend WithEvents optLocUserDefined As System.Windows.Forms.RadioButton
    Friend WithEvents optLocPrivate As System.Windows.Forms.RadioButton
    Friend WithEvents optLocShared As System.Windows.Forms.RadioButton
    Friend WithEvents cmdDBProgramFiles As System.Windows.Forms.Button
    Friend WithEvents cmdDBUser As System.Windows.Forms.Button
    Friend WithEvents cmdDBShared As System.Windows.Forms.Button
    Friend WithEvents totHelp As System.Windows.Forms.ToolTip
    Friend WithEvents sfdLocBw As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblClickOnce As System.Windows.Forms.Label
    Friend WithEvents lblMidaRelsdf As System.Windows.Forms.Label
    Friend WithEvents tapIcons As System.Windows.Forms.TabPage
    Friend WithEvents splIcoLocation As System.Windows.Forms.SplitContainer
    Friend WithEvents rtbIco As System.Windows.Forms.RichTextBox
    Friend WithEvents tlpIco As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmdIcoBw As System.Windows.Forms.Button
    Friend WithEvents optIcoProgramFiles As System.Windows.Forms.RadioButton
    Friend WithEvents txtIcoUserDefined As System.Windows.Forms.TextBox
    Friend WithEvents optIcoUserDefined As System.Windows.Forms.RadioButton
    Friend WithEvents optIcoPrivate As System.Windows.Forms.RadioButton
    Friend WithEvents optIcoShared As System.Windows.Forms.RadioButton
    Friend WithEvents cmdIcoProgramFiles As System.Windows.Forms.Button
    Friend WithEvents cmdIcoUser As System.Windows.Forms.Button
    Friend WithEvents cmdIcoShared As System.Windows.Forms.Button
    Friend WithEvents lblIcoClickOnce As System.Windows.Forms.Label
    Friend WithEvents fbdIcons As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents tapCompleted As System.Windows.Forms.TabPage
    Friend WithEvents rtbCompleted As System.Windows.Forms.RichTextBox
    Friend WithEvents picIcoCompleted As System.Windows.Forms.PictureBox
End Class
