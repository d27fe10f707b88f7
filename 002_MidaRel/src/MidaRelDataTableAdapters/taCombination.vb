Imports System.Data.SqlServerCe

Namespace MidaRelDataTableAdapters
    ''' <summary>
    ''' The language pairs of the dictionaries in the database, each pair once.
    ''' </summary>
    Public Class taCombination
        Public Function GetData() As MidaRelData.CombinationDataTable
            Dim Table As New MidaRelData.CombinationDataTable
            Dim Adapter As New SqlCeDataAdapter
            Adapter.SelectCommand = New SqlCeCommand("SELECT DISTINCT Lang1Code, Lang2Code FROM Dictionary ORDER BY Lang1Code, Lang2Code", New SqlCeConnection(My.Settings.ConnectionString))
            Adapter.Fill(Table)
            Return Table
        End Function
    End Class
End Namespace
