' Shows existing dictionary rows in a grid and collects three new names, which the caller reads
' through Lang1, Lang2 and LangE once the form returns OK.
Imports MidaRel.MidaRelData
Namespace ImportExport
Public Class frmDictionaryExists

    Private Table As DictionaryDataTable
    Public Sub New(ByVal Dics As DictionaryDataTable)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Table = Dics
        dgwPrev.DataSource = Table
        ' Only the first row seeds the text boxes, so the table must hold at least one row.
        With Table(0)
            txtE.Text = .NameE
            txtLng1.Text = .Name1
            txtLng2.Text = .Name2

        End With

        ' Cancel is the default, so closing the form reports no new names.
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Public ReadOnly Property Lang1() As String
        Get
            Return txtLng1.Text
        End Get
    End Property

    Public ReadOnly Property Lang2() As String
        Get
            Return txtLng2.Text
        End Get
    End Property

    Public ReadOnly Property LangE() As String
        Get
            Return txtE.Text
        End Get
    End Property

    Private Sub cmdAddDifferent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDifferent.Click
        ' Each name is compared only with its own column, so a clash in any single column rejects
        ' the entry, as does any blank box.
        For Each dr As MidaRelData.DictionaryRow In Table
            If dr.Name1 = txtLng1.Text OrElse dr.Name2 = txtLng2.Text OrElse dr.NameE = txtE.Text OrElse txtE.Text = "" OrElse txtLng1.Text = "" OrElse txtLng2.Text = "" Then
                MsgBox(My.Resources.YouMustProvideUniqueNames, MsgBoxStyle.Exclamation, My.Resources.Error_)
                Exit Sub
            End If
        Next
        ' On a modally shown form, setting OK also closes it.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
End Namespace
