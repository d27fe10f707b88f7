' Adds simple search, translation and relation overloads to the word table adapter, each
' forwarding to a wider overload of the same name that takes every value twice. The search methods
' turn Search and Mode into LIKE patterns and lowercase both language arguments before forwarding.
' The Fill variants load a caller's table and return the forwarded count, while the Get variants
' return a new table.
Namespace MidaRelDataTableAdapters
    Partial Public Class taWord

        <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, False)> _
Public Overloads Function FillBySearch(ByVal dataTable As MidaRelData.WordDataTable,ByVal FromLng As String,ByVal ToLng As String,ByVal Search As String,ByVal Mode As SearchMode) As Integer
Dim LK As String
Dim FilterLK As String
' For Search "ab", Begins gives "ab%", Contains gives "%ab%", and Exact or any other value leaves
' "ab" as it is.
Select Case Mode
Case SearchMode.Begins
FilterLK = Search & "%"
Case SearchMode.Contains
FilterLK = "%" & Search & "%"
Case Else
FilterLK = Search
End Select
' LK is always the begins-with pattern, whatever Mode is, and is passed along with the raw term.
LK = Search & "%"
    ' The argument order must match the wider overload's parameters exactly, because each
    ' language, pattern and term fills two of its slots.
    Return FillBySearch(dataTable,FromLng.ToLower, ToLng.ToLower, FilterLK, FromLng.ToLower, ToLng.ToLower, FilterLK, Search, Search, LK, LK)
End Function
Public Enum SearchMode
Exact
Begins
Contains
End Enum
<System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Select, _
    False)> _
Public Overloads Function GetBySearch(ByVal FromLng As String,ByVal ToLng As String,ByVal Search As String,ByVal Mode As SearchMode) As MidaRelData.WordDataTable
Dim LK As String
Dim FilterLK As String
Select Case Mode
Case SearchMode.Begins
FilterLK = Search & "%"
Case SearchMode.Contains
FilterLK = "%" & Search & "%"
Case Else
FilterLK = Search
End Select
LK = Search & "%"
    ' Builds the same arguments as FillBySearch, but returns a new table.
    Return GetBySearch(FromLng.ToLower, ToLng.ToLower, FilterLK, FromLng.ToLower, ToLng.ToLower, FilterLK, Search, Search, LK, LK)
End Function

''' <summary>
''' As GetBySearch, but matches and ranks the words by their Latin form.
''' </summary>
<System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Select, False)> _
Public Overloads Function GetBySearchLatin(ByVal FromLng As String, ByVal ToLng As String, ByVal Search As String, ByVal Mode As SearchMode) As MidaRelData.WordDataTable
    Dim FilterLK As String = Search
    ' These two Ifs pick the same patterns as the Select Case above, with Exact keeping the raw
    ' term.
    If Mode = SearchMode.Begins Then FilterLK = Search & "%"
    If Mode = SearchMode.Contains Then FilterLK = "%" & Search & "%"
    Return GetBySearchLatin(FromLng.ToLower, ToLng.ToLower, FilterLK, FromLng.ToLower, ToLng.ToLower, FilterLK, Search, Search, Search & "%", Search & "%")
End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)> _
    Public Overloads Function FillByWordTranslations(ByVal DataTable As MidaRelData.WordDataTable, ByVal Src As Integer, ByVal TargLang As Byte) As Integer
        Return Me.FillByWordTranslations(DataTable, Src, TargLang, Src, TargLang)
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Select, false)> _
    Public Overloads Function GetWordTranslations(ByVal Src As Integer, ByVal TargLang As Byte) As DataTable
        Return Me.GetWordTranslations(Src, TargLang, Src, TargLang)
    End Function

    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)> _
    Public Overloads Function FillByRelations(ByVal DataTable As MidaRelData.WordDataTable, ByVal Src As Integer, ByVal Type As ImportExport.enmRelation, Optional ByVal Back As Boolean = False) As Integer
        ' CByte throws OverflowException for a relation value outside 0 to 255.
        Return Me.FillByRelations(DataTable, CByte(Type), Src, Src, Back, Back)
    End Function
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Select, false)> _
    Public Overloads Function GetRelations(ByVal Src As Integer, ByVal Type As ImportExport.enmRelation, Optional ByVal Back As Boolean = false) As MidaRelData.WordDataTable
        Return Me.GetRelations(CByte(Type), Src, Src, Back, Back)
    End Function

    End Class
End Namespace
