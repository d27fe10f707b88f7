Namespace ImportExport
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSimple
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSimple))
        Me.ofdSimple = New System.Windows.Forms.OpenFileDialog
        Me.bgwLoad = New System.ComponentModel.BackgroundWorker
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel
        Me.lblStep4Status = New System.Windows.Forms.Label
        Me.lblStep4 = New System.Windows.Forms.Label
        Me.lblStep3Status = New System.Windows.Forms.Label
        Me.lblStep3 = New System.Windows.Forms.Label
        Me.fraStep2 = New System.Windows.Forms.GroupBox
        Me.tlpStep2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblDictionaryNameI = New System.Windows.Forms.Label
        Me.lblDictionaryName1 = New System.Windows.Forms.Label
        Me.lblDictionaryName2 = New System.Windows.Forms.Label
        Me.lblDictionaryNameE = New System.Windows.Forms.Label
        Me.lblLangauge1I = New System.Windows.Forms.Label
        Me.lblLangauge1_1 = New System.Windows.Forms.Label
        Me.lblLangauge1_2 = New System.Windows.Forms.Label
        Me.lblLangauge2I = New System.Windows.Forms.Label
        Me.lblLanguage2_1 = New System.Windows.Forms.Label
        Me.lblLangauge2_2 = New System.Windows.Forms.Label
        Me.lblAuthorI = New System.Windows.Forms.Label
        Me.lblAuthor = New System.Windows.Forms.Label
        Me.lblOriginalAuthorI = New System.Windows.Forms.Label
        Me.lblOriginalAuthor = New System.Windows.Forms.Label
        Me.lblTrnsPairsI = New System.Windows.Forms.Label
        Me.lblTrnsPairs = New System.Windows.Forms.Label
        Me.lblPrimaryI = New System.Windows.Forms.Label
        Me.chkPrimary = New System.Windows.Forms.CheckBox
        Me.flpStep2 = New System.Windows.Forms.FlowLayoutPanel
        Me.cmdStep2Cancel = New System.Windows.Forms.Button
        Me.cmdStep2Continue = New System.Windows.Forms.Button
        Me.lblStep2 = New System.Windows.Forms.Label
        Me.lblStep2Status = New System.Windows.Forms.Label
        Me.fraStep1 = New System.Windows.Forms.GroupBox
        Me.tlpStep1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblStep1FileName = New System.Windows.Forms.Label
        Me.pgbStep1 = New System.Windows.Forms.ProgressBar
        Me.lblStep1Info = New System.Windows.Forms.Label
        Me.cmdStep1Cancel = New System.Windows.Forms.Button
        Me.lblStep1 = New System.Windows.Forms.Label
        Me.lblStep1Status = New System.Windows.Forms.Label
        Me.fraStep3 = New System.Windows.Forms.GroupBox
        Me.tlpStep3 = New System.Windows.Forms.TableLayoutPanel
        Me.pgbStep3 = New System.Windows.Forms.ProgressBar
        Me.lblStep3Progress = New System.Windows.Forms.Label
        Me.cmdStep3Cancel = New System.Windows.Forms.Button
        Me.fraStep4 = New System.Windows.Forms.GroupBox
        Me.tlpStep4 = New System.Windows.Forms.TableLayoutPanel
        Me.cmdClose = New System.Windows.Forms.Button
        Me.bgwImport = New System.ComponentModel.BackgroundWorker
        Me.tlpMain.SuspendLayout()
        Me.fraStep2.SuspendLayout()
        Me.tlpStep2.SuspendLayout()
        Me.flpStep2.SuspendLayout()
        Me.fraStep1.SuspendLayout()
        Me.tlpStep1.SuspendLayout()
        Me.fraStep3.SuspendLayout()
        Me.tlpStep3.SuspendLayout()
        Me.fraStep4.SuspendLayout()
        Me.tlpStep4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ofdSimple
        '
        Me.ofdSimple.DefaultExt = "xml"
        Me.ofdSimple.Filter = "XML files (*.xml)|*.xml"
        Me.ofdSimple.Title = "Select file for simple import"
        '
        'bgwLoad
        '
        Me.bgwLoad.WorkerReportsProgress = True
        Me.bgwLoad.WorkerSupportsCancellation = True
        '
        'tlpMain
        '
        Me.tlpMain.ColumnCount = 3
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.Controls.Add(Me.lblStep4Status, 1, 3)
        Me.tlpMain.Controls.Add(Me.lblStep4, 0, 3)
        Me.tlpMain.Controls.Add(Me.lblStep3Status, 1, 2)
        Me.tlpMain.Controls.Add(Me.lblStep3, 0, 2)
        Me.tlpMain.Controls.Add(Me.fraStep2, 2, 1)
        Me.tlpMain.Controls.Add(Me.lblStep2, 0, 1)
        Me.tlpMain.Controls.Add(Me.lblStep2Status, 1, 1)
        Me.tlpMain.Controls.Add(Me.fraStep1, 2, 0)
        Me.tlpMain.Controls.Add(Me.lblStep1, 0, 0)
        Me.tlpMain.Controls.Add(Me.lblStep1Status, 1, 0)
        Me.tlpMain.Controls.Add(Me.fraStep3, 2, 2)
        Me.tlpMain.Controls.Add(Me.fraStep4, 2, 3)
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 4
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMain.Size = New System.Drawing.Size(593, 510)
        Me.tlpMain.TabIndex = 0
        '
        'lblStep4Status
        '
        Me.lblStep4Status.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStep4Status.AutoSize = True
        Me.lblStep4Status.Font = New System.Drawing.Font("Arial Unicode MS", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStep4Status.ForeColor = System.Drawing.Color.Red
        Me.lblStep4Status.Location = New System.Drawing.Point(122, 441)
        Me.lblStep4Status.Name = "lblStep4Status"
        Me.lblStep4Status.Size = New System.Drawing.Size(0, 69)
        Me.lblStep4Status.TabIndex = 10
        '
        'lblStep4
        '
        Me.lblStep4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStep4.AutoSize = True
        Me.lblStep4.Enabled = False
        Me.lblStep4.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStep4.Location = New System.Drawing.Point(3, 441)
        Me.lblStep4.Name = "lblStep4"
        Me.lblStep4.Size = New System.Drawing.Size(70, 69)
        Me.lblStep4.TabIndex = 9
        Me.lblStep4.Text = "4"
        '
        'lblStep3Status
        '
        Me.lblStep3Status.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStep3Status.AutoSize = True
        Me.lblStep3Status.Font = New System.Drawing.Font("Arial Unicode MS", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStep3Status.ForeColor = System.Drawing.Color.Red
        Me.lblStep3Status.Location = New System.Drawing.Point(122, 345)
        Me.lblStep3Status.Name = "lblStep3Status"
        Me.lblStep3Status.Size = New System.Drawing.Size(0, 90)
        Me.lblStep3Status.TabIndex = 7
        '
        'lblStep3
        '
        Me.lblStep3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStep3.AutoSize = True
        Me.lblStep3.Enabled = False
        Me.lblStep3.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStep3.Location = New System.Drawing.Point(3, 352)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.Size = New System.Drawing.Size(70, 76)
        Me.lblStep3.TabIndex = 6
        Me.lblStep3.Text = "3"
        '
        'fraStep2
        '
        Me.fraStep2.AutoSize = True
        Me.fraStep2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fraStep2.Controls.Add(Me.tlpStep2)
        Me.fraStep2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraStep2.Enabled = False
        Me.fraStep2.Location = New System.Drawing.Point(171, 132)
        Me.fraStep2.Name = "fraStep2"
        Me.fraStep2.Size = New System.Drawing.Size(419, 204)
        Me.fraStep2.TabIndex = 3
        Me.fraStep2.TabStop = False
        Me.fraStep2.Text = "Review loaded file"
        '
        'tlpStep2
        '
        Me.tlpStep2.AutoSize = True
        Me.tlpStep2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpStep2.ColumnCount = 2
        Me.tlpStep2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpStep2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpStep2.Controls.Add(Me.lblDictionaryNameI, 0, 0)
        Me.tlpStep2.Controls.Add(Me.lblDictionaryName1, 1, 0)
        Me.tlpStep2.Controls.Add(Me.lblDictionaryName2, 1, 1)
        Me.tlpStep2.Controls.Add(Me.lblDictionaryNameE, 1, 2)
        Me.tlpStep2.Controls.Add(Me.lblLangauge1I, 0, 3)
        Me.tlpStep2.Controls.Add(Me.lblLangauge1_1, 1, 3)
        Me.tlpStep2.Controls.Add(Me.lblLangauge1_2, 1, 4)
        Me.tlpStep2.Controls.Add(Me.lblLangauge2I, 0, 5)
        Me.tlpStep2.Controls.Add(Me.lblLanguage2_1, 1, 5)
        Me.tlpStep2.Controls.Add(Me.lblLangauge2_2, 1, 6)
        Me.tlpStep2.Controls.Add(Me.lblAuthorI, 0, 7)
        Me.tlpStep2.Controls.Add(Me.lblAuthor, 1, 7)
        Me.tlpStep2.Controls.Add(Me.lblOriginalAuthorI, 0, 8)
        Me.tlpStep2.Controls.Add(Me.lblOriginalAuthor, 1, 8)
        Me.tlpStep2.Controls.Add(Me.lblTrnsPairsI, 0, 9)
        Me.tlpStep2.Controls.Add(Me.lblTrnsPairs, 1, 9)
        Me.tlpStep2.Controls.Add(Me.lblPrimaryI, 0, 10)
        Me.tlpStep2.Controls.Add(Me.chkPrimary, 1, 10)
        Me.tlpStep2.Controls.Add(Me.flpStep2, 0, 11)
        Me.tlpStep2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpStep2.Location = New System.Drawing.Point(3, 16)
        Me.tlpStep2.Name = "tlpStep2"
        Me.tlpStep2.RowCount = 12
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep2.Size = New System.Drawing.Size(413, 185)
        Me.tlpStep2.TabIndex = 0
        '
        'lblDictionaryNameI
        '
        Me.lblDictionaryNameI.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblDictionaryNameI.AutoSize = True
        Me.lblDictionaryNameI.Location = New System.Drawing.Point(39, 13)
        Me.lblDictionaryNameI.Name = "lblDictionaryNameI"
        Me.tlpStep2.SetRowSpan(Me.lblDictionaryNameI, 3)
        Me.lblDictionaryNameI.Size = New System.Drawing.Size(83, 13)
        Me.lblDictionaryNameI.TabIndex = 0
        Me.lblDictionaryNameI.Text = "Dictionary name"
        '
        'lblDictionaryName1
        '
        Me.lblDictionaryName1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblDictionaryName1.AutoSize = True
        Me.lblDictionaryName1.Location = New System.Drawing.Point(128, 0)
        Me.lblDictionaryName1.Name = "lblDictionaryName1"
        Me.lblDictionaryName1.Size = New System.Drawing.Size(0, 13)
        Me.lblDictionaryName1.TabIndex = 1
        '
        'lblDictionaryName2
        '
        Me.lblDictionaryName2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblDictionaryName2.AutoSize = True
        Me.lblDictionaryName2.Location = New System.Drawing.Point(128, 13)
        Me.lblDictionaryName2.Name = "lblDictionaryName2"
        Me.lblDictionaryName2.Size = New System.Drawing.Size(0, 13)
        Me.lblDictionaryName2.TabIndex = 2
        '
        'lblDictionaryNameE
        '
        Me.lblDictionaryNameE.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblDictionaryNameE.AutoSize = True
        Me.lblDictionaryNameE.Location = New System.Drawing.Point(128, 26)
        Me.lblDictionaryNameE.Name = "lblDictionaryNameE"
        Me.lblDictionaryNameE.Size = New System.Drawing.Size(0, 13)
        Me.lblDictionaryNameE.TabIndex = 3
        '
        'lblLangauge1I
        '
        Me.lblLangauge1I.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLangauge1I.AutoSize = True
        Me.lblLangauge1I.Location = New System.Drawing.Point(58, 45)
        Me.lblLangauge1I.Name = "lblLangauge1I"
        Me.tlpStep2.SetRowSpan(Me.lblLangauge1I, 2)
        Me.lblLangauge1I.Size = New System.Drawing.Size(64, 13)
        Me.lblLangauge1I.TabIndex = 4
        Me.lblLangauge1I.Text = "Language 1"
        '
        'lblLangauge1_1
        '
        Me.lblLangauge1_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblLangauge1_1.AutoSize = True
        Me.lblLangauge1_1.Location = New System.Drawing.Point(128, 39)
        Me.lblLangauge1_1.Name = "lblLangauge1_1"
        Me.lblLangauge1_1.Size = New System.Drawing.Size(0, 13)
        Me.lblLangauge1_1.TabIndex = 5
        '
        'lblLangauge1_2
        '
        Me.lblLangauge1_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblLangauge1_2.AutoSize = True
        Me.lblLangauge1_2.Location = New System.Drawing.Point(128, 52)
        Me.lblLangauge1_2.Name = "lblLangauge1_2"
        Me.lblLangauge1_2.Size = New System.Drawing.Size(0, 13)
        Me.lblLangauge1_2.TabIndex = 6
        '
        'lblLangauge2I
        '
        Me.lblLangauge2I.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLangauge2I.AutoSize = True
        Me.lblLangauge2I.Location = New System.Drawing.Point(58, 71)
        Me.lblLangauge2I.Name = "lblLangauge2I"
        Me.tlpStep2.SetRowSpan(Me.lblLangauge2I, 2)
        Me.lblLangauge2I.Size = New System.Drawing.Size(64, 13)
        Me.lblLangauge2I.TabIndex = 7
        Me.lblLangauge2I.Text = "Language 2"
        '
        'lblLanguage2_1
        '
        Me.lblLanguage2_1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblLanguage2_1.AutoSize = True
        Me.lblLanguage2_1.Location = New System.Drawing.Point(128, 65)
        Me.lblLanguage2_1.Name = "lblLanguage2_1"
        Me.lblLanguage2_1.Size = New System.Drawing.Size(0, 13)
        Me.lblLanguage2_1.TabIndex = 8
        '
        'lblLangauge2_2
        '
        Me.lblLangauge2_2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblLangauge2_2.AutoSize = True
        Me.lblLangauge2_2.Location = New System.Drawing.Point(128, 78)
        Me.lblLangauge2_2.Name = "lblLangauge2_2"
        Me.lblLangauge2_2.Size = New System.Drawing.Size(0, 13)
        Me.lblLangauge2_2.TabIndex = 9
        '
        'lblAuthorI
        '
        Me.lblAuthorI.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblAuthorI.AutoSize = True
        Me.lblAuthorI.Location = New System.Drawing.Point(84, 91)
        Me.lblAuthorI.Name = "lblAuthorI"
        Me.lblAuthorI.Size = New System.Drawing.Size(38, 13)
        Me.lblAuthorI.TabIndex = 10
        Me.lblAuthorI.Text = "Author"
        '
        'lblAuthor
        '
        Me.lblAuthor.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAuthor.AutoSize = True
        Me.lblAuthor.Location = New System.Drawing.Point(128, 91)
        Me.lblAuthor.Name = "lblAuthor"
        Me.lblAuthor.Size = New System.Drawing.Size(0, 13)
        Me.lblAuthor.TabIndex = 11
        '
        'lblOriginalAuthorI
        '
        Me.lblOriginalAuthorI.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblOriginalAuthorI.AutoSize = True
        Me.lblOriginalAuthorI.Location = New System.Drawing.Point(47, 104)
        Me.lblOriginalAuthorI.Name = "lblOriginalAuthorI"
        Me.lblOriginalAuthorI.Size = New System.Drawing.Size(75, 13)
        Me.lblOriginalAuthorI.TabIndex = 12
        Me.lblOriginalAuthorI.Text = "Original author"
        '
        'lblOriginalAuthor
        '
        Me.lblOriginalAuthor.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblOriginalAuthor.AutoSize = True
        Me.lblOriginalAuthor.Location = New System.Drawing.Point(128, 104)
        Me.lblOriginalAuthor.Name = "lblOriginalAuthor"
        Me.lblOriginalAuthor.Size = New System.Drawing.Size(0, 13)
        Me.lblOriginalAuthor.TabIndex = 13
        '
        'lblTrnsPairsI
        '
        Me.lblTrnsPairsI.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTrnsPairsI.AutoSize = True
        Me.lblTrnsPairsI.Location = New System.Drawing.Point(3, 117)
        Me.lblTrnsPairsI.Name = "lblTrnsPairsI"
        Me.lblTrnsPairsI.Size = New System.Drawing.Size(119, 13)
        Me.lblTrnsPairsI.TabIndex = 14
        Me.lblTrnsPairsI.Text = "Translation pairs loaded"
        '
        'lblTrnsPairs
        '
        Me.lblTrnsPairs.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblTrnsPairs.AutoSize = True
        Me.lblTrnsPairs.Location = New System.Drawing.Point(128, 117)
        Me.lblTrnsPairs.Name = "lblTrnsPairs"
        Me.lblTrnsPairs.Size = New System.Drawing.Size(0, 13)
        Me.lblTrnsPairs.TabIndex = 15
        '
        'lblPrimaryI
        '
        Me.lblPrimaryI.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPrimaryI.AutoSize = True
        Me.lblPrimaryI.Location = New System.Drawing.Point(81, 133)
        Me.lblPrimaryI.Name = "lblPrimaryI"
        Me.lblPrimaryI.Size = New System.Drawing.Size(41, 13)
        Me.lblPrimaryI.TabIndex = 17
        Me.lblPrimaryI.Text = "Primary"
        '
        'chkPrimary
        '
        Me.chkPrimary.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chkPrimary.AutoSize = True
        Me.chkPrimary.Enabled = False
        Me.chkPrimary.Location = New System.Drawing.Point(128, 133)
        Me.chkPrimary.Name = "chkPrimary"
        Me.chkPrimary.Size = New System.Drawing.Size(15, 14)
        Me.chkPrimary.TabIndex = 18
        Me.chkPrimary.UseVisualStyleBackColor = True
        '
        'flpStep2
        '
        Me.flpStep2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.flpStep2.AutoSize = True
        Me.flpStep2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpStep2.SetColumnSpan(Me.flpStep2, 2)
        Me.flpStep2.Controls.Add(Me.cmdStep2Cancel)
        Me.flpStep2.Controls.Add(Me.cmdStep2Continue)
        Me.flpStep2.Location = New System.Drawing.Point(146, 153)
        Me.flpStep2.Name = "flpStep2"
        Me.flpStep2.Size = New System.Drawing.Size(121, 29)
        Me.flpStep2.TabIndex = 16
        '
        'cmdStep2Cancel
        '
        Me.cmdStep2Cancel.AutoSize = True
        Me.cmdStep2Cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdStep2Cancel.Location = New System.Drawing.Point(3, 3)
        Me.cmdStep2Cancel.Name = "cmdStep2Cancel"
        Me.cmdStep2Cancel.Size = New System.Drawing.Size(50, 23)
        Me.cmdStep2Cancel.TabIndex = 0
        Me.cmdStep2Cancel.Text = "&Cancel"
        Me.cmdStep2Cancel.UseVisualStyleBackColor = True
        '
        'cmdStep2Continue
        '
        Me.cmdStep2Continue.AutoSize = True
        Me.cmdStep2Continue.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdStep2Continue.Location = New System.Drawing.Point(59, 3)
        Me.cmdStep2Continue.Name = "cmdStep2Continue"
        Me.cmdStep2Continue.Size = New System.Drawing.Size(59, 23)
        Me.cmdStep2Continue.TabIndex = 1
        Me.cmdStep2Continue.Text = "C&ontinue"
        Me.cmdStep2Continue.UseVisualStyleBackColor = True
        '
        'lblStep2
        '
        Me.lblStep2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStep2.AutoSize = True
        Me.lblStep2.Enabled = False
        Me.lblStep2.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStep2.Location = New System.Drawing.Point(3, 196)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.Size = New System.Drawing.Size(70, 76)
        Me.lblStep2.TabIndex = 4
        Me.lblStep2.Text = "2"
        '
        'lblStep2Status
        '
        Me.lblStep2Status.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStep2Status.AutoSize = True
        Me.lblStep2Status.Font = New System.Drawing.Font("Arial Unicode MS", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStep2Status.ForeColor = System.Drawing.Color.Red
        Me.lblStep2Status.Location = New System.Drawing.Point(122, 189)
        Me.lblStep2Status.Name = "lblStep2Status"
        Me.lblStep2Status.Size = New System.Drawing.Size(0, 90)
        Me.lblStep2Status.TabIndex = 5
        '
        'fraStep1
        '
        Me.fraStep1.AutoSize = True
        Me.fraStep1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fraStep1.Controls.Add(Me.tlpStep1)
        Me.fraStep1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraStep1.Location = New System.Drawing.Point(171, 3)
        Me.fraStep1.Name = "fraStep1"
        Me.fraStep1.Size = New System.Drawing.Size(419, 123)
        Me.fraStep1.TabIndex = 0
        Me.fraStep1.TabStop = False
        Me.fraStep1.Text = "Load XML file"
        '
        'tlpStep1
        '
        Me.tlpStep1.AutoSize = True
        Me.tlpStep1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpStep1.ColumnCount = 1
        Me.tlpStep1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpStep1.Controls.Add(Me.lblStep1FileName, 0, 0)
        Me.tlpStep1.Controls.Add(Me.pgbStep1, 0, 2)
        Me.tlpStep1.Controls.Add(Me.lblStep1Info, 0, 3)
        Me.tlpStep1.Controls.Add(Me.cmdStep1Cancel, 0, 4)
        Me.tlpStep1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpStep1.Location = New System.Drawing.Point(3, 16)
        Me.tlpStep1.Name = "tlpStep1"
        Me.tlpStep1.RowCount = 5
        Me.tlpStep1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep1.Size = New System.Drawing.Size(413, 104)
        Me.tlpStep1.TabIndex = 4
        '
        'lblStep1FileName
        '
        Me.lblStep1FileName.AutoEllipsis = True
        Me.lblStep1FileName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStep1FileName.Location = New System.Drawing.Point(3, 0)
        Me.lblStep1FileName.Name = "lblStep1FileName"
        Me.lblStep1FileName.Size = New System.Drawing.Size(407, 23)
        Me.lblStep1FileName.TabIndex = 0
        '
        'pgbStep1
        '
        Me.pgbStep1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pgbStep1.Location = New System.Drawing.Point(3, 26)
        Me.pgbStep1.Name = "pgbStep1"
        Me.pgbStep1.Size = New System.Drawing.Size(407, 23)
        Me.pgbStep1.TabIndex = 1
        '
        'lblStep1Info
        '
        Me.lblStep1Info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStep1Info.Location = New System.Drawing.Point(3, 52)
        Me.lblStep1Info.Name = "lblStep1Info"
        Me.lblStep1Info.Size = New System.Drawing.Size(407, 23)
        Me.lblStep1Info.TabIndex = 3
        '
        'cmdStep1Cancel
        '
        Me.cmdStep1Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdStep1Cancel.AutoSize = True
        Me.cmdStep1Cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdStep1Cancel.Location = New System.Drawing.Point(181, 78)
        Me.cmdStep1Cancel.Name = "cmdStep1Cancel"
        Me.cmdStep1Cancel.Size = New System.Drawing.Size(50, 23)
        Me.cmdStep1Cancel.TabIndex = 2
        Me.cmdStep1Cancel.Text = "&Cancel"
        Me.cmdStep1Cancel.UseVisualStyleBackColor = True
        '
        'lblStep1
        '
        Me.lblStep1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStep1.AutoSize = True
        Me.lblStep1.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStep1.Location = New System.Drawing.Point(3, 26)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.Size = New System.Drawing.Size(70, 76)
        Me.lblStep1.TabIndex = 1
        Me.lblStep1.Text = "1"
        '
        'lblStep1Status
        '
        Me.lblStep1Status.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStep1Status.AutoSize = True
        Me.lblStep1Status.Font = New System.Drawing.Font("Arial Unicode MS", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStep1Status.ForeColor = System.Drawing.Color.Red
        Me.lblStep1Status.Location = New System.Drawing.Point(79, 19)
        Me.lblStep1Status.Name = "lblStep1Status"
        Me.lblStep1Status.Size = New System.Drawing.Size(86, 90)
        Me.lblStep1Status.TabIndex = 2
        Me.lblStep1Status.Text = "⇒"
        '
        'fraStep3
        '
        Me.fraStep3.AutoSize = True
        Me.fraStep3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fraStep3.Controls.Add(Me.tlpStep3)
        Me.fraStep3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraStep3.Enabled = False
        Me.fraStep3.Location = New System.Drawing.Point(171, 342)
        Me.fraStep3.Name = "fraStep3"
        Me.fraStep3.Size = New System.Drawing.Size(419, 96)
        Me.fraStep3.TabIndex = 8
        Me.fraStep3.TabStop = False
        Me.fraStep3.Text = "Import dictionary to database"
        '
        'tlpStep3
        '
        Me.tlpStep3.AutoSize = True
        Me.tlpStep3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpStep3.ColumnCount = 1
        Me.tlpStep3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpStep3.Controls.Add(Me.pgbStep3, 0, 1)
        Me.tlpStep3.Controls.Add(Me.lblStep3Progress, 0, 0)
        Me.tlpStep3.Controls.Add(Me.cmdStep3Cancel, 0, 2)
        Me.tlpStep3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpStep3.Location = New System.Drawing.Point(3, 16)
        Me.tlpStep3.Name = "tlpStep3"
        Me.tlpStep3.RowCount = 3
        Me.tlpStep3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep3.Size = New System.Drawing.Size(413, 77)
        Me.tlpStep3.TabIndex = 3
        '
        'pgbStep3
        '
        Me.pgbStep3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pgbStep3.Location = New System.Drawing.Point(3, 22)
        Me.pgbStep3.Name = "pgbStep3"
        Me.pgbStep3.Size = New System.Drawing.Size(407, 23)
        Me.pgbStep3.TabIndex = 1
        '
        'lblStep3Progress
        '
        Me.lblStep3Progress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStep3Progress.Location = New System.Drawing.Point(3, 0)
        Me.lblStep3Progress.Name = "lblStep3Progress"
        Me.lblStep3Progress.Size = New System.Drawing.Size(407, 19)
        Me.lblStep3Progress.TabIndex = 0
        '
        'cmdStep3Cancel
        '
        Me.cmdStep3Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdStep3Cancel.AutoSize = True
        Me.cmdStep3Cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdStep3Cancel.Location = New System.Drawing.Point(181, 51)
        Me.cmdStep3Cancel.Name = "cmdStep3Cancel"
        Me.cmdStep3Cancel.Size = New System.Drawing.Size(50, 23)
        Me.cmdStep3Cancel.TabIndex = 2
        Me.cmdStep3Cancel.Text = "&Cancel"
        Me.cmdStep3Cancel.UseVisualStyleBackColor = True
        '
        'fraStep4
        '
        Me.fraStep4.AutoSize = True
        Me.fraStep4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fraStep4.Controls.Add(Me.tlpStep4)
        Me.fraStep4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraStep4.Enabled = False
        Me.fraStep4.Location = New System.Drawing.Point(171, 444)
        Me.fraStep4.Name = "fraStep4"
        Me.fraStep4.Size = New System.Drawing.Size(419, 63)
        Me.fraStep4.TabIndex = 11
        Me.fraStep4.TabStop = False
        Me.fraStep4.Text = "Done"
        '
        'tlpStep4
        '
        Me.tlpStep4.AutoSize = True
        Me.tlpStep4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpStep4.ColumnCount = 1
        Me.tlpStep4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpStep4.Controls.Add(Me.cmdClose, 0, 0)
        Me.tlpStep4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpStep4.Location = New System.Drawing.Point(3, 16)
        Me.tlpStep4.Name = "tlpStep4"
        Me.tlpStep4.RowCount = 1
        Me.tlpStep4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpStep4.Size = New System.Drawing.Size(413, 44)
        Me.tlpStep4.TabIndex = 1
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdClose.AutoSize = True
        Me.cmdClose.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdClose.Location = New System.Drawing.Point(185, 10)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(43, 23)
        Me.cmdClose.TabIndex = 0
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'bgwImport
        '
        Me.bgwImport.WorkerReportsProgress = True
        Me.bgwImport.WorkerSupportsCancellation = True
        '
        'frmSimple
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 510)
        Me.Controls.Add(Me.tlpMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(350, 537)
        Me.Name = "frmSimple"
        Me.ShowInTaskbar = False
        Me.Text = "Simple import"
        Me.tlpMain.ResumeLayout(False)
        Me.tlpMain.PerformLayout()
        Me.fraStep2.ResumeLayout(False)
        Me.fraStep2.PerformLayout()
        Me.tlpStep2.ResumeLayout(False)
        Me.tlpStep2.PerformLayout()
        Me.flpStep2.ResumeLayout(False)
        Me.flpStep2.PerformLayout()
        Me.fraStep1.ResumeLayout(False)
        Me.fraStep1.PerformLayout()
        Me.tlpStep1.ResumeLayout(False)
        Me.tlpStep1.PerformLayout()
        Me.fraStep3.ResumeLayout(False)
        Me.fraStep3.PerformLayout()
        Me.tlpStep3.ResumeLayout(False)
        Me.tlpStep3.PerformLayout()
        Me.fraStep4.ResumeLayout(False)
        Me.fraStep4.PerformLayout()
        Me.tlpStep4.ResumeLayout(False)
        Me.tlpStep4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ofdSimple As System.Windows.Forms.OpenFileDialog
    Friend WithEvents bgwLoad As System.ComponentModel.BackgroundWorker
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents fraStep1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblStep1 As System.Windows.Forms.Label
    Friend WithEvents cmdStep1Cancel As System.Windows.Forms.Button
    Friend WithEvents pgbStep1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblStep1FileName As System.Windows.Forms.Label
    Friend WithEvents lblStep1Status As System.Windows.Forms.Label
    Friend WithEvents lblStep1Info As System.Windows.Forms.Label
    Friend WithEvents fraStep2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblStep2 As System.Windows.Forms.Label
    Friend WithEvents lblStep2Status As System.Windows.Forms.Label
    Friend WithEvents tlpStep2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblDictionaryNameI As System.Windows.Forms.Label
    Friend WithEvents lblDictionaryName1 As System.Windows.Forms.Label
    Friend WithEvents lblDictionaryName2 As System.Windows.Forms.Label
    Friend WithEvents lblDictionaryNameE As System.Windows.Forms.Label
    Friend WithEvents lblLangauge1I As System.Windows.Forms.Label
    Friend WithEvents lblLangauge1_1 As System.Windows.Forms.Label
    Friend WithEvents lblLangauge1_2 As System.Windows.Forms.Label
    Friend WithEvents lblLangauge2I As System.Windows.Forms.Label
    Friend WithEvents lblLanguage2_1 As System.Windows.Forms.Label
    Friend WithEvents lblLangauge2_2 As System.Windows.Forms.Label
    Friend WithEvents lblAuthorI As System.Windows.Forms.Label
    Friend WithEvents lblAuthor As System.Windows.Forms.Label
    Friend WithEvents lblOriginalAuthorI As System.Windows.Forms.Label
    Friend WithEvents lblOriginalAuthor As System.Windows.Forms.Label
    Friend WithEvents lblTrnsPairsI As System.Windows.Forms.Label
    Friend WithEvents lblTrnsPairs As System.Windows.Forms.Label
    Friend WithEvents flpStep2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cmdStep2Cancel As System.Windows.Forms.Button
    Friend WithEvents cmdStep2Continue As System.Windows.Forms.Button
    Friend WithEvents lblPrimaryI As System.Windows.Forms.Label
    Friend WithEvents chkPrimary As System.Windows.Forms.CheckBox
    Friend WithEvents lblStep3Status As System.Windows.Forms.Label
    Friend WithEvents lblStep3 As System.Windows.Forms.Label
    Friend WithEvents fraStep3 As System.Windows.Forms.GroupBox
    Friend WithEvents bgwImport As System.ComponentModel.BackgroundWorker
    Friend WithEvents cmdStep3Cancel As System.Windows.Forms.Button
    Friend WithEvents pgbStep3 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblStep3Progress As System.Windows.Forms.Label
    Friend WithEvents lblStep4Status As System.Windows.Forms.Label
    Friend WithEvents lblStep4 As System.Windows.Forms.Label
    Friend WithEvents fraStep4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents tlpStep3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpStep4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpStep1 As System.Windows.Forms.TableLayoutPanel
End Class
End Namespace
