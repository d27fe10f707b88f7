Namespace ImportExport
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDictionaryExists
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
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
    Friend WithEvents lblConflictI As System.Windows.Forms.Label
    Friend WithEvents dgwPrev As System.Windows.Forms.DataGridView
    Friend WithEvents lblWish As System.Windows.Forms.Label
    Friend WithEvents tlpChoice As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmdAddDifferent As System.Windows.Forms.Button
    Friend WithEvents flpDifferent As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblLng1 As System.Windows.Forms.Label
    Friend WithEvents txtLng1 As System.Windows.Forms.TextBox
    Friend WithEvents lblLng2 As System.Windows.Forms.Label
    Friend WithEvents txtLng2 As System.Windows.Forms.TextBox
    Friend WithEvents lblE As System.Windows.Forms.Label
    Friend WithEvents txtE As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblNotice As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDictionaryExists))
        Me.lblConflictI = New System.Windows.Forms.Label()
        Me.dgwPrev = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrimaryDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Lang1CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lang2CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.English1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.English2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Native1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Native2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Other1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Other2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VersionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AuthNickDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DictionaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MidaRelData = New MidaRel.MidaRelData()
        Me.lblWish = New System.Windows.Forms.Label()
        Me.tlpChoice = New System.Windows.Forms.TableLayoutPanel()
        Me.cmdAddDifferent = New System.Windows.Forms.Button()
        Me.flpDifferent = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblLng1 = New System.Windows.Forms.Label()
        Me.txtLng1 = New System.Windows.Forms.TextBox()
        Me.lblLng2 = New System.Windows.Forms.Label()
        Me.txtLng2 = New System.Windows.Forms.TextBox()
        Me.lblE = New System.Windows.Forms.Label()
        Me.txtE = New System.Windows.Forms.TextBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.lblNotice = New System.Windows.Forms.Label()
        Me.TaDictionary = New MidaRel.MidaRelDataTableAdapters.taDictionary()
        CType(Me.dgwPrev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DictionaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MidaRelData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpChoice.SuspendLayout()
        Me.flpDifferent.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblConflictI
        '
        Me.lblConflictI.AutoSize = True
        Me.lblConflictI.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblConflictI.Location = New System.Drawing.Point(0, 0)
        Me.lblConflictI.Name = "lblConflictI"
        Me.lblConflictI.Size = New System.Drawing.Size(222, 13)
        Me.lblConflictI.TabIndex = 0
        Me.lblConflictI.Text = "The dictionary with same name already exists."
        '
        'dgwPrev
        '
        Me.dgwPrev.AllowUserToAddRows = False
        Me.dgwPrev.AllowUserToDeleteRows = False
        Me.dgwPrev.AutoGenerateColumns = False
        Me.dgwPrev.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgwPrev.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwPrev.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.Name1DataGridViewTextBoxColumn, Me.Name2DataGridViewTextBoxColumn, Me.NameEDataGridViewTextBoxColumn, Me.PrimaryDataGridViewCheckBoxColumn, Me.Lang1CodeDataGridViewTextBoxColumn, Me.Lang2CodeDataGridViewTextBoxColumn, Me.English1DataGridViewTextBoxColumn, Me.English2DataGridViewTextBoxColumn, Me.Native1DataGridViewTextBoxColumn, Me.Native2DataGridViewTextBoxColumn, Me.Other1DataGridViewTextBoxColumn, Me.Other2DataGridViewTextBoxColumn, Me.VersionDataGridViewTextBoxColumn, Me.AuthNickDataGridViewTextBoxColumn})
        Me.dgwPrev.DataSource = Me.DictionaryBindingSource
        Me.dgwPrev.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgwPrev.Location = New System.Drawing.Point(0, 13)
        Me.dgwPrev.Name = "dgwPrev"
        Me.dgwPrev.ReadOnly = True
        Me.dgwPrev.RowHeadersVisible = False
        Me.dgwPrev.Size = New System.Drawing.Size(551, 121)
        Me.dgwPrev.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Width = 50
        '
        'Name1DataGridViewTextBoxColumn
        '
        Me.Name1DataGridViewTextBoxColumn.DataPropertyName = "Name1"
        Me.Name1DataGridViewTextBoxColumn.HeaderText = "Name in 1"
        Me.Name1DataGridViewTextBoxColumn.Name = "Name1DataGridViewTextBoxColumn"
        Me.Name1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Name2DataGridViewTextBoxColumn
        '
        Me.Name2DataGridViewTextBoxColumn.DataPropertyName = "Name2"
        Me.Name2DataGridViewTextBoxColumn.HeaderText = "Name in 2"
        Me.Name2DataGridViewTextBoxColumn.Name = "Name2DataGridViewTextBoxColumn"
        Me.Name2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'NameEDataGridViewTextBoxColumn
        '
        Me.NameEDataGridViewTextBoxColumn.DataPropertyName = "NameE"
        Me.NameEDataGridViewTextBoxColumn.HeaderText = "English name"
        Me.NameEDataGridViewTextBoxColumn.Name = "NameEDataGridViewTextBoxColumn"
        Me.NameEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrimaryDataGridViewCheckBoxColumn
        '
        Me.PrimaryDataGridViewCheckBoxColumn.DataPropertyName = "Primary"
        Me.PrimaryDataGridViewCheckBoxColumn.HeaderText = "Primary"
        Me.PrimaryDataGridViewCheckBoxColumn.Name = "PrimaryDataGridViewCheckBoxColumn"
        Me.PrimaryDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'Lang1CodeDataGridViewTextBoxColumn
        '
        Me.Lang1CodeDataGridViewTextBoxColumn.DataPropertyName = "Lang1Code"
        Me.Lang1CodeDataGridViewTextBoxColumn.HeaderText = "Language 1 (code)"
        Me.Lang1CodeDataGridViewTextBoxColumn.Name = "Lang1CodeDataGridViewTextBoxColumn"
        Me.Lang1CodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.Lang1CodeDataGridViewTextBoxColumn.Width = 50
        '
        'Lang2CodeDataGridViewTextBoxColumn
        '
        Me.Lang2CodeDataGridViewTextBoxColumn.DataPropertyName = "Lang2Code"
        Me.Lang2CodeDataGridViewTextBoxColumn.HeaderText = "Language 2 (code)"
        Me.Lang2CodeDataGridViewTextBoxColumn.Name = "Lang2CodeDataGridViewTextBoxColumn"
        Me.Lang2CodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.Lang2CodeDataGridViewTextBoxColumn.Width = 50
        '
        'English1DataGridViewTextBoxColumn
        '
        Me.English1DataGridViewTextBoxColumn.DataPropertyName = "English1"
        Me.English1DataGridViewTextBoxColumn.HeaderText = "Language 1 (en)"
        Me.English1DataGridViewTextBoxColumn.Name = "English1DataGridViewTextBoxColumn"
        Me.English1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'English2DataGridViewTextBoxColumn
        '
        Me.English2DataGridViewTextBoxColumn.DataPropertyName = "English2"
        Me.English2DataGridViewTextBoxColumn.HeaderText = "Langauge 2 (en)"
        Me.English2DataGridViewTextBoxColumn.Name = "English2DataGridViewTextBoxColumn"
        Me.English2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Native1DataGridViewTextBoxColumn
        '
        Me.Native1DataGridViewTextBoxColumn.DataPropertyName = "Native1"
        Me.Native1DataGridViewTextBoxColumn.HeaderText = "Language 1 (in 1)"
        Me.Native1DataGridViewTextBoxColumn.Name = "Native1DataGridViewTextBoxColumn"
        Me.Native1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Native2DataGridViewTextBoxColumn
        '
        Me.Native2DataGridViewTextBoxColumn.DataPropertyName = "Native2"
        Me.Native2DataGridViewTextBoxColumn.HeaderText = "Language 2 (in 2)"
        Me.Native2DataGridViewTextBoxColumn.Name = "Native2DataGridViewTextBoxColumn"
        Me.Native2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Other1DataGridViewTextBoxColumn
        '
        Me.Other1DataGridViewTextBoxColumn.DataPropertyName = "Other1"
        Me.Other1DataGridViewTextBoxColumn.HeaderText = "Language 1 (in 2)"
        Me.Other1DataGridViewTextBoxColumn.Name = "Other1DataGridViewTextBoxColumn"
        Me.Other1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Other2DataGridViewTextBoxColumn
        '
        Me.Other2DataGridViewTextBoxColumn.DataPropertyName = "Other2"
        Me.Other2DataGridViewTextBoxColumn.HeaderText = "Language 2 (in 1)"
        Me.Other2DataGridViewTextBoxColumn.Name = "Other2DataGridViewTextBoxColumn"
        Me.Other2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'VersionDataGridViewTextBoxColumn
        '
        Me.VersionDataGridViewTextBoxColumn.DataPropertyName = "Version"
        Me.VersionDataGridViewTextBoxColumn.HeaderText = "Version"
        Me.VersionDataGridViewTextBoxColumn.Name = "VersionDataGridViewTextBoxColumn"
        Me.VersionDataGridViewTextBoxColumn.ReadOnly = True
        Me.VersionDataGridViewTextBoxColumn.Width = 50
        '
        'AuthNickDataGridViewTextBoxColumn
        '
        Me.AuthNickDataGridViewTextBoxColumn.DataPropertyName = "AuthNick"
        Me.AuthNickDataGridViewTextBoxColumn.HeaderText = "Author (nick)"
        Me.AuthNickDataGridViewTextBoxColumn.Name = "AuthNickDataGridViewTextBoxColumn"
        Me.AuthNickDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DictionaryBindingSource
        '
        Me.DictionaryBindingSource.DataMember = "Dictionary"
        Me.DictionaryBindingSource.DataSource = Me.MidaRelData
        '
        'MidaRelData
        '
        Me.MidaRelData.DataSetName = "MidaRelData"
        Me.MidaRelData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblWish
        '
        Me.lblWish.AutoSize = True
        Me.lblWish.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblWish.Location = New System.Drawing.Point(0, 134)
        Me.lblWish.Name = "lblWish"
        Me.lblWish.Size = New System.Drawing.Size(74, 13)
        Me.lblWish.TabIndex = 2
        Me.lblWish.Text = "Do you wish..."
        '
        'tlpChoice
        '
        Me.tlpChoice.ColumnCount = 2
        Me.tlpChoice.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpChoice.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpChoice.Controls.Add(Me.cmdAddDifferent, 0, 0)
        Me.tlpChoice.Controls.Add(Me.flpDifferent, 1, 0)
        Me.tlpChoice.Controls.Add(Me.cmdCancel, 0, 1)
        Me.tlpChoice.Controls.Add(Me.lblNotice, 1, 1)
        Me.tlpChoice.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tlpChoice.Location = New System.Drawing.Point(0, 147)
        Me.tlpChoice.Name = "tlpChoice"
        Me.tlpChoice.RowCount = 2
        Me.tlpChoice.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpChoice.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpChoice.Size = New System.Drawing.Size(551, 100)
        Me.tlpChoice.TabIndex = 3
        '
        'cmdAddDifferent
        '
        Me.cmdAddDifferent.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmdAddDifferent.AutoSize = True
        Me.cmdAddDifferent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdAddDifferent.Location = New System.Drawing.Point(3, 17)
        Me.cmdAddDifferent.Name = "cmdAddDifferent"
        Me.cmdAddDifferent.Size = New System.Drawing.Size(204, 23)
        Me.cmdAddDifferent.TabIndex = 0
        Me.cmdAddDifferent.Text = "Add new dictionary with &different names"
        Me.cmdAddDifferent.UseVisualStyleBackColor = True
        '
        'flpDifferent
        '
        Me.flpDifferent.AutoSize = True
        Me.flpDifferent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpDifferent.Controls.Add(Me.lblLng1)
        Me.flpDifferent.Controls.Add(Me.txtLng1)
        Me.flpDifferent.Controls.Add(Me.lblLng2)
        Me.flpDifferent.Controls.Add(Me.txtLng2)
        Me.flpDifferent.Controls.Add(Me.lblE)
        Me.flpDifferent.Controls.Add(Me.txtE)
        Me.flpDifferent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpDifferent.Location = New System.Drawing.Point(213, 3)
        Me.flpDifferent.Name = "flpDifferent"
        Me.flpDifferent.Size = New System.Drawing.Size(335, 52)
        Me.flpDifferent.TabIndex = 1
        '
        'lblLng1
        '
        Me.lblLng1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblLng1.AutoSize = True
        Me.lblLng1.Location = New System.Drawing.Point(3, 6)
        Me.lblLng1.Name = "lblLng1"
        Me.lblLng1.Size = New System.Drawing.Size(72, 13)
        Me.lblLng1.TabIndex = 0
        Me.lblLng1.Text = "In language 1"
        '
        'txtLng1
        '
        Me.txtLng1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtLng1.Location = New System.Drawing.Point(81, 3)
        Me.txtLng1.Name = "txtLng1"
        Me.txtLng1.Size = New System.Drawing.Size(100, 20)
        Me.txtLng1.TabIndex = 1
        '
        'lblLng2
        '
        Me.lblLng2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblLng2.AutoSize = True
        Me.lblLng2.Location = New System.Drawing.Point(187, 6)
        Me.lblLng2.Name = "lblLng2"
        Me.lblLng2.Size = New System.Drawing.Size(72, 13)
        Me.lblLng2.TabIndex = 2
        Me.lblLng2.Text = "In language 2"
        '
        'txtLng2
        '
        Me.txtLng2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtLng2.Location = New System.Drawing.Point(3, 29)
        Me.txtLng2.Name = "txtLng2"
        Me.txtLng2.Size = New System.Drawing.Size(100, 20)
        Me.txtLng2.TabIndex = 3
        '
        'lblE
        '
        Me.lblE.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblE.AutoSize = True
        Me.lblE.Location = New System.Drawing.Point(109, 32)
        Me.lblE.Name = "lblE"
        Me.lblE.Size = New System.Drawing.Size(53, 13)
        Me.lblE.TabIndex = 4
        Me.lblE.Text = "In English"
        '
        'txtE
        '
        Me.txtE.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtE.Location = New System.Drawing.Point(168, 29)
        Me.txtE.Name = "txtE"
        Me.txtE.Size = New System.Drawing.Size(100, 20)
        Me.txtE.TabIndex = 5
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmdCancel.Location = New System.Drawing.Point(3, 67)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "&Cancel add"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'lblNotice
        '
        Me.lblNotice.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblNotice.AutoSize = True
        Me.lblNotice.Location = New System.Drawing.Point(213, 66)
        Me.lblNotice.Name = "lblNotice"
        Me.lblNotice.Size = New System.Drawing.Size(321, 26)
        Me.lblNotice.TabIndex = 3
        Me.lblNotice.Text = "You can go to dictionary management and either delete or rename existing dictionar" & _
            "y and try import again."
        '
        'TaDictionary
        '
        Me.TaDictionary.ClearBeforeFill = True
        '
        'frmDictionaryExists
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 247)
        Me.Controls.Add(Me.dgwPrev)
        Me.Controls.Add(Me.lblWish)
        Me.Controls.Add(Me.tlpChoice)
        Me.Controls.Add(Me.lblConflictI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDictionaryExists"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Dictionary name confilct"
        CType(Me.dgwPrev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DictionaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MidaRelData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpChoice.ResumeLayout(False)
        Me.tlpChoice.PerformLayout()
        Me.flpDifferent.ResumeLayout(False)
        Me.flpDifferent.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MidaRelData As MidaRel.MidaRelData
    Friend WithEvents DictionaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaDictionary As MidaRel.MidaRelDataTableAdapters.taDictionary
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrimaryDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Lang1CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lang2CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents English1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents English2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Native1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Native2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Other1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Other2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VersionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AuthNickDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

#End Region

End Class
End Namespace
