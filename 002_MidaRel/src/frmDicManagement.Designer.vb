<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDicManagement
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDicManagement))
        Me.imlIconsSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.fraDetails = New System.Windows.Forms.GroupBox
        Me.panDetails = New System.Windows.Forms.Panel
        Me.tlpDetails = New System.Windows.Forms.TableLayoutPanel
        Me.fraOriginalAuthor = New System.Windows.Forms.GroupBox
        Me.tlpOriginalAuthor = New System.Windows.Forms.TableLayoutPanel
        Me.lblOrigNick = New System.Windows.Forms.Label
        Me.txtOrigNick = New System.Windows.Forms.TextBox
        Me.lblOrigFirstN = New System.Windows.Forms.Label
        Me.txtOrigFirstN = New System.Windows.Forms.TextBox
        Me.lblOrigLastN = New System.Windows.Forms.Label
        Me.txtOrigNote = New System.Windows.Forms.TextBox
        Me.lblOrigWWW = New System.Windows.Forms.Label
        Me.txtOrigWWW = New System.Windows.Forms.TextBox
        Me.lblOrigEMail = New System.Windows.Forms.Label
        Me.txtOrigEMail = New System.Windows.Forms.TextBox
        Me.lblOrigNote = New System.Windows.Forms.Label
        Me.txtOrigLastN = New System.Windows.Forms.TextBox
        Me.fraAuthor = New System.Windows.Forms.GroupBox
        Me.tlpAuthor = New System.Windows.Forms.TableLayoutPanel
        Me.lblAuthNick = New System.Windows.Forms.Label
        Me.txtAuthNick = New System.Windows.Forms.TextBox
        Me.lblAuthFirstN = New System.Windows.Forms.Label
        Me.txtAuthFirstN = New System.Windows.Forms.TextBox
        Me.lblAuthLastN = New System.Windows.Forms.Label
        Me.txtAuthNote = New System.Windows.Forms.TextBox
        Me.lblAuthWWW = New System.Windows.Forms.Label
        Me.txtAuthWWW = New System.Windows.Forms.TextBox
        Me.lblAuthEMail = New System.Windows.Forms.Label
        Me.txtAuthEMail = New System.Windows.Forms.TextBox
        Me.lblAuthNote = New System.Windows.Forms.Label
        Me.txtAuthLastN = New System.Windows.Forms.TextBox
        Me.flpIcons = New System.Windows.Forms.FlowLayoutPanel
        Me.picDicIco = New System.Windows.Forms.PictureBox
        Me.picIco1 = New System.Windows.Forms.PictureBox
        Me.picIco2 = New System.Windows.Forms.PictureBox
        Me.tlpICO = New System.Windows.Forms.TableLayoutPanel
        Me.lblICO = New System.Windows.Forms.Label
        Me.txtICO = New System.Windows.Forms.TextBox
        Me.fraBasic = New System.Windows.Forms.GroupBox
        Me.tlpBasicInfo = New System.Windows.Forms.TableLayoutPanel
        Me.lblIn1 = New System.Windows.Forms.Label
        Me.lblInE = New System.Windows.Forms.Label
        Me.lblIn2 = New System.Windows.Forms.Label
        Me.lblDicName = New System.Windows.Forms.Label
        Me.lblLng1 = New System.Windows.Forms.Label
        Me.lblLng2 = New System.Windows.Forms.Label
        Me.txtNameE = New System.Windows.Forms.TextBox
        Me.txtName1 = New System.Windows.Forms.TextBox
        Me.txtName2 = New System.Windows.Forms.TextBox
        Me.txtEnglish1 = New System.Windows.Forms.TextBox
        Me.txtNative1 = New System.Windows.Forms.TextBox
        Me.txtOther1 = New System.Windows.Forms.TextBox
        Me.txtEnglish2 = New System.Windows.Forms.TextBox
        Me.txtOther2 = New System.Windows.Forms.TextBox
        Me.txtNative2 = New System.Windows.Forms.TextBox
        Me.lblCode = New System.Windows.Forms.Label
        Me.txtLang1Code = New System.Windows.Forms.TextBox
        Me.txtLang2Code = New System.Windows.Forms.TextBox
        Me.panVersion = New System.Windows.Forms.Panel
        Me.txtVersion = New System.Windows.Forms.TextBox
        Me.lblVersion = New System.Windows.Forms.Label
        Me.panPrimary = New System.Windows.Forms.Panel
        Me.fraPrimary = New System.Windows.Forms.GroupBox
        Me.tlpPriICO2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblPriICO2 = New System.Windows.Forms.Label
        Me.txtPriICO2 = New System.Windows.Forms.TextBox
        Me.tlpPriICO1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblPriICO1 = New System.Windows.Forms.Label
        Me.txtPriICO1 = New System.Windows.Forms.TextBox
        Me.chkPrimary = New System.Windows.Forms.CheckBox
        Me.tlpDicStat = New System.Windows.Forms.TableLayoutPanel
        Me.lblIn1CntI = New System.Windows.Forms.Label
        Me.lblIn1Cnt = New System.Windows.Forms.Label
        Me.lblIn2CntI = New System.Windows.Forms.Label
        Me.lblIn2Cnt = New System.Windows.Forms.Label
        Me.flpButtons = New System.Windows.Forms.FlowLayoutPanel
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.lvwDics = New System.Windows.Forms.ListView
        Me.cohNameE = New System.Windows.Forms.ColumnHeader
        Me.cohName1 = New System.Windows.Forms.ColumnHeader
        Me.cohName2 = New System.Windows.Forms.ColumnHeader
        Me.cohEnglish1 = New System.Windows.Forms.ColumnHeader
        Me.cohNative1 = New System.Windows.Forms.ColumnHeader
        Me.cohOther1 = New System.Windows.Forms.ColumnHeader
        Me.cohLang1Code = New System.Windows.Forms.ColumnHeader
        Me.cohEnglish2 = New System.Windows.Forms.ColumnHeader
        Me.cohOther2 = New System.Windows.Forms.ColumnHeader
        Me.cohNative2 = New System.Windows.Forms.ColumnHeader
        Me.cohLang2Code = New System.Windows.Forms.ColumnHeader
        Me.cohVersion = New System.Windows.Forms.ColumnHeader
        Me.imlIconsLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.fraDetails.SuspendLayout()
        Me.panDetails.SuspendLayout()
        Me.tlpDetails.SuspendLayout()
        Me.fraOriginalAuthor.SuspendLayout()
        Me.tlpOriginalAuthor.SuspendLayout()
        Me.fraAuthor.SuspendLayout()
        Me.tlpAuthor.SuspendLayout()
        Me.flpIcons.SuspendLayout()
        CType(Me.picDicIco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIco1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIco2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpICO.SuspendLayout()
        Me.fraBasic.SuspendLayout()
        Me.tlpBasicInfo.SuspendLayout()
        Me.panVersion.SuspendLayout()
        Me.panPrimary.SuspendLayout()
        Me.fraPrimary.SuspendLayout()
        Me.tlpPriICO2.SuspendLayout()
        Me.tlpPriICO1.SuspendLayout()
        Me.tlpDicStat.SuspendLayout()
        Me.flpButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'imlIconsSmall
        '
        Me.imlIconsSmall.ImageStream = CType(resources.GetObject("imlIconsSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlIconsSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.imlIconsSmall.Images.SetKeyName(0, DefaultImage)
        '
        'fraDetails
        '
        Me.fraDetails.AutoSize = True
        Me.fraDetails.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fraDetails.Controls.Add(Me.panDetails)
        Me.fraDetails.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraDetails.Location = New System.Drawing.Point(0, 327)
        Me.fraDetails.Name = "fraDetails"
        Me.fraDetails.Size = New System.Drawing.Size(1028, 241)
        Me.fraDetails.TabIndex = 1
        Me.fraDetails.TabStop = False
        Me.fraDetails.Text = "Details"
        '
        'panDetails
        '
        Me.panDetails.AutoScroll = True
        Me.panDetails.AutoSize = True
        Me.panDetails.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.panDetails.Controls.Add(Me.tlpDetails)
        Me.panDetails.Controls.Add(Me.flpButtons)
        Me.panDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panDetails.Location = New System.Drawing.Point(3, 16)
        Me.panDetails.Margin = New System.Windows.Forms.Padding(0)
        Me.panDetails.Name = "panDetails"
        Me.panDetails.Size = New System.Drawing.Size(1022, 222)
        Me.panDetails.TabIndex = 5
        '
        'tlpDetails
        '
        Me.tlpDetails.AutoSize = True
        Me.tlpDetails.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpDetails.ColumnCount = 4
        Me.tlpDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpDetails.Controls.Add(Me.fraOriginalAuthor, 3, 0)
        Me.tlpDetails.Controls.Add(Me.fraAuthor, 2, 0)
        Me.tlpDetails.Controls.Add(Me.flpIcons, 0, 2)
        Me.tlpDetails.Controls.Add(Me.tlpICO, 0, 1)
        Me.tlpDetails.Controls.Add(Me.fraBasic, 0, 0)
        Me.tlpDetails.Controls.Add(Me.panPrimary, 1, 1)
        Me.tlpDetails.Controls.Add(Me.tlpDicStat, 2, 2)
        Me.tlpDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDetails.Location = New System.Drawing.Point(0, 0)
        Me.tlpDetails.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpDetails.Name = "tlpDetails"
        Me.tlpDetails.RowCount = 3
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpDetails.Size = New System.Drawing.Size(1022, 196)
        Me.tlpDetails.TabIndex = 6
        '
        'fraOriginalAuthor
        '
        Me.fraOriginalAuthor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraOriginalAuthor.Controls.Add(Me.tlpOriginalAuthor)
        Me.fraOriginalAuthor.Location = New System.Drawing.Point(755, 3)
        Me.fraOriginalAuthor.Name = "fraOriginalAuthor"
        Me.tlpDetails.SetRowSpan(Me.fraOriginalAuthor, 2)
        Me.fraOriginalAuthor.Size = New System.Drawing.Size(264, 139)
        Me.fraOriginalAuthor.TabIndex = 2
        Me.fraOriginalAuthor.TabStop = False
        Me.fraOriginalAuthor.Text = "Original author"
        '
        'tlpOriginalAuthor
        '
        Me.tlpOriginalAuthor.ColumnCount = 2
        Me.tlpOriginalAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpOriginalAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOriginalAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOriginalAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOriginalAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOriginalAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOriginalAuthor.Controls.Add(Me.lblOrigNick, 0, 0)
        Me.tlpOriginalAuthor.Controls.Add(Me.txtOrigNick, 1, 0)
        Me.tlpOriginalAuthor.Controls.Add(Me.lblOrigFirstN, 0, 1)
        Me.tlpOriginalAuthor.Controls.Add(Me.txtOrigFirstN, 1, 1)
        Me.tlpOriginalAuthor.Controls.Add(Me.lblOrigLastN, 0, 2)
        Me.tlpOriginalAuthor.Controls.Add(Me.txtOrigNote, 1, 5)
        Me.tlpOriginalAuthor.Controls.Add(Me.lblOrigWWW, 0, 4)
        Me.tlpOriginalAuthor.Controls.Add(Me.txtOrigWWW, 1, 4)
        Me.tlpOriginalAuthor.Controls.Add(Me.lblOrigEMail, 0, 3)
        Me.tlpOriginalAuthor.Controls.Add(Me.txtOrigEMail, 1, 3)
        Me.tlpOriginalAuthor.Controls.Add(Me.lblOrigNote, 0, 5)
        Me.tlpOriginalAuthor.Controls.Add(Me.txtOrigLastN, 1, 2)
        Me.tlpOriginalAuthor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpOriginalAuthor.Location = New System.Drawing.Point(3, 16)
        Me.tlpOriginalAuthor.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpOriginalAuthor.Name = "tlpOriginalAuthor"
        Me.tlpOriginalAuthor.RowCount = 6
        Me.tlpOriginalAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOriginalAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOriginalAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOriginalAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOriginalAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOriginalAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOriginalAuthor.Size = New System.Drawing.Size(258, 120)
        Me.tlpOriginalAuthor.TabIndex = 0
        '
        'lblOrigNick
        '
        Me.lblOrigNick.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblOrigNick.AutoSize = True
        Me.lblOrigNick.Location = New System.Drawing.Point(3, 3)
        Me.lblOrigNick.Name = "lblOrigNick"
        Me.lblOrigNick.Size = New System.Drawing.Size(29, 13)
        Me.lblOrigNick.TabIndex = 0
        Me.lblOrigNick.Text = "Nick"
        '
        'txtOrigNick
        '
        Me.txtOrigNick.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOrigNick.Location = New System.Drawing.Point(62, 0)
        Me.txtOrigNick.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOrigNick.Name = "txtOrigNick"
        Me.txtOrigNick.ReadOnly = True
        Me.txtOrigNick.Size = New System.Drawing.Size(196, 20)
        Me.txtOrigNick.TabIndex = 1
        '
        'lblOrigFirstN
        '
        Me.lblOrigFirstN.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblOrigFirstN.AutoSize = True
        Me.lblOrigFirstN.Location = New System.Drawing.Point(3, 23)
        Me.lblOrigFirstN.Name = "lblOrigFirstN"
        Me.lblOrigFirstN.Size = New System.Drawing.Size(55, 13)
        Me.lblOrigFirstN.TabIndex = 2
        Me.lblOrigFirstN.Text = "First name"
        '
        'txtOrigFirstN
        '
        Me.txtOrigFirstN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOrigFirstN.Location = New System.Drawing.Point(62, 20)
        Me.txtOrigFirstN.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOrigFirstN.Name = "txtOrigFirstN"
        Me.txtOrigFirstN.ReadOnly = True
        Me.txtOrigFirstN.Size = New System.Drawing.Size(196, 20)
        Me.txtOrigFirstN.TabIndex = 3
        '
        'lblOrigLastN
        '
        Me.lblOrigLastN.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblOrigLastN.AutoSize = True
        Me.lblOrigLastN.Location = New System.Drawing.Point(3, 43)
        Me.lblOrigLastN.Name = "lblOrigLastN"
        Me.lblOrigLastN.Size = New System.Drawing.Size(56, 13)
        Me.lblOrigLastN.TabIndex = 4
        Me.lblOrigLastN.Text = "Last name"
        '
        'txtOrigNote
        '
        Me.txtOrigNote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOrigNote.Location = New System.Drawing.Point(62, 100)
        Me.txtOrigNote.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOrigNote.Name = "txtOrigNote"
        Me.txtOrigNote.ReadOnly = True
        Me.txtOrigNote.Size = New System.Drawing.Size(196, 20)
        Me.txtOrigNote.TabIndex = 11
        '
        'lblOrigWWW
        '
        Me.lblOrigWWW.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblOrigWWW.AutoSize = True
        Me.lblOrigWWW.Location = New System.Drawing.Point(3, 83)
        Me.lblOrigWWW.Name = "lblOrigWWW"
        Me.lblOrigWWW.Size = New System.Drawing.Size(40, 13)
        Me.lblOrigWWW.TabIndex = 8
        Me.lblOrigWWW.Text = "WWW"
        '
        'txtOrigWWW
        '
        Me.txtOrigWWW.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOrigWWW.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtOrigWWW.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.txtOrigWWW.BackColor = System.Drawing.SystemColors.Control
        Me.txtOrigWWW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtOrigWWW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOrigWWW.ForeColor = System.Drawing.Color.Blue
        Me.txtOrigWWW.Location = New System.Drawing.Point(62, 80)
        Me.txtOrigWWW.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOrigWWW.Name = "txtOrigWWW"
        Me.txtOrigWWW.ReadOnly = True
        Me.txtOrigWWW.Size = New System.Drawing.Size(196, 20)
        Me.txtOrigWWW.TabIndex = 9
        Me.txtOrigWWW.Text = "aaaaaaa"
        '
        'lblOrigEMail
        '
        Me.lblOrigEMail.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblOrigEMail.AutoSize = True
        Me.lblOrigEMail.Location = New System.Drawing.Point(3, 63)
        Me.lblOrigEMail.Name = "lblOrigEMail"
        Me.lblOrigEMail.Size = New System.Drawing.Size(39, 13)
        Me.lblOrigEMail.TabIndex = 6
        Me.lblOrigEMail.Text = "@-mail"
        '
        'txtOrigEMail
        '
        Me.txtOrigEMail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOrigEMail.BackColor = System.Drawing.SystemColors.Control
        Me.txtOrigEMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtOrigEMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOrigEMail.ForeColor = System.Drawing.Color.Blue
        Me.txtOrigEMail.Location = New System.Drawing.Point(62, 60)
        Me.txtOrigEMail.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOrigEMail.Name = "txtOrigEMail"
        Me.txtOrigEMail.ReadOnly = True
        Me.txtOrigEMail.Size = New System.Drawing.Size(196, 20)
        Me.txtOrigEMail.TabIndex = 7
        Me.txtOrigEMail.Text = "aaaaaaa"
        '
        'lblOrigNote
        '
        Me.lblOrigNote.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblOrigNote.AutoSize = True
        Me.lblOrigNote.Location = New System.Drawing.Point(3, 103)
        Me.lblOrigNote.Name = "lblOrigNote"
        Me.lblOrigNote.Size = New System.Drawing.Size(30, 13)
        Me.lblOrigNote.TabIndex = 10
        Me.lblOrigNote.Text = "Note"
        '
        'txtOrigLastN
        '
        Me.txtOrigLastN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOrigLastN.Location = New System.Drawing.Point(62, 40)
        Me.txtOrigLastN.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOrigLastN.Name = "txtOrigLastN"
        Me.txtOrigLastN.ReadOnly = True
        Me.txtOrigLastN.Size = New System.Drawing.Size(196, 20)
        Me.txtOrigLastN.TabIndex = 5
        '
        'fraAuthor
        '
        Me.fraAuthor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraAuthor.Controls.Add(Me.tlpAuthor)
        Me.fraAuthor.Location = New System.Drawing.Point(485, 3)
        Me.fraAuthor.Name = "fraAuthor"
        Me.tlpDetails.SetRowSpan(Me.fraAuthor, 2)
        Me.fraAuthor.Size = New System.Drawing.Size(264, 139)
        Me.fraAuthor.TabIndex = 1
        Me.fraAuthor.TabStop = False
        Me.fraAuthor.Text = "Author"
        '
        'tlpAuthor
        '
        Me.tlpAuthor.ColumnCount = 2
        Me.tlpAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAuthor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAuthor.Controls.Add(Me.lblAuthNick, 0, 0)
        Me.tlpAuthor.Controls.Add(Me.txtAuthNick, 1, 0)
        Me.tlpAuthor.Controls.Add(Me.lblAuthFirstN, 0, 1)
        Me.tlpAuthor.Controls.Add(Me.txtAuthFirstN, 1, 1)
        Me.tlpAuthor.Controls.Add(Me.lblAuthLastN, 0, 2)
        Me.tlpAuthor.Controls.Add(Me.txtAuthNote, 1, 5)
        Me.tlpAuthor.Controls.Add(Me.lblAuthWWW, 0, 4)
        Me.tlpAuthor.Controls.Add(Me.txtAuthWWW, 1, 4)
        Me.tlpAuthor.Controls.Add(Me.lblAuthEMail, 0, 3)
        Me.tlpAuthor.Controls.Add(Me.txtAuthEMail, 1, 3)
        Me.tlpAuthor.Controls.Add(Me.lblAuthNote, 0, 5)
        Me.tlpAuthor.Controls.Add(Me.txtAuthLastN, 1, 2)
        Me.tlpAuthor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpAuthor.Location = New System.Drawing.Point(3, 16)
        Me.tlpAuthor.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpAuthor.Name = "tlpAuthor"
        Me.tlpAuthor.RowCount = 6
        Me.tlpAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpAuthor.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpAuthor.Size = New System.Drawing.Size(258, 120)
        Me.tlpAuthor.TabIndex = 0
        '
        'lblAuthNick
        '
        Me.lblAuthNick.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAuthNick.AutoSize = True
        Me.lblAuthNick.Location = New System.Drawing.Point(3, 3)
        Me.lblAuthNick.Name = "lblAuthNick"
        Me.lblAuthNick.Size = New System.Drawing.Size(29, 13)
        Me.lblAuthNick.TabIndex = 0
        Me.lblAuthNick.Text = "Nick"
        '
        'txtAuthNick
        '
        Me.txtAuthNick.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAuthNick.Location = New System.Drawing.Point(62, 0)
        Me.txtAuthNick.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAuthNick.Name = "txtAuthNick"
        Me.txtAuthNick.ReadOnly = True
        Me.txtAuthNick.Size = New System.Drawing.Size(196, 20)
        Me.txtAuthNick.TabIndex = 1
        '
        'lblAuthFirstN
        '
        Me.lblAuthFirstN.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAuthFirstN.AutoSize = True
        Me.lblAuthFirstN.Location = New System.Drawing.Point(3, 23)
        Me.lblAuthFirstN.Name = "lblAuthFirstN"
        Me.lblAuthFirstN.Size = New System.Drawing.Size(55, 13)
        Me.lblAuthFirstN.TabIndex = 2
        Me.lblAuthFirstN.Text = "First name"
        '
        'txtAuthFirstN
        '
        Me.txtAuthFirstN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAuthFirstN.Location = New System.Drawing.Point(62, 20)
        Me.txtAuthFirstN.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAuthFirstN.Name = "txtAuthFirstN"
        Me.txtAuthFirstN.ReadOnly = True
        Me.txtAuthFirstN.Size = New System.Drawing.Size(196, 20)
        Me.txtAuthFirstN.TabIndex = 3
        '
        'lblAuthLastN
        '
        Me.lblAuthLastN.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAuthLastN.AutoSize = True
        Me.lblAuthLastN.Location = New System.Drawing.Point(3, 43)
        Me.lblAuthLastN.Name = "lblAuthLastN"
        Me.lblAuthLastN.Size = New System.Drawing.Size(56, 13)
        Me.lblAuthLastN.TabIndex = 4
        Me.lblAuthLastN.Text = "Last name"
        '
        'txtAuthNote
        '
        Me.txtAuthNote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAuthNote.Location = New System.Drawing.Point(62, 100)
        Me.txtAuthNote.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAuthNote.Name = "txtAuthNote"
        Me.txtAuthNote.ReadOnly = True
        Me.txtAuthNote.Size = New System.Drawing.Size(196, 20)
        Me.txtAuthNote.TabIndex = 11
        '
        'lblAuthWWW
        '
        Me.lblAuthWWW.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAuthWWW.AutoSize = True
        Me.lblAuthWWW.Location = New System.Drawing.Point(3, 83)
        Me.lblAuthWWW.Name = "lblAuthWWW"
        Me.lblAuthWWW.Size = New System.Drawing.Size(40, 13)
        Me.lblAuthWWW.TabIndex = 8
        Me.lblAuthWWW.Text = "WWW"
        '
        'txtAuthWWW
        '
        Me.txtAuthWWW.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAuthWWW.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtAuthWWW.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.txtAuthWWW.BackColor = System.Drawing.SystemColors.Control
        Me.txtAuthWWW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtAuthWWW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtAuthWWW.ForeColor = System.Drawing.Color.Blue
        Me.txtAuthWWW.Location = New System.Drawing.Point(62, 80)
        Me.txtAuthWWW.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAuthWWW.Name = "txtAuthWWW"
        Me.txtAuthWWW.ReadOnly = True
        Me.txtAuthWWW.Size = New System.Drawing.Size(196, 20)
        Me.txtAuthWWW.TabIndex = 9
        Me.txtAuthWWW.Text = "aaaaaaa"
        '
        'lblAuthEMail
        '
        Me.lblAuthEMail.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAuthEMail.AutoSize = True
        Me.lblAuthEMail.Location = New System.Drawing.Point(3, 63)
        Me.lblAuthEMail.Name = "lblAuthEMail"
        Me.lblAuthEMail.Size = New System.Drawing.Size(39, 13)
        Me.lblAuthEMail.TabIndex = 6
        Me.lblAuthEMail.Text = "@-mail"
        '
        'txtAuthEMail
        '
        Me.txtAuthEMail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAuthEMail.BackColor = System.Drawing.SystemColors.Control
        Me.txtAuthEMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtAuthEMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtAuthEMail.ForeColor = System.Drawing.Color.Blue
        Me.txtAuthEMail.Location = New System.Drawing.Point(62, 60)
        Me.txtAuthEMail.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAuthEMail.Name = "txtAuthEMail"
        Me.txtAuthEMail.ReadOnly = True
        Me.txtAuthEMail.Size = New System.Drawing.Size(196, 20)
        Me.txtAuthEMail.TabIndex = 7
        Me.txtAuthEMail.Text = "aaaaaaa"
        '
        'lblAuthNote
        '
        Me.lblAuthNote.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblAuthNote.AutoSize = True
        Me.lblAuthNote.Location = New System.Drawing.Point(3, 103)
        Me.lblAuthNote.Name = "lblAuthNote"
        Me.lblAuthNote.Size = New System.Drawing.Size(30, 13)
        Me.lblAuthNote.TabIndex = 10
        Me.lblAuthNote.Text = "Note"
        '
        'txtAuthLastN
        '
        Me.txtAuthLastN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAuthLastN.Location = New System.Drawing.Point(62, 40)
        Me.txtAuthLastN.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAuthLastN.Name = "txtAuthLastN"
        Me.txtAuthLastN.ReadOnly = True
        Me.txtAuthLastN.Size = New System.Drawing.Size(196, 20)
        Me.txtAuthLastN.TabIndex = 5
        '
        'flpIcons
        '
        Me.flpIcons.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.flpIcons.AutoSize = True
        Me.flpIcons.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpIcons.Controls.Add(Me.picDicIco)
        Me.flpIcons.Controls.Add(Me.picIco1)
        Me.flpIcons.Controls.Add(Me.picIco2)
        Me.flpIcons.Location = New System.Drawing.Point(69, 156)
        Me.flpIcons.Margin = New System.Windows.Forms.Padding(0)
        Me.flpIcons.Name = "flpIcons"
        Me.flpIcons.Size = New System.Drawing.Size(102, 32)
        Me.flpIcons.TabIndex = 5
        '
        'picDicIco
        '
        Me.picDicIco.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.picDicIco.Location = New System.Drawing.Point(0, 0)
        Me.picDicIco.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.picDicIco.Name = "picDicIco"
        Me.picDicIco.Size = New System.Drawing.Size(32, 32)
        Me.picDicIco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDicIco.TabIndex = 0
        Me.picDicIco.TabStop = False
        '
        'picIco1
        '
        Me.picIco1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.picIco1.Location = New System.Drawing.Point(35, 0)
        Me.picIco1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.picIco1.Name = "picIco1"
        Me.picIco1.Size = New System.Drawing.Size(32, 32)
        Me.picIco1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picIco1.TabIndex = 1
        Me.picIco1.TabStop = False
        '
        'picIco2
        '
        Me.picIco2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.picIco2.Location = New System.Drawing.Point(70, 0)
        Me.picIco2.Margin = New System.Windows.Forms.Padding(0)
        Me.picIco2.Name = "picIco2"
        Me.picIco2.Size = New System.Drawing.Size(32, 32)
        Me.picIco2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picIco2.TabIndex = 2
        Me.picIco2.TabStop = False
        '
        'tlpICO
        '
        Me.tlpICO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpICO.ColumnCount = 2
        Me.tlpICO.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpICO.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpICO.Controls.Add(Me.lblICO, 0, 0)
        Me.tlpICO.Controls.Add(Me.txtICO, 1, 0)
        Me.tlpICO.Location = New System.Drawing.Point(3, 121)
        Me.tlpICO.Name = "tlpICO"
        Me.tlpICO.RowCount = 1
        Me.tlpICO.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpICO.Size = New System.Drawing.Size(235, 25)
        Me.tlpICO.TabIndex = 3
        '
        'lblICO
        '
        Me.lblICO.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblICO.AutoSize = True
        Me.lblICO.Location = New System.Drawing.Point(3, 6)
        Me.lblICO.Name = "lblICO"
        Me.lblICO.Size = New System.Drawing.Size(73, 13)
        Me.lblICO.TabIndex = 0
        Me.lblICO.Text = "Icon file name"
        '
        'txtICO
        '
        Me.txtICO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtICO.Location = New System.Drawing.Point(82, 3)
        Me.txtICO.Name = "txtICO"
        Me.txtICO.ReadOnly = True
        Me.txtICO.Size = New System.Drawing.Size(150, 20)
        Me.txtICO.TabIndex = 1
        '
        'fraBasic
        '
        Me.fraBasic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraBasic.AutoSize = True
        Me.fraBasic.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpDetails.SetColumnSpan(Me.fraBasic, 2)
        Me.fraBasic.Controls.Add(Me.tlpBasicInfo)
        Me.fraBasic.Location = New System.Drawing.Point(3, 3)
        Me.fraBasic.Name = "fraBasic"
        Me.fraBasic.Size = New System.Drawing.Size(476, 112)
        Me.fraBasic.TabIndex = 0
        Me.fraBasic.TabStop = False
        Me.fraBasic.Text = "Basic info"
        '
        'tlpBasicInfo
        '
        Me.tlpBasicInfo.AutoSize = True
        Me.tlpBasicInfo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpBasicInfo.ColumnCount = 5
        Me.tlpBasicInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpBasicInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpBasicInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpBasicInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpBasicInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpBasicInfo.Controls.Add(Me.lblIn1, 2, 0)
        Me.tlpBasicInfo.Controls.Add(Me.lblInE, 1, 0)
        Me.tlpBasicInfo.Controls.Add(Me.lblIn2, 3, 0)
        Me.tlpBasicInfo.Controls.Add(Me.lblDicName, 0, 1)
        Me.tlpBasicInfo.Controls.Add(Me.lblLng1, 0, 2)
        Me.tlpBasicInfo.Controls.Add(Me.lblLng2, 0, 3)
        Me.tlpBasicInfo.Controls.Add(Me.txtNameE, 1, 1)
        Me.tlpBasicInfo.Controls.Add(Me.txtName1, 2, 1)
        Me.tlpBasicInfo.Controls.Add(Me.txtName2, 3, 1)
        Me.tlpBasicInfo.Controls.Add(Me.txtEnglish1, 1, 2)
        Me.tlpBasicInfo.Controls.Add(Me.txtNative1, 2, 2)
        Me.tlpBasicInfo.Controls.Add(Me.txtOther1, 3, 2)
        Me.tlpBasicInfo.Controls.Add(Me.txtEnglish2, 1, 3)
        Me.tlpBasicInfo.Controls.Add(Me.txtOther2, 2, 3)
        Me.tlpBasicInfo.Controls.Add(Me.txtNative2, 3, 3)
        Me.tlpBasicInfo.Controls.Add(Me.lblCode, 4, 0)
        Me.tlpBasicInfo.Controls.Add(Me.txtLang1Code, 4, 2)
        Me.tlpBasicInfo.Controls.Add(Me.txtLang2Code, 4, 3)
        Me.tlpBasicInfo.Controls.Add(Me.panVersion, 0, 0)
        Me.tlpBasicInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpBasicInfo.Location = New System.Drawing.Point(3, 16)
        Me.tlpBasicInfo.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpBasicInfo.Name = "tlpBasicInfo"
        Me.tlpBasicInfo.RowCount = 4
        Me.tlpBasicInfo.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpBasicInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpBasicInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpBasicInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpBasicInfo.Size = New System.Drawing.Size(470, 93)
        Me.tlpBasicInfo.TabIndex = 0
        '
        'lblIn1
        '
        Me.lblIn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblIn1.AutoSize = True
        Me.lblIn1.Location = New System.Drawing.Point(216, 10)
        Me.lblIn1.Name = "lblIn1"
        Me.lblIn1.Size = New System.Drawing.Size(72, 13)
        Me.lblIn1.TabIndex = 2
        Me.lblIn1.Text = "In language 1"
        '
        'lblInE
        '
        Me.lblInE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblInE.AutoSize = True
        Me.lblInE.Location = New System.Drawing.Point(123, 10)
        Me.lblInE.Name = "lblInE"
        Me.lblInE.Size = New System.Drawing.Size(41, 13)
        Me.lblInE.TabIndex = 1
        Me.lblInE.Text = "English"
        '
        'lblIn2
        '
        Me.lblIn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblIn2.AutoSize = True
        Me.lblIn2.Location = New System.Drawing.Point(325, 10)
        Me.lblIn2.Name = "lblIn2"
        Me.lblIn2.Size = New System.Drawing.Size(72, 13)
        Me.lblIn2.TabIndex = 3
        Me.lblIn2.Text = "In language 2"
        '
        'lblDicName
        '
        Me.lblDicName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblDicName.AutoSize = True
        Me.lblDicName.Location = New System.Drawing.Point(3, 36)
        Me.lblDicName.Name = "lblDicName"
        Me.lblDicName.Size = New System.Drawing.Size(83, 13)
        Me.lblDicName.TabIndex = 5
        Me.lblDicName.Text = "Dictionary name"
        '
        'lblLng1
        '
        Me.lblLng1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblLng1.AutoSize = True
        Me.lblLng1.Location = New System.Drawing.Point(12, 56)
        Me.lblLng1.Name = "lblLng1"
        Me.lblLng1.Size = New System.Drawing.Size(64, 13)
        Me.lblLng1.TabIndex = 9
        Me.lblLng1.Text = "Language 1"
        '
        'lblLng2
        '
        Me.lblLng2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblLng2.AutoSize = True
        Me.lblLng2.Location = New System.Drawing.Point(12, 76)
        Me.lblLng2.Name = "lblLng2"
        Me.lblLng2.Size = New System.Drawing.Size(64, 13)
        Me.lblLng2.TabIndex = 14
        Me.lblLng2.Text = "Language 2"
        '
        'txtNameE
        '
        Me.txtNameE.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNameE.Location = New System.Drawing.Point(89, 33)
        Me.txtNameE.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNameE.Name = "txtNameE"
        Me.txtNameE.ReadOnly = True
        Me.txtNameE.Size = New System.Drawing.Size(109, 20)
        Me.txtNameE.TabIndex = 6
        '
        'txtName1
        '
        Me.txtName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName1.Location = New System.Drawing.Point(198, 33)
        Me.txtName1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtName1.Name = "txtName1"
        Me.txtName1.ReadOnly = True
        Me.txtName1.Size = New System.Drawing.Size(109, 20)
        Me.txtName1.TabIndex = 7
        '
        'txtName2
        '
        Me.txtName2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName2.Location = New System.Drawing.Point(307, 33)
        Me.txtName2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtName2.Name = "txtName2"
        Me.txtName2.ReadOnly = True
        Me.txtName2.Size = New System.Drawing.Size(109, 20)
        Me.txtName2.TabIndex = 8
        '
        'txtEnglish1
        '
        Me.txtEnglish1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEnglish1.Location = New System.Drawing.Point(89, 53)
        Me.txtEnglish1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEnglish1.Name = "txtEnglish1"
        Me.txtEnglish1.ReadOnly = True
        Me.txtEnglish1.Size = New System.Drawing.Size(109, 20)
        Me.txtEnglish1.TabIndex = 10
        '
        'txtNative1
        '
        Me.txtNative1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNative1.Location = New System.Drawing.Point(198, 53)
        Me.txtNative1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNative1.Name = "txtNative1"
        Me.txtNative1.ReadOnly = True
        Me.txtNative1.Size = New System.Drawing.Size(109, 20)
        Me.txtNative1.TabIndex = 11
        '
        'txtOther1
        '
        Me.txtOther1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOther1.Location = New System.Drawing.Point(307, 53)
        Me.txtOther1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOther1.Name = "txtOther1"
        Me.txtOther1.ReadOnly = True
        Me.txtOther1.Size = New System.Drawing.Size(109, 20)
        Me.txtOther1.TabIndex = 12
        '
        'txtEnglish2
        '
        Me.txtEnglish2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEnglish2.Location = New System.Drawing.Point(89, 73)
        Me.txtEnglish2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEnglish2.Name = "txtEnglish2"
        Me.txtEnglish2.ReadOnly = True
        Me.txtEnglish2.Size = New System.Drawing.Size(109, 20)
        Me.txtEnglish2.TabIndex = 15
        '
        'txtOther2
        '
        Me.txtOther2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOther2.Location = New System.Drawing.Point(198, 73)
        Me.txtOther2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOther2.Name = "txtOther2"
        Me.txtOther2.ReadOnly = True
        Me.txtOther2.Size = New System.Drawing.Size(109, 20)
        Me.txtOther2.TabIndex = 16
        '
        'txtNative2
        '
        Me.txtNative2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNative2.Location = New System.Drawing.Point(307, 73)
        Me.txtNative2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNative2.Name = "txtNative2"
        Me.txtNative2.ReadOnly = True
        Me.txtNative2.Size = New System.Drawing.Size(109, 20)
        Me.txtNative2.TabIndex = 17
        '
        'lblCode
        '
        Me.lblCode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCode.AutoSize = True
        Me.lblCode.Location = New System.Drawing.Point(427, 10)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(32, 13)
        Me.lblCode.TabIndex = 4
        Me.lblCode.Text = "Code"
        '
        'txtLang1Code
        '
        Me.txtLang1Code.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLang1Code.Location = New System.Drawing.Point(416, 53)
        Me.txtLang1Code.Margin = New System.Windows.Forms.Padding(0)
        Me.txtLang1Code.MaxLength = 3
        Me.txtLang1Code.Name = "txtLang1Code"
        Me.txtLang1Code.ReadOnly = True
        Me.txtLang1Code.Size = New System.Drawing.Size(54, 20)
        Me.txtLang1Code.TabIndex = 13
        '
        'txtLang2Code
        '
        Me.txtLang2Code.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLang2Code.Location = New System.Drawing.Point(416, 73)
        Me.txtLang2Code.Margin = New System.Windows.Forms.Padding(0)
        Me.txtLang2Code.MaxLength = 3
        Me.txtLang2Code.Name = "txtLang2Code"
        Me.txtLang2Code.ReadOnly = True
        Me.txtLang2Code.Size = New System.Drawing.Size(54, 20)
        Me.txtLang2Code.TabIndex = 18
        '
        'panVersion
        '
        Me.panVersion.AutoSize = True
        Me.panVersion.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.panVersion.Controls.Add(Me.txtVersion)
        Me.panVersion.Controls.Add(Me.lblVersion)
        Me.panVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panVersion.Location = New System.Drawing.Point(0, 0)
        Me.panVersion.Margin = New System.Windows.Forms.Padding(0)
        Me.panVersion.Name = "panVersion"
        Me.panVersion.Size = New System.Drawing.Size(89, 33)
        Me.panVersion.TabIndex = 0
        '
        'txtVersion
        '
        Me.txtVersion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtVersion.Location = New System.Drawing.Point(0, 13)
        Me.txtVersion.Name = "txtVersion"
        Me.txtVersion.ReadOnly = True
        Me.txtVersion.Size = New System.Drawing.Size(89, 20)
        Me.txtVersion.TabIndex = 1
        '
        'lblVersion
        '
        Me.lblVersion.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblVersion.Location = New System.Drawing.Point(0, 0)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(89, 13)
        Me.lblVersion.TabIndex = 0
        Me.lblVersion.Text = "Version"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panPrimary
        '
        Me.panPrimary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panPrimary.Controls.Add(Me.fraPrimary)
        Me.panPrimary.Location = New System.Drawing.Point(244, 121)
        Me.panPrimary.Name = "panPrimary"
        Me.tlpDetails.SetRowSpan(Me.panPrimary, 2)
        Me.panPrimary.Size = New System.Drawing.Size(235, 72)
        Me.panPrimary.TabIndex = 4
        '
        'fraPrimary
        '
        Me.fraPrimary.AutoSize = True
        Me.fraPrimary.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fraPrimary.Controls.Add(Me.tlpPriICO2)
        Me.fraPrimary.Controls.Add(Me.tlpPriICO1)
        Me.fraPrimary.Controls.Add(Me.chkPrimary)
        Me.fraPrimary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraPrimary.Location = New System.Drawing.Point(0, 0)
        Me.fraPrimary.Name = "fraPrimary"
        Me.fraPrimary.Size = New System.Drawing.Size(235, 72)
        Me.fraPrimary.TabIndex = 0
        Me.fraPrimary.TabStop = False
        '
        'tlpPriICO2
        '
        Me.tlpPriICO2.ColumnCount = 2
        Me.tlpPriICO2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpPriICO2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPriICO2.Controls.Add(Me.lblPriICO2, 0, 0)
        Me.tlpPriICO2.Controls.Add(Me.txtPriICO2, 1, 0)
        Me.tlpPriICO2.Dock = System.Windows.Forms.DockStyle.Top
        Me.tlpPriICO2.Location = New System.Drawing.Point(3, 41)
        Me.tlpPriICO2.Name = "tlpPriICO2"
        Me.tlpPriICO2.RowCount = 1
        Me.tlpPriICO2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPriICO2.Size = New System.Drawing.Size(229, 25)
        Me.tlpPriICO2.TabIndex = 2
        '
        'lblPriICO2
        '
        Me.lblPriICO2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPriICO2.AutoSize = True
        Me.lblPriICO2.Location = New System.Drawing.Point(3, 6)
        Me.lblPriICO2.Name = "lblPriICO2"
        Me.lblPriICO2.Size = New System.Drawing.Size(132, 13)
        Me.lblPriICO2.TabIndex = 0
        Me.lblPriICO2.Text = "Language 2 icon file name"
        '
        'txtPriICO2
        '
        Me.txtPriICO2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPriICO2.Location = New System.Drawing.Point(138, 2)
        Me.txtPriICO2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPriICO2.Name = "txtPriICO2"
        Me.txtPriICO2.ReadOnly = True
        Me.txtPriICO2.Size = New System.Drawing.Size(91, 20)
        Me.txtPriICO2.TabIndex = 1
        '
        'tlpPriICO1
        '
        Me.tlpPriICO1.ColumnCount = 2
        Me.tlpPriICO1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpPriICO1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPriICO1.Controls.Add(Me.lblPriICO1, 0, 0)
        Me.tlpPriICO1.Controls.Add(Me.txtPriICO1, 1, 0)
        Me.tlpPriICO1.Dock = System.Windows.Forms.DockStyle.Top
        Me.tlpPriICO1.Location = New System.Drawing.Point(3, 16)
        Me.tlpPriICO1.Name = "tlpPriICO1"
        Me.tlpPriICO1.RowCount = 1
        Me.tlpPriICO1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPriICO1.Size = New System.Drawing.Size(229, 25)
        Me.tlpPriICO1.TabIndex = 1
        '
        'lblPriICO1
        '
        Me.lblPriICO1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblPriICO1.AutoSize = True
        Me.lblPriICO1.Location = New System.Drawing.Point(3, 6)
        Me.lblPriICO1.Name = "lblPriICO1"
        Me.lblPriICO1.Size = New System.Drawing.Size(132, 13)
        Me.lblPriICO1.TabIndex = 0
        Me.lblPriICO1.Text = "Language 1 icon file name"
        '
        'txtPriICO1
        '
        Me.txtPriICO1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPriICO1.Location = New System.Drawing.Point(138, 2)
        Me.txtPriICO1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPriICO1.Name = "txtPriICO1"
        Me.txtPriICO1.ReadOnly = True
        Me.txtPriICO1.Size = New System.Drawing.Size(91, 20)
        Me.txtPriICO1.TabIndex = 1
        '
        'chkPrimary
        '
        Me.chkPrimary.AutoCheck = False
        Me.chkPrimary.AutoSize = True
        Me.chkPrimary.Location = New System.Drawing.Point(7, 0)
        Me.chkPrimary.Name = "chkPrimary"
        Me.chkPrimary.Size = New System.Drawing.Size(60, 17)
        Me.chkPrimary.TabIndex = 0
        Me.chkPrimary.Text = "Primary"
        Me.chkPrimary.UseVisualStyleBackColor = True
        '
        'tlpDicStat
        '
        Me.tlpDicStat.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tlpDicStat.AutoSize = True
        Me.tlpDicStat.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpDicStat.ColumnCount = 2
        Me.tlpDicStat.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpDicStat.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDicStat.Controls.Add(Me.lblIn1CntI, 0, 0)
        Me.tlpDicStat.Controls.Add(Me.lblIn1Cnt, 1, 0)
        Me.tlpDicStat.Controls.Add(Me.lblIn2CntI, 0, 1)
        Me.tlpDicStat.Controls.Add(Me.lblIn2Cnt, 1, 1)
        Me.tlpDicStat.Location = New System.Drawing.Point(571, 159)
        Me.tlpDicStat.Name = "tlpDicStat"
        Me.tlpDicStat.RowCount = 2
        Me.tlpDicStat.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDicStat.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDicStat.Size = New System.Drawing.Size(91, 26)
        Me.tlpDicStat.TabIndex = 6
        '
        'lblIn1CntI
        '
        Me.lblIn1CntI.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblIn1CntI.AutoSize = True
        Me.lblIn1CntI.Location = New System.Drawing.Point(3, 0)
        Me.lblIn1CntI.Name = "lblIn1CntI"
        Me.lblIn1CntI.Size = New System.Drawing.Size(66, 13)
        Me.lblIn1CntI.TabIndex = 0
        Me.lblIn1CntI.Text = "Words in {0}"
        '
        'lblIn1Cnt
        '
        Me.lblIn1Cnt.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblIn1Cnt.AutoSize = True
        Me.lblIn1Cnt.Location = New System.Drawing.Point(75, 0)
        Me.lblIn1Cnt.Name = "lblIn1Cnt"
        Me.lblIn1Cnt.Size = New System.Drawing.Size(13, 13)
        Me.lblIn1Cnt.TabIndex = 1
        Me.lblIn1Cnt.Text = "0"
        Me.lblIn1Cnt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIn2CntI
        '
        Me.lblIn2CntI.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblIn2CntI.AutoSize = True
        Me.lblIn2CntI.Location = New System.Drawing.Point(3, 13)
        Me.lblIn2CntI.Name = "lblIn2CntI"
        Me.lblIn2CntI.Size = New System.Drawing.Size(66, 13)
        Me.lblIn2CntI.TabIndex = 2
        Me.lblIn2CntI.Text = "Words in {0}"
        '
        'lblIn2Cnt
        '
        Me.lblIn2Cnt.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblIn2Cnt.AutoSize = True
        Me.lblIn2Cnt.Location = New System.Drawing.Point(75, 13)
        Me.lblIn2Cnt.Name = "lblIn2Cnt"
        Me.lblIn2Cnt.Size = New System.Drawing.Size(13, 13)
        Me.lblIn2Cnt.TabIndex = 3
        Me.lblIn2Cnt.Text = "0"
        Me.lblIn2Cnt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'flpButtons
        '
        Me.flpButtons.AutoSize = True
        Me.flpButtons.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpButtons.Controls.Add(Me.cmdEdit)
        Me.flpButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.flpButtons.Location = New System.Drawing.Point(0, 196)
        Me.flpButtons.Margin = New System.Windows.Forms.Padding(0)
        Me.flpButtons.Name = "flpButtons"
        Me.flpButtons.Size = New System.Drawing.Size(1022, 26)
        Me.flpButtons.TabIndex = 7
        '
        'cmdEdit
        '
        Me.cmdEdit.AutoSize = True
        Me.cmdEdit.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdEdit.Location = New System.Drawing.Point(3, 0)
        Me.cmdEdit.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(35, 23)
        Me.cmdEdit.TabIndex = 0
        Me.cmdEdit.Text = "&Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'lvwDics
        '
        Me.lvwDics.AllowColumnReorder = True
        Me.lvwDics.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.cohNameE, Me.cohName1, Me.cohName2, Me.cohEnglish1, Me.cohNative1, Me.cohOther1, Me.cohLang1Code, Me.cohEnglish2, Me.cohOther2, Me.cohNative2, Me.cohLang2Code, Me.cohVersion})
        Me.lvwDics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvwDics.FullRowSelect = True
        Me.lvwDics.HideSelection = False
        Me.lvwDics.LabelWrap = False
        Me.lvwDics.LargeImageList = Me.imlIconsLarge
        Me.lvwDics.Location = New System.Drawing.Point(0, 0)
        Me.lvwDics.MultiSelect = False
        Me.lvwDics.Name = "lvwDics"
        Me.lvwDics.ShowGroups = False
        Me.lvwDics.Size = New System.Drawing.Size(1028, 327)
        Me.lvwDics.SmallImageList = Me.imlIconsSmall
        Me.lvwDics.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvwDics.TabIndex = 0
        Me.lvwDics.UseCompatibleStateImageBehavior = False
        Me.lvwDics.View = System.Windows.Forms.View.Details
        '
        'cohNameE
        '
        Me.cohNameE.Text = "Name ... EN"
        Me.cohNameE.Width = 86
        '
        'cohName1
        '
        Me.cohName1.Text = "... in language 1"
        Me.cohName1.Width = 94
        '
        'cohName2
        '
        Me.cohName2.Text = "... in language 2"
        Me.cohName2.Width = 93
        '
        'cohEnglish1
        '
        Me.cohEnglish1.Text = "Language 1 ... EN"
        Me.cohEnglish1.Width = 105
        '
        'cohNative1
        '
        Me.cohNative1.Text = "... in language 1"
        Me.cohNative1.Width = 96
        '
        'cohOther1
        '
        Me.cohOther1.Text = "... in language 2"
        Me.cohOther1.Width = 96
        '
        'cohLang1Code
        '
        Me.cohLang1Code.Text = "... code"
        Me.cohLang1Code.Width = 52
        '
        'cohEnglish2
        '
        Me.cohEnglish2.Text = "Language 2 ... EN"
        Me.cohEnglish2.Width = 103
        '
        'cohOther2
        '
        Me.cohOther2.Text = "... in language 1"
        Me.cohOther2.Width = 96
        '
        'cohNative2
        '
        Me.cohNative2.Text = "... in language 2"
        Me.cohNative2.Width = 98
        '
        'cohLang2Code
        '
        Me.cohLang2Code.Text = "... code"
        Me.cohLang2Code.Width = 55
        '
        'cohVersion
        '
        Me.cohVersion.Text = "Version"
        '
        'imlIconsLarge
        '
        Me.imlIconsLarge.ImageStream = CType(resources.GetObject("imlIconsLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlIconsLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.imlIconsLarge.Images.SetKeyName(0, DefaultImage)
        '
        'frmDicManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 568)
        Me.Controls.Add(Me.lvwDics)
        Me.Controls.Add(Me.fraDetails)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDicManagement"
        Me.Text = "MidaRel - dictionary management"
        Me.fraDetails.ResumeLayout(False)
        Me.fraDetails.PerformLayout()
        Me.panDetails.ResumeLayout(False)
        Me.panDetails.PerformLayout()
        Me.tlpDetails.ResumeLayout(False)
        Me.tlpDetails.PerformLayout()
        Me.fraOriginalAuthor.ResumeLayout(False)
        Me.tlpOriginalAuthor.ResumeLayout(False)
        Me.tlpOriginalAuthor.PerformLayout()
        Me.fraAuthor.ResumeLayout(False)
        Me.tlpAuthor.ResumeLayout(False)
        Me.tlpAuthor.PerformLayout()
        Me.flpIcons.ResumeLayout(False)
        CType(Me.picDicIco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIco1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIco2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpICO.ResumeLayout(False)
        Me.tlpICO.PerformLayout()
        Me.fraBasic.ResumeLayout(False)
        Me.fraBasic.PerformLayout()
        Me.tlpBasicInfo.ResumeLayout(False)
        Me.tlpBasicInfo.PerformLayout()
        Me.panVersion.ResumeLayout(False)
        Me.panVersion.PerformLayout()
        Me.panPrimary.ResumeLayout(False)
        Me.panPrimary.PerformLayout()
        Me.fraPrimary.ResumeLayout(False)
        Me.fraPrimary.PerformLayout()
        Me.tlpPriICO2.ResumeLayout(False)
        Me.tlpPriICO2.PerformLayout()
        Me.tlpPriICO1.ResumeLayout(False)
        Me.tlpPriICO1.PerformLayout()
        Me.tlpDicStat.ResumeLayout(False)
        Me.tlpDicStat.PerformLayout()
        Me.flpButtons.ResumeLayout(False)
        Me.flpButtons.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents imlIconsSmall As System.Windows.Forms.ImageList
    Friend WithEvents fraDetails As System.Windows.Forms.GroupBox
    Friend WithEvents fraPrimary As System.Windows.Forms.GroupBox
    Friend WithEvents fraBasic As System.Windows.Forms.GroupBox
    Friend WithEvents tlpBasicInfo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblInE As System.Windows.Forms.Label
    Friend WithEvents panPrimary As System.Windows.Forms.Panel
    Friend WithEvents chkPrimary As System.Windows.Forms.CheckBox
    Friend WithEvents lblIn1 As System.Windows.Forms.Label
    Friend WithEvents lblIn2 As System.Windows.Forms.Label
    Friend WithEvents lblDicName As System.Windows.Forms.Label
    Friend WithEvents lblLng1 As System.Windows.Forms.Label
    Friend WithEvents lblLng2 As System.Windows.Forms.Label
    Friend WithEvents txtNameE As System.Windows.Forms.TextBox
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox
    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents txtEnglish1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNative1 As System.Windows.Forms.TextBox
    Friend WithEvents txtOther1 As System.Windows.Forms.TextBox
    Friend WithEvents txtEnglish2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOther2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNative2 As System.Windows.Forms.TextBox
    Friend WithEvents lblCode As System.Windows.Forms.Label
    Friend WithEvents txtLang1Code As System.Windows.Forms.TextBox
    Friend WithEvents txtLang2Code As System.Windows.Forms.TextBox
    Friend WithEvents panVersion As System.Windows.Forms.Panel
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents txtVersion As System.Windows.Forms.TextBox
    Friend WithEvents tlpICO As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblICO As System.Windows.Forms.Label
    Friend WithEvents txtICO As System.Windows.Forms.TextBox
    Friend WithEvents tlpPriICO2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPriICO2 As System.Windows.Forms.Label
    Friend WithEvents txtPriICO2 As System.Windows.Forms.TextBox
    Friend WithEvents tlpPriICO1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPriICO1 As System.Windows.Forms.Label
    Friend WithEvents txtPriICO1 As System.Windows.Forms.TextBox
    Friend WithEvents fraAuthor As System.Windows.Forms.GroupBox
    Friend WithEvents tlpAuthor As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblAuthNick As System.Windows.Forms.Label
    Friend WithEvents txtAuthNick As System.Windows.Forms.TextBox
    Friend WithEvents lblAuthFirstN As System.Windows.Forms.Label
    Friend WithEvents txtAuthFirstN As System.Windows.Forms.TextBox
    Friend WithEvents lblAuthLastN As System.Windows.Forms.Label
    Friend WithEvents txtAuthNote As System.Windows.Forms.TextBox
    Friend WithEvents lblAuthWWW As System.Windows.Forms.Label
    Friend WithEvents txtAuthWWW As System.Windows.Forms.TextBox
    Friend WithEvents lblAuthEMail As System.Windows.Forms.Label
    Friend WithEvents txtAuthEMail As System.Windows.Forms.TextBox
    Friend WithEvents lblAuthNote As System.Windows.Forms.Label
    Friend WithEvents txtAuthLastN As System.Windows.Forms.TextBox
    Friend WithEvents fraOriginalAuthor As System.Windows.Forms.GroupBox
    Friend WithEvents tlpOriginalAuthor As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblOrigNick As System.Windows.Forms.Label
    Friend WithEvents txtOrigNick As System.Windows.Forms.TextBox
    Friend WithEvents lblOrigFirstN As System.Windows.Forms.Label
    Friend WithEvents txtOrigFirstN As System.Windows.Forms.TextBox
    Friend WithEvents lblOrigLastN As System.Windows.Forms.Label
    Friend WithEvents txtOrigNote As System.Windows.Forms.TextBox
    Friend WithEvents lblOrigWWW As System.Windows.Forms.Label
    Friend WithEvents txtOrigWWW As System.Windows.Forms.TextBox
    Friend WithEvents lblOrigEMail As System.Windows.Forms.Label
    Friend WithEvents txtOrigEMail As System.Windows.Forms.TextBox
    Friend WithEvents lblOrigNote As System.Windows.Forms.Label
    Friend WithEvents txtOrigLastN As System.Windows.Forms.TextBox
    Friend WithEvents lvwDics As System.Windows.Forms.ListView
    Friend WithEvents imlIconsLarge As System.Windows.Forms.ImageList
    Friend WithEvents cohNameE As System.Windows.Forms.ColumnHeader
    Friend WithEvents cohName1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cohName2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cohEnglish1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cohNative1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cohOther1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cohEnglish2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cohOther2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cohNative2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cohVersion As System.Windows.Forms.ColumnHeader
    Friend WithEvents cohLang1Code As System.Windows.Forms.ColumnHeader
    Friend WithEvents cohLang2Code As System.Windows.Forms.ColumnHeader
    Friend WithEvents flpIcons As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents picDicIco As System.Windows.Forms.PictureBox
    Friend WithEvents picIco1 As System.Windows.Forms.PictureBox
    Friend WithEvents picIco2 As System.Windows.Forms.PictureBox
    Friend WithEvents tlpDetails As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents panDetails As System.Windows.Forms.Panel
    Friend WithEvents tlpDicStat As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblIn1CntI As System.Windows.Forms.Label
    Friend WithEvents lblIn1Cnt As System.Windows.Forms.Label
    Friend WithEvents lblIn2CntI As System.Windows.Forms.Label
    Friend WithEvents lblIn2Cnt As System.Windows.Forms.Label
    Friend WithEvents flpButtons As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
End Class
