Imports System.Data.SqlServerCe

''' <summary>
''' The word counts shown in the dictionaries window; the dictionaries themselves are MidaRelData's.
''' </summary>
Public Class dsDicManagement
    Public Class WordsCountRow
        Public Property Words1 As Integer
        Public Property Words2 As Integer
    End Class
End Class

Namespace dsDicManagementTableAdapters
    Public Class taWordsCount
        ''' <summary>
        ''' One row: the number of words of the dictionary in language 1 and in language 2.
        ''' </summary>
        Public Function GetDataByDic(ByVal Dic As Integer) As dsDicManagement.WordsCountRow()
            Using cn As New SqlCeConnection(My.Settings.ConnectionString)
                cn.Open()
                Dim cmd As New SqlCeCommand("SELECT COUNT(CASE WHEN Lang = 1 THEN 1 END), COUNT(CASE WHEN Lang = 2 THEN 1 END) FROM Word WHERE Dic = @Dic", cn)
                cmd.Parameters.Add(New SqlCeParameter("@Dic", Dic))
                Using r As IDataReader = cmd.ExecuteReader()
                    r.Read()
                    Return {New dsDicManagement.WordsCountRow With {.Words1 = r.GetInt32(0), .Words2 = r.GetInt32(1)}}
                End Using
            End Using
        End Function
    End Class
End Namespace
