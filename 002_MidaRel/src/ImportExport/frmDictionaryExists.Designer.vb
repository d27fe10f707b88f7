Namespace ImportExport
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDictionaryExists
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDictionaryExists))
        Me.lblConflictI = New System.Windows.Forms.Label
        Me.dgwPrev = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Name1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Name2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrimaryDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Lang1CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Lang2CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.English1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.English2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Native1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Native2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Other1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Other2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VersionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AuthNickDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DictionaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MidaRelData = New MidaRel.MidaRelData
        Me.lblWish = New System.Windows.Forms.Label
        Me.tlpChoice = New System.Windows.Forms.TableLayoutPanel
        Me.cmdAddDifferent = New System.Windows.Forms.Button
        Me.flpDifferent = New System.Windows.Forms.FlowLayoutPanel
        Me.lblLng1 = New System.Windows.Forms.Label
        Me.txtLng1 = New System.Windows.Forms.TextBox
        Me.lblLng2 = New System.Windows.Forms.Label
        Me.txtLng2 = New System.Windows.Forms.TextBox
        Me.lblE = New System.Windows.Forms.Label
        Me.txtE = New System.Windows.Forms.TextBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblNotice = New System.Windows.Forms.Label
        Me.TaDictionary = New MidaRel.MidaRelDataTableAdapters.taDictionary
        CType(Me.dgwPrev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DictionaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MidaRelData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpChoice.SuspendLayout()
        Me.flpDifferent.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblConflictI
        '
        Me.lblConflictI.AccessibleDescription = Nothing
        Me.lblConflictI.AccessibleName = Nothing
        resources.ApplyResources(Me.lblConflictI, "lblConflictI")
        Me.lblConflictI.Font = Nothing
        Me.lblConflictI.Name = "lblConflictI"
        '
        'dgwPrev
        '
        Me.dgwPrev.AccessibleDescription = Nothing
        Me.dgwPrev.AccessibleName = Nothing
        Me.dgwPrev.AllowUserToAddRows = False
        Me.dgwPrev.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.dgwPrev, "dgwPrev")
        Me.dgwPrev.AutoGenerateColumns = False
        Me.dgwPrev.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgwPrev.BackgroundImage = Nothing
        Me.dgwPrev.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwPrev.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.Name1DataGridViewTextBoxColumn, Me.Name2DataGridViewTextBoxColumn, Me.NameEDataGridViewTextBoxColumn, Me.PrimaryDataGridViewCheckBoxColumn, Me.Lang1CodeDataGridViewTextBoxColumn, Me.Lang2CodeDataGridViewTextBoxColumn, Me.English1DataGridViewTextBoxColumn, Me.English2DataGridViewTextBoxColumn, Me.Native1DataGridViewTextBoxColumn, Me.Native2DataGridViewTextBoxColumn, Me.Other1DataGridViewTextBoxColumn, Me.Other2DataGridViewTextBoxColumn, Me.VersionDataGridViewTextBoxColumn, Me.AuthNickDataGridViewTextBoxColumn})
        Me.dgwPrev.DataSource = Me.DictionaryBindingSource
        Me.dgwPrev.Font = Nothing
        Me.dgwPrev.Name = "dgwPrev"
        Me.dgwPrev.ReadOnly = True
        Me.dgwPrev.RowHeadersVisible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Name1DataGridViewTextBoxColumn
        '
        Me.Name1DataGridViewTextBoxColumn.DataPropertyName = "Name1"
        resources.ApplyResources(Me.Name1DataGridViewTextBoxColumn, "Name1DataGridViewTextBoxColumn")
        Me.Name1DataGridViewTextBoxColumn.Name = "Name1DataGridViewTextBoxColumn"
        Me.Name1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Name2DataGridViewTextBoxColumn
        '
        Me.Name2DataGridViewTextBoxColumn.DataPropertyName = "Name2"
        resources.ApplyResources(Me.Name2DataGridViewTextBoxColumn, "Name2DataGridViewTextBoxColumn")
        Me.Name2DataGridViewTextBoxColumn.Name = "Name2DataGridViewTextBoxColumn"
        Me.Name2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'NameEDataGridViewTextBoxColumn
        '
        Me.NameEDataGridViewTextBoxColumn.DataPropertyName = "NameE"
        resources.ApplyResources(Me.NameEDataGridViewTextBoxColumn, "NameEDataGridViewTextBoxColumn")
        Me.NameEDataGridViewTextBoxColumn.Name = "NameEDataGridViewTextBoxColumn"
        Me.NameEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrimaryDataGridViewCheckBoxColumn
        '
        Me.PrimaryDataGridViewCheckBoxColumn.DataPropertyName = "Primary"
        resources.ApplyResources(Me.PrimaryDataGridViewCheckBoxColumn, "PrimaryDataGridViewCheckBoxColumn")
        Me.PrimaryDataGridViewCheckBoxColumn.Name = "PrimaryDataGridViewCheckBoxColumn"
        Me.PrimaryDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'Lang1CodeDataGridViewTextBoxColumn
        '
        Me.Lang1CodeDataGridViewTextBoxColumn.DataPropertyName = "Lang1Code"
        resources.ApplyResources(Me.Lang1CodeDataGridViewTextBoxColumn, "Lang1CodeDataGridViewTextBoxColumn")
        Me.Lang1CodeDataGridViewTextBoxColumn.Name = "Lang1CodeDataGridViewTextBoxColumn"
        Me.Lang1CodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Lang2CodeDataGridViewTextBoxColumn
        '
        Me.Lang2CodeDataGridViewTextBoxColumn.DataPropertyName = "Lang2Code"
        resources.ApplyResources(Me.Lang2CodeDataGridViewTextBoxColumn, "Lang2CodeDataGridViewTextBoxColumn")
        Me.Lang2CodeDataGridViewTextBoxColumn.Name = "Lang2CodeDataGridViewTextBoxColumn"
        Me.Lang2CodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'English1DataGridViewTextBoxColumn
        '
        Me.English1DataGridViewTextBoxColumn.DataPropertyName = "English1"
        resources.ApplyResources(Me.English1DataGridViewTextBoxColumn, "English1DataGridViewTextBoxColumn")
        Me.English1DataGridViewTextBoxColumn.Name = "English1DataGridViewTextBoxColumn"
        Me.English1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'English2DataGridViewTextBoxColumn
        '
        Me.English2DataGridViewTextBoxColumn.DataPropertyName = "English2"
        resources.ApplyResources(Me.English2DataGridViewTextBoxColumn, "English2DataGridViewTextBoxColumn")
        Me.English2DataGridViewTextBoxColumn.Name = "English2DataGridViewTextBoxColumn"
        Me.English2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Native1DataGridViewTextBoxColumn
        '
        Me.Native1DataGridViewTextBoxColumn.DataPropertyName = "Native1"
        resources.ApplyResources(Me.Native1DataGridViewTextBoxColumn, "Native1DataGridViewTextBoxColumn")
        Me.Native1DataGridViewTextBoxColumn.Name = "Native1DataGridViewTextBoxColumn"
        Me.Native1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Native2DataGridViewTextBoxColumn
        '
        Me.Native2DataGridViewTextBoxColumn.DataPropertyName = "Native2"
        resources.ApplyResources(Me.Native2DataGridViewTextBoxColumn, "Native2DataGridViewTextBoxColumn")
        Me.Native2DataGridViewTextBoxColumn.Name = "Native2DataGridViewTextBoxColumn"
        Me.Native2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Other1DataGridViewTextBoxColumn
        '
        Me.Other1DataGridViewTextBoxColumn.DataPropertyName = "Other1"
        resources.ApplyResources(Me.Other1DataGridViewTextBoxColumn, "Other1DataGridViewTextBoxColumn")
        Me.Other1DataGridViewTextBoxColumn.Name = "Other1DataGridViewTextBoxColumn"
        Me.Other1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Other2DataGridViewTextBoxColumn
        '
        Me.Other2DataGridViewTextBoxColumn.DataPropertyName = "Other2"
        resources.ApplyResources(Me.Other2DataGridViewTextBoxColumn, "Other2DataGridViewTextBoxColumn")
        Me.Other2DataGridViewTextBoxColumn.Name = "Other2DataGridViewTextBoxColumn"
        Me.Other2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'VersionDataGridViewTextBoxColumn
        '
        Me.VersionDataGridViewTextBoxColumn.DataPropertyName = "Version"
        resources.ApplyResources(Me.VersionDataGridViewTextBoxColumn, "VersionDataGridViewTextBoxColumn")
        Me.VersionDataGridViewTextBoxColumn.Name = "VersionDataGridViewTextBoxColumn"
        Me.VersionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AuthNickDataGridViewTextBoxColumn
        '
        Me.AuthNickDataGridViewTextBoxColumn.DataPropertyName = "AuthNick"
        resources.ApplyResources(Me.AuthNickDataGridViewTextBoxColumn, "AuthNickDataGridViewTextBoxColumn")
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
        Me.lblWish.AccessibleDescription = Nothing
        Me.lblWish.AccessibleName = Nothing
        resources.ApplyResources(Me.lblWish, "lblWish")
        Me.lblWish.Font = Nothing
        Me.lblWish.Name = "lblWish"
        '
        'tlpChoice
        '
        Me.tlpChoice.AccessibleDescription = Nothing
        Me.tlpChoice.AccessibleName = Nothing
        resources.ApplyResources(Me.tlpChoice, "tlpChoice")
        Me.tlpChoice.BackgroundImage = Nothing
        Me.tlpChoice.Controls.Add(Me.cmdAddDifferent, 0, 0)
        Me.tlpChoice.Controls.Add(Me.flpDifferent, 1, 0)
        Me.tlpChoice.Controls.Add(Me.cmdCancel, 0, 1)
        Me.tlpChoice.Controls.Add(Me.lblNotice, 1, 1)
        Me.tlpChoice.Font = Nothing
        Me.tlpChoice.Name = "tlpChoice"
        '
        'cmdAddDifferent
        '
        Me.cmdAddDifferent.AccessibleDescription = Nothing
        Me.cmdAddDifferent.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdAddDifferent, "cmdAddDifferent")
        Me.cmdAddDifferent.BackgroundImage = Nothing
        Me.cmdAddDifferent.Font = Nothing
        Me.cmdAddDifferent.Name = "cmdAddDifferent"
        Me.cmdAddDifferent.UseVisualStyleBackColor = True
        '
        'flpDifferent
        '
        Me.flpDifferent.AccessibleDescription = Nothing
        Me.flpDifferent.AccessibleName = Nothing
        resources.ApplyResources(Me.flpDifferent, "flpDifferent")
        Me.flpDifferent.BackgroundImage = Nothing
        Me.flpDifferent.Controls.Add(Me.lblLng1)
        Me.flpDifferent.Controls.Add(Me.txtLng1)
        Me.flpDifferent.Controls.Add(Me.lblLng2)
        Me.flpDifferent.Controls.Add(Me.txtLng2)
        Me.flpDifferent.Controls.Add(Me.lblE)
        Me.flpDifferent.Controls.Add(Me.txtE)
        Me.flpDifferent.Font = Nothing
        Me.flpDifferent.Name = "flpDifferent"
        '
        'lblLng1
        '
        Me.lblLng1.AccessibleDescription = Nothing
        Me.lblLng1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblLng1, "lblLng1")
        Me.lblLng1.Font = Nothing
        Me.lblLng1.Name = "lblLng1"
        '
        'txtLng1
        '
        Me.txtLng1.AccessibleDescription = Nothing
        Me.txtLng1.AccessibleName = Nothing
        resources.ApplyResources(Me.txtLng1, "txtLng1")
        Me.txtLng1.BackgroundImage = Nothing
        Me.txtLng1.Font = Nothing
        Me.txtLng1.Name = "txtLng1"
        '
        'lblLng2
        '
        Me.lblLng2.AccessibleDescription = Nothing
        Me.lblLng2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblLng2, "lblLng2")
        Me.lblLng2.Font = Nothing
        Me.lblLng2.Name = "lblLng2"
        '
        'txtLng2
        '
        Me.txtLng2.AccessibleDescription = Nothing
        Me.txtLng2.AccessibleName = Nothing
        resources.ApplyResources(Me.txtLng2, "txtLng2")
        Me.txtLng2.BackgroundImage = Nothing
        Me.txtLng2.Font = Nothing
        Me.txtLng2.Name = "txtLng2"
        '
        'lblE
        '
        Me.lblE.AccessibleDescription = Nothing
        Me.lblE.AccessibleName = Nothing
        resources.ApplyResources(Me.lblE, "lblE")
        Me.lblE.Font = Nothing
        Me.lblE.Name = "lblE"
        '
        'txtE
        '
        Me.txtE.AccessibleDescription = Nothing
        Me.txtE.AccessibleName = Nothing
        resources.ApplyResources(Me.txtE, "txtE")
        Me.txtE.BackgroundImage = Nothing
        Me.txtE.Font = Nothing
        Me.txtE.Name = "txtE"
        '
        'cmdCancel
        '
        Me.cmdCancel.AccessibleDescription = Nothing
        Me.cmdCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.cmdCancel, "cmdCancel")
        Me.cmdCancel.BackgroundImage = Nothing
        Me.cmdCancel.Font = Nothing
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'lblNotice
        '
        Me.lblNotice.AccessibleDescription = Nothing
        Me.lblNotice.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNotice, "lblNotice")
        Me.lblNotice.Font = Nothing
        Me.lblNotice.Name = "lblNotice"
        '
        'TaDictionary
        '
        Me.TaDictionary.ClearBeforeFill = True
        '
        'frmDictionaryExists
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.dgwPrev)
        Me.Controls.Add(Me.lblWish)
        Me.Controls.Add(Me.tlpChoice)
        Me.Controls.Add(Me.lblConflictI)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDictionaryExists"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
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
End Class
End Namespace
