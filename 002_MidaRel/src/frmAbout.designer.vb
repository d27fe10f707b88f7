<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.picIco = New System.Windows.Forms.PictureBox
        Me.lblMidaRel = New System.Windows.Forms.Label
        Me.tlpInfo = New System.Windows.Forms.TableLayoutPanel
        Me.lblAppTitleI = New System.Windows.Forms.Label
        Me.lblAppTitle = New System.Windows.Forms.Label
        Me.lblProductI = New System.Windows.Forms.Label
        Me.lblProduct = New System.Windows.Forms.Label
        Me.lblVersionI = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblReleaseI = New System.Windows.Forms.Label
        Me.lblRelease = New System.Windows.Forms.Label
        Me.lblAuthorI = New System.Windows.Forms.Label
        Me.lblAuthor = New System.Windows.Forms.Label
        Me.lblPathI = New System.Windows.Forms.Label
        Me.lblPath = New System.Windows.Forms.Label
        Me.lblLicenseI = New System.Windows.Forms.Label
        Me.rtbLicense = New System.Windows.Forms.RichTextBox
        Me.lblAboutI = New System.Windows.Forms.Label
        Me.rtbAbout = New System.Windows.Forms.RichTextBox
        Me.lblWebI = New System.Windows.Forms.Label
        Me.lblMyWebI = New System.Windows.Forms.Label
        Me.llbCodePlex = New Tools.WindowsT.FormsT.LinkLabel
        Me.llbJaltario = New Tools.WindowsT.FormsT.LinkLabel
        Me.cmdOK = New System.Windows.Forms.Button
        Me.tlpOK = New System.Windows.Forms.TableLayoutPanel
        Me.tlpLeft = New System.Windows.Forms.TableLayoutPanel
        Me.picCodePlex = New System.Windows.Forms.PictureBox
        Me.picVS = New System.Windows.Forms.PictureBox
        Me.lblPowerdBy = New System.Windows.Forms.Label
        Me.lblDevelopedIn = New System.Windows.Forms.Label
        Me.lblHostedBy = New System.Windows.Forms.Label
        Me.lblUses = New System.Windows.Forms.Label
        Me.picĐTools = New System.Windows.Forms.PictureBox
        Me.flpWindows = New System.Windows.Forms.FlowLayoutPanel
        Me.flpVista = New System.Windows.Forms.PictureBox
        Me.flpXP = New System.Windows.Forms.PictureBox
        Me.lblTestedOn = New System.Windows.Forms.Label
        Me.picSQLCE = New System.Windows.Forms.PictureBox
        Me.flpPoweredBy = New System.Windows.Forms.FlowLayoutPanel
        Me.picNet = New System.Windows.Forms.PictureBox
        Me.picXML = New System.Windows.Forms.PictureBox
        Me.lblSpecial = New System.Windows.Forms.Label
        Me.picMSDNAA = New System.Windows.Forms.PictureBox
        Me.tmrOpa = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picIco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpInfo.SuspendLayout()
        Me.tlpOK.SuspendLayout()
        Me.tlpLeft.SuspendLayout()
        CType(Me.picCodePlex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picĐTools, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flpWindows.SuspendLayout()
        CType(Me.flpVista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flpXP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSQLCE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flpPoweredBy.SuspendLayout()
        CType(Me.picNet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMSDNAA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picIco
        '
        resources.ApplyResources(Me.picIco, "picIco")
        Me.picIco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picIco.Name = "picIco"
        Me.picIco.TabStop = False
        '
        'lblMidaRel
        '
        resources.ApplyResources(Me.lblMidaRel, "lblMidaRel")
        Me.lblMidaRel.ForeColor = System.Drawing.Color.Blue
        Me.lblMidaRel.Name = "lblMidaRel"
        '
        'tlpInfo
        '
        resources.ApplyResources(Me.tlpInfo, "tlpInfo")
        Me.tlpInfo.Controls.Add(Me.lblAppTitleI, 0, 0)
        Me.tlpInfo.Controls.Add(Me.lblAppTitle, 1, 0)
        Me.tlpInfo.Controls.Add(Me.lblProductI, 0, 1)
        Me.tlpInfo.Controls.Add(Me.lblProduct, 1, 1)
        Me.tlpInfo.Controls.Add(Me.lblVersionI, 0, 2)
        Me.tlpInfo.Controls.Add(Me.lblVersion, 1, 2)
        Me.tlpInfo.Controls.Add(Me.lblReleaseI, 0, 3)
        Me.tlpInfo.Controls.Add(Me.lblRelease, 1, 3)
        Me.tlpInfo.Controls.Add(Me.lblAuthorI, 0, 4)
        Me.tlpInfo.Controls.Add(Me.lblAuthor, 1, 4)
        Me.tlpInfo.Controls.Add(Me.lblPathI, 0, 5)
        Me.tlpInfo.Controls.Add(Me.lblPath, 1, 5)
        Me.tlpInfo.Controls.Add(Me.lblLicenseI, 0, 8)
        Me.tlpInfo.Controls.Add(Me.rtbLicense, 1, 8)
        Me.tlpInfo.Controls.Add(Me.lblAboutI, 0, 9)
        Me.tlpInfo.Controls.Add(Me.rtbAbout, 1, 9)
        Me.tlpInfo.Controls.Add(Me.lblWebI, 0, 6)
        Me.tlpInfo.Controls.Add(Me.lblMyWebI, 0, 7)
        Me.tlpInfo.Controls.Add(Me.llbCodePlex, 1, 6)
        Me.tlpInfo.Controls.Add(Me.llbJaltario, 1, 7)
        Me.tlpInfo.Name = "tlpInfo"
        '
        'lblAppTitleI
        '
        resources.ApplyResources(Me.lblAppTitleI, "lblAppTitleI")
        Me.lblAppTitleI.Name = "lblAppTitleI"
        '
        'lblAppTitle
        '
        resources.ApplyResources(Me.lblAppTitle, "lblAppTitle")
        Me.lblAppTitle.Name = "lblAppTitle"
        '
        'lblProductI
        '
        resources.ApplyResources(Me.lblProductI, "lblProductI")
        Me.lblProductI.Name = "lblProductI"
        '
        'lblProduct
        '
        resources.ApplyResources(Me.lblProduct, "lblProduct")
        Me.lblProduct.Name = "lblProduct"
        '
        'lblVersionI
        '
        resources.ApplyResources(Me.lblVersionI, "lblVersionI")
        Me.lblVersionI.Name = "lblVersionI"
        '
        'lblVersion
        '
        resources.ApplyResources(Me.lblVersion, "lblVersion")
        Me.lblVersion.Name = "lblVersion"
        '
        'lblReleaseI
        '
        resources.ApplyResources(Me.lblReleaseI, "lblReleaseI")
        Me.lblReleaseI.Name = "lblReleaseI"
        '
        'lblRelease
        '
        resources.ApplyResources(Me.lblRelease, "lblRelease")
        Me.lblRelease.Name = "lblRelease"
        '
        'lblAuthorI
        '
        resources.ApplyResources(Me.lblAuthorI, "lblAuthorI")
        Me.lblAuthorI.Name = "lblAuthorI"
        '
        'lblAuthor
        '
        resources.ApplyResources(Me.lblAuthor, "lblAuthor")
        Me.lblAuthor.Name = "lblAuthor"
        '
        'lblPathI
        '
        resources.ApplyResources(Me.lblPathI, "lblPathI")
        Me.lblPathI.Name = "lblPathI"
        '
        'lblPath
        '
        resources.ApplyResources(Me.lblPath, "lblPath")
        Me.lblPath.Name = "lblPath"
        '
        'lblLicenseI
        '
        resources.ApplyResources(Me.lblLicenseI, "lblLicenseI")
        Me.lblLicenseI.Name = "lblLicenseI"
        '
        'rtbLicense
        '
        Me.rtbLicense.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.rtbLicense, "rtbLicense")
        Me.rtbLicense.Name = "rtbLicense"
        Me.rtbLicense.ReadOnly = True
        '
        'lblAboutI
        '
        resources.ApplyResources(Me.lblAboutI, "lblAboutI")
        Me.lblAboutI.Name = "lblAboutI"
        '
        'rtbAbout
        '
        Me.rtbAbout.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.rtbAbout, "rtbAbout")
        Me.rtbAbout.Name = "rtbAbout"
        Me.rtbAbout.ReadOnly = True
        '
        'lblWebI
        '
        resources.ApplyResources(Me.lblWebI, "lblWebI")
        Me.lblWebI.Name = "lblWebI"
        '
        'lblMyWebI
        '
        resources.ApplyResources(Me.lblMyWebI, "lblMyWebI")
        Me.lblMyWebI.Name = "lblMyWebI"
        '
        'llbCodePlex
        '
        resources.ApplyResources(Me.llbCodePlex, "llbCodePlex")
        Me.llbCodePlex.Items.Add(CType(resources.GetObject("llbCodePlex.Items"), Tools.WindowsT.FormsT.LinkLabel.LinkLabelItem))
        Me.llbCodePlex.Name = "llbCodePlex"
        Me.llbCodePlex.TabStop = True
        '
        'llbJaltario
        '
        resources.ApplyResources(Me.llbJaltario, "llbJaltario")
        Me.llbJaltario.Items.Add(CType(resources.GetObject("llbJaltario.Items"), Tools.WindowsT.FormsT.LinkLabel.LinkLabelItem))
        Me.llbJaltario.Name = "llbJaltario"
        Me.llbJaltario.TabStop = True
        '
        'cmdOK
        '
        resources.ApplyResources(Me.cmdOK, "cmdOK")
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'tlpOK
        '
        resources.ApplyResources(Me.tlpOK, "tlpOK")
        Me.tlpOK.Controls.Add(Me.cmdOK, 0, 0)
        Me.tlpOK.Name = "tlpOK"
        '
        'tlpLeft
        '
        resources.ApplyResources(Me.tlpLeft, "tlpLeft")
        Me.tlpLeft.Controls.Add(Me.picCodePlex, 0, 7)
        Me.tlpLeft.Controls.Add(Me.picVS, 0, 9)
        Me.tlpLeft.Controls.Add(Me.picIco, 0, 5)
        Me.tlpLeft.Controls.Add(Me.lblPowerdBy, 0, 0)
        Me.tlpLeft.Controls.Add(Me.lblDevelopedIn, 0, 8)
        Me.tlpLeft.Controls.Add(Me.lblHostedBy, 0, 6)
        Me.tlpLeft.Controls.Add(Me.lblUses, 0, 3)
        Me.tlpLeft.Controls.Add(Me.picĐTools, 0, 4)
        Me.tlpLeft.Controls.Add(Me.flpWindows, 0, 11)
        Me.tlpLeft.Controls.Add(Me.lblTestedOn, 0, 10)
        Me.tlpLeft.Controls.Add(Me.picSQLCE, 0, 2)
        Me.tlpLeft.Controls.Add(Me.flpPoweredBy, 0, 1)
        Me.tlpLeft.Controls.Add(Me.lblSpecial, 0, 12)
        Me.tlpLeft.Controls.Add(Me.picMSDNAA, 0, 13)
        Me.tlpLeft.Name = "tlpLeft"
        '
        'picCodePlex
        '
        resources.ApplyResources(Me.picCodePlex, "picCodePlex")
        Me.picCodePlex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCodePlex.Image = My.Resources.CodePlex
        Me.picCodePlex.Name = "picCodePlex"
        Me.picCodePlex.TabStop = False
        '
        'picVS
        '
        resources.ApplyResources(Me.picVS, "picVS")
        Me.picVS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picVS.Image = My.Resources.VisualStudio2005
        Me.picVS.MaximumSize = New System.Drawing.Size(200, 86)
        Me.picVS.Name = "picVS"
        Me.picVS.TabStop = False
        '
        'lblPowerdBy
        '
        resources.ApplyResources(Me.lblPowerdBy, "lblPowerdBy")
        Me.lblPowerdBy.Name = "lblPowerdBy"
        '
        'lblDevelopedIn
        '
        resources.ApplyResources(Me.lblDevelopedIn, "lblDevelopedIn")
        Me.lblDevelopedIn.Name = "lblDevelopedIn"
        '
        'lblHostedBy
        '
        resources.ApplyResources(Me.lblHostedBy, "lblHostedBy")
        Me.lblHostedBy.Name = "lblHostedBy"
        '
        'lblUses
        '
        resources.ApplyResources(Me.lblUses, "lblUses")
        Me.lblUses.Name = "lblUses"
        '
        'picĐTools
        '
        resources.ApplyResources(Me.picĐTools, "picĐTools")
        Me.picĐTools.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picĐTools.Image = My.Resources.ĐTools
        Me.picĐTools.Name = "picĐTools"
        Me.picĐTools.TabStop = False
        '
        'flpWindows
        '
        resources.ApplyResources(Me.flpWindows, "flpWindows")
        Me.flpWindows.Controls.Add(Me.flpVista)
        Me.flpWindows.Controls.Add(Me.flpXP)
        Me.flpWindows.Name = "flpWindows"
        '
        'flpVista
        '
        resources.ApplyResources(Me.flpVista, "flpVista")
        Me.flpVista.Cursor = System.Windows.Forms.Cursors.Hand
        Me.flpVista.Image = My.Resources.Vista
        Me.flpVista.Name = "flpVista"
        Me.flpVista.TabStop = False
        '
        'flpXP
        '
        resources.ApplyResources(Me.flpXP, "flpXP")
        Me.flpXP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.flpXP.Image = My.Resources.WXP
        Me.flpXP.Name = "flpXP"
        Me.flpXP.TabStop = False
        '
        'lblTestedOn
        '
        resources.ApplyResources(Me.lblTestedOn, "lblTestedOn")
        Me.lblTestedOn.Name = "lblTestedOn"
        '
        'picSQLCE
        '
        resources.ApplyResources(Me.picSQLCE, "picSQLCE")
        Me.picSQLCE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSQLCE.Image = My.Resources.SQLCE
        Me.picSQLCE.Name = "picSQLCE"
        Me.picSQLCE.TabStop = False
        '
        'flpPoweredBy
        '
        resources.ApplyResources(Me.flpPoweredBy, "flpPoweredBy")
        Me.flpPoweredBy.Controls.Add(Me.picNet)
        Me.flpPoweredBy.Controls.Add(Me.picXML)
        Me.flpPoweredBy.Name = "flpPoweredBy"
        '
        'picNet
        '
        resources.ApplyResources(Me.picNet, "picNet")
        Me.picNet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picNet.Image = My.Resources.NETFramework
        Me.picNet.Name = "picNet"
        Me.picNet.TabStop = False
        '
        'picXML
        '
        resources.ApplyResources(Me.picXML, "picXML")
        Me.picXML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picXML.Image = My.Resources.XML
        Me.picXML.Name = "picXML"
        Me.picXML.TabStop = False
        '
        'lblSpecial
        '
        resources.ApplyResources(Me.lblSpecial, "lblSpecial")
        Me.lblSpecial.Name = "lblSpecial"
        '
        'picMSDNAA
        '
        resources.ApplyResources(Me.picMSDNAA, "picMSDNAA")
        Me.picMSDNAA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picMSDNAA.Image = My.Resources.MSDNAA
        Me.picMSDNAA.Name = "picMSDNAA"
        Me.picMSDNAA.TabStop = False
        '
        'tmrOpa
        '
        Me.tmrOpa.Enabled = True
        '
        'frmAbout
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpInfo)
        Me.Controls.Add(Me.tlpOK)
        Me.Controls.Add(Me.lblMidaRel)
        Me.Controls.Add(Me.tlpLeft)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.Opacity = 0.75
        Me.ShowInTaskbar = False
        CType(Me.picIco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpInfo.ResumeLayout(False)
        Me.tlpInfo.PerformLayout()
        Me.tlpOK.ResumeLayout(False)
        Me.tlpOK.PerformLayout()
        Me.tlpLeft.ResumeLayout(False)
        Me.tlpLeft.PerformLayout()
        CType(Me.picCodePlex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picĐTools, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flpWindows.ResumeLayout(False)
        CType(Me.flpVista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flpXP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSQLCE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flpPoweredBy.ResumeLayout(False)
        Me.flpPoweredBy.PerformLayout()
        CType(Me.picNet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMSDNAA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picIco As System.Windows.Forms.PictureBox
    Friend WithEvents lblMidaRel As System.Windows.Forms.Label
    Friend WithEvents tlpInfo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblAppTitleI As System.Windows.Forms.Label
    Friend WithEvents lblAppTitle As System.Windows.Forms.Label
    Friend WithEvents lblProductI As System.Windows.Forms.Label
    Friend WithEvents lblProduct As System.Windows.Forms.Label
    Friend WithEvents lblVersionI As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblReleaseI As System.Windows.Forms.Label
    Friend WithEvents lblRelease As System.Windows.Forms.Label
    Friend WithEvents lblAuthorI As System.Windows.Forms.Label
    Friend WithEvents lblAuthor As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents tlpOK As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPathI As System.Windows.Forms.Label
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents lblLicenseI As System.Windows.Forms.Label
    Friend WithEvents rtbLicense As System.Windows.Forms.RichTextBox
    Friend WithEvents lblAboutI As System.Windows.Forms.Label
    Friend WithEvents rtbAbout As System.Windows.Forms.RichTextBox
    Friend WithEvents tlpLeft As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPowerdBy As System.Windows.Forms.Label
    Friend WithEvents picNet As System.Windows.Forms.PictureBox
    Friend WithEvents picVS As System.Windows.Forms.PictureBox
    Friend WithEvents lblDevelopedIn As System.Windows.Forms.Label
    Friend WithEvents picCodePlex As System.Windows.Forms.PictureBox
    Friend WithEvents lblHostedBy As System.Windows.Forms.Label
    Friend WithEvents lblUses As System.Windows.Forms.Label
    Friend WithEvents picĐTools As System.Windows.Forms.PictureBox
    Friend WithEvents lblWebI As System.Windows.Forms.Label
    Friend WithEvents lblMyWebI As System.Windows.Forms.Label
    Friend WithEvents llbCodePlex As Tools.WindowsT.FormsT.LinkLabel
    Friend WithEvents llbJaltario As Tools.WindowsT.FormsT.LinkLabel
    Friend WithEvents flpWindows As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flpVista As System.Windows.Forms.PictureBox
    Friend WithEvents flpXP As System.Windows.Forms.PictureBox
    Friend WithEvents lblTestedOn As System.Windows.Forms.Label
    Friend WithEvents picSQLCE As System.Windows.Forms.PictureBox
    Friend WithEvents flpPoweredBy As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents picXML As System.Windows.Forms.PictureBox
    Friend WithEvents lblSpecial As System.Windows.Forms.Label
    Friend WithEvents picMSDNAA As System.Windows.Forms.PictureBox
    Friend WithEvents tmrOpa As System.Windows.Forms.Timer
End Class
