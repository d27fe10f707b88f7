' Lists the existing dictionaries in a grid and lets the user enter three new names, which the
' caller reads through Lang1, Lang2 and LangE once the dialog returns OK.
Imports MidaRel.MidaRelData

Namespace ImportExport

Public Class frmDictionaryExists
    Public Sub New(ByVal Dics As DictionaryDataTable)


        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Table = Dics
        dgwPrev.DataSource = Table
        ' The boxes start from the first row's names, so the table must hold at least one row.
        With Table(0)
            txtE.Text = .NameE
            txtLng1.Text = .Name1
            txtLng2.Text = .Name2
        End With
        ' Cancel is the default, so closing the form any other way reports Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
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

    Private Table As DictionaryDataTable

    Private Sub cmdAddDifferent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDifferent.Click
        For Each d As DictionaryRow In Table
            ' Any single name matching any row, or any blank box, rejects the input.
            If d.Name1 = txtLng1.Text OrElse d.Name2 = txtLng2.Text OrElse d.NameE = txtE.Text OrElse _
                    (txtE.Text = "" OrElse txtLng1.Text = "" OrElse txtLng2.Text = "") Then
                MsgBox(My.Resources.YouMustProvideUniqueNames, MsgBoxStyle.Exclamation, My.Resources.Error_)
                Return
            End If
        Next
        ' Setting OK closes a modal ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
End Namespace
