Option Strict Off
Option Explicit On

Namespace MidaRelDataTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDes"& _
        "igner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class taWord
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As System.Data.SqlServerCe.SqlCeConnection
        
        Private _commandCollection() As System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlServerCe.SqlCeDataAdapter
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Word"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Dic", "Dic")
            tableMapping.ColumnMappings.Add("Lang", "Lang")
            tableMapping.ColumnMappings.Add("Native", "Native")
            tableMapping.ColumnMappings.Add("Latin", "Latin")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("Note", "Note")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Word"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ID = @original_ID)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@original_ID"
            param.DbType = System.Data.DbType.Int32
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Word"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (Dic, Lang, Native, Latin, Type, Note)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES"& _
                "     (@Dic, @Lang, @Native, @Latin, @Type, @Note)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Dic"
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "Dic"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Lang"
            param.DbType = System.Data.DbType.Int32
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "Lang"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Native"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Latin"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Latin"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Type"
            param.DbType = System.Data.DbType.Int32
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "Type"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Note"
            param.Size = 4000
            param.IsNullable = true
            param.SourceColumn = "Note"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE    Word"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              Dic = @Dic, Lang = @Lang, Native = @Nativ"& _
                "e, Latin = @Latin, Type = @Type, Note = @Note"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _
                "  (ID = @original_ID)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Dic"
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "Dic"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Lang"
            param.DbType = System.Data.DbType.Int32
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "Lang"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Native"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Latin"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Latin"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Type"
            param.DbType = System.Data.DbType.Int32
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "Type"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Note"
            param.Size = 4000
            param.IsNullable = true
            param.SourceColumn = "Note"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@original_ID"
            param.DbType = System.Data.DbType.Int32
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlServerCe.SqlCeConnection
            Me._connection.ConnectionString = My.MySettings.Default.ConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlServerCe.SqlCeCommand(3) {}
            Me._commandCollection(0) = New System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [ID], [Dic], [Lang], [Native], [Latin], [Type], [Note] FROM [Word]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     Word.ID, Word.Dic, Word.Lang, Word.Native, Word.Latin, Word.Type"& _
                ", Word.Note"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Word INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _
                "   Relation ON Word.ID = CASE WHEN @Back1 = 1 THEN Relation."&Global.Microsoft.VisualBasic.ChrW(91)&"From"&Global.Microsoft.VisualBasic.ChrW(93)&" ELSE Rela"& _
                "tion."&Global.Microsoft.VisualBasic.ChrW(91)&"To"&Global.Microsoft.VisualBasic.ChrW(93)&" END"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Relation.Type"& _
                " = @Type) AND (CASE WHEN @Back2 = 1 THEN Relation."&Global.Microsoft.VisualBasic.ChrW(91)&"To"&Global.Microsoft.VisualBasic.ChrW(93)&" ELSE Relation."&Global.Microsoft.VisualBasic.ChrW(91)&"From"&Global.Microsoft.VisualBasic.ChrW(93)&" E"& _
                "ND = @Src) AND (Word.ID <> @Src2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Word.Native"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Type"
            param.DbType = System.Data.DbType.Byte
            param.Size = 1
            param.IsNullable = true
            Me._commandCollection(1).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Src"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = true
            Me._commandCollection(1).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Src2"
            param.DbType = System.Data.DbType.Int32
            param.Size = 8
            param.IsNullable = true
            Me._commandCollection(1).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Back1"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = Nothing
            Me._commandCollection(1).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Back2"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = Nothing
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     Word.ID, Word.Dic, Word.Lang, Word.Native, Word.Latin, Word.Type"& _
                ", Word.Note, CASE WHEN Lower(Native) = Lower(@Compare) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _
                "           THEN 2 WHEN Native LIKE @Compareb THEN 1 ELSE 0 END AS Rank"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Dictionary INNER JO"& _
                "IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Word ON Dictionary.ID = Word.Dic"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     ("& _
                "Dictionary.Lang1Code = @FromLng) AND (Dictionary.Lang2Code = @ToLng)"& _
                " AND (Word.Native LIKE @Search) AND (Word.Lang = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT     Word_1."& _
                "ID, Word_1.Dic, Word_1.Lang, Word_1.Native, Word_1.Latin, Word_1.Typ"& _
                "e, Word_1.Note, CASE WHEN Lower(Native) = Lower(@Compare2) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _
                "           THEN 2 WHEN Native LIKE @Compareb2 THEN 1 ELSE 0 E"& _
                "ND AS Rank"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Dictionary Dictionary_1 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _
                "                  Word Word_1 ON Dictionary_1.ID = Word_1.Dic"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Dictionary_1.Lang2Code = "& _
                "@FromLng2) AND (Dictionary_1.Lang1Code = @ToLng2) AND (Word_1.Native"& _
                " LIKE @Search2) AND (Word_1.Lang = 2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Rank DESC, Word.Native"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@FromLng"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ToLng"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Search"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@FromLng2"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ToLng2"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Search2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Compare"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Compare2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Compareb"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Compareb2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     Word.ID, Word.Dic, Word.Lang, Word.Native, Word.Latin, Word.Type"& _
                ", Word.Note"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Word INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _
                "   Translation ON Translation.W1 = @Src1 AND Translation.W2 = Word.I"& _
                "D AND Word.Lang = @Lng1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT     Word_1.ID, Word_1.Dic, Word_1.Lang,"& _
                " Word_1.Native, Word_1.Latin, Word_1.Type, Word_1.Note"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Wo"& _
                "rd Word_1 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Translation Translation_1 ON "& _
                "Translation_1.W2 = @Src2 AND Translation_1.W1 = Word_1.ID AND Word_"& _
                "1.Lang = @Lng2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Word.Native"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Src1"
            param.DbType = System.Data.DbType.Int32
            param.Size = 8
            param.IsNullable = true
            Me._commandCollection(3).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Lng1"
            param.DbType = System.Data.DbType.Byte
            param.Size = 1
            param.IsNullable = true
            Me._commandCollection(3).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Src2"
            param.DbType = System.Data.DbType.Int32
            param.Size = 8
            param.IsNullable = true
            Me._commandCollection(3).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Lng2"
            param.DbType = System.Data.DbType.Byte
            param.Size = 1
            param.IsNullable = true
            Me._commandCollection(3).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As MidaRelData.WordDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As MidaRelData.WordDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MidaRelData.WordDataTable = New MidaRelData.WordDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Private Overloads Function FillByRelations(ByVal dataTable As MidaRelData.WordDataTable, ByVal Type As Byte, ByVal Src As Integer, ByVal Src2 As Integer, ByVal Back1 As Boolean, ByVal Back2 As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Type,Byte)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Src,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Src2,Integer)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Back1,Boolean)
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(Back2,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Private Overloads Function GetRelations(ByVal Type As Byte, ByVal Src As Integer, ByVal Src2 As Integer, ByVal Back1 As Boolean, ByVal Back2 As Boolean) As MidaRelData.WordDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Type,Byte)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Src,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Src2,Integer)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Back1,Boolean)
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(Back2,Boolean)
            Dim dataTable As MidaRelData.WordDataTable = New MidaRelData.WordDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Private Overloads Function FillBySearch(ByVal dataTable As MidaRelData.WordDataTable, ByVal FromLng As String, ByVal ToLng As String, ByVal Search As String, ByVal FromLng2 As String, ByVal ToLng2 As String, ByVal Search2 As String, ByVal Compare As String, ByVal Compare2 As String, ByVal Compareb As String, ByVal Compareb2 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (FromLng Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FromLng")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FromLng,String)
            End If
            If (ToLng Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ToLng")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ToLng,String)
            End If
            If (Search Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Search")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Search,String)
            End If
            If (FromLng2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FromLng2")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(FromLng2,String)
            End If
            If (ToLng2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ToLng2")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(ToLng2,String)
            End If
            If (Search2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Search2")
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(Search2,String)
            End If
            If (Compare Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Compare")
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(Compare,String)
            End If
            If (Compare2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Compare2")
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(Compare2,String)
            End If
            If (Compareb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Compareb")
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(Compareb,String)
            End If
            If (Compareb2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Compareb2")
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(Compareb2,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Private Overloads Function GetBySearch(ByVal FromLng As String, ByVal ToLng As String, ByVal Search As String, ByVal FromLng2 As String, ByVal ToLng2 As String, ByVal Search2 As String, ByVal Compare As String, ByVal Compare2 As String, ByVal Compareb As String, ByVal Compareb2 As String) As MidaRelData.WordDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (FromLng Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FromLng")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FromLng,String)
            End If
            If (ToLng Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ToLng")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ToLng,String)
            End If
            If (Search Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Search")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Search,String)
            End If
            If (FromLng2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FromLng2")
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(FromLng2,String)
            End If
            If (ToLng2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ToLng2")
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(ToLng2,String)
            End If
            If (Search2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Search2")
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(Search2,String)
            End If
            If (Compare Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Compare")
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(Compare,String)
            End If
            If (Compare2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Compare2")
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(Compare2,String)
            End If
            If (Compareb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Compareb")
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(Compareb,String)
            End If
            If (Compareb2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Compareb2")
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(Compareb2,String)
            End If
            Dim dataTable As MidaRelData.WordDataTable = New MidaRelData.WordDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Private Overloads Function FillByWordTranslations(ByVal dataTable As MidaRelData.WordDataTable, ByVal Src1 As Integer, ByVal Lng1 As Byte, ByVal Src2 As Integer, ByVal Lng2 As Byte) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Src1,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Lng1,Byte)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Src2,Integer)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Lng2,Byte)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Private Overloads Function GetWordTranslations(ByVal Src1 As Integer, ByVal Lng1 As Byte, ByVal Src2 As Integer, ByVal Lng2 As Byte) As MidaRelData.WordDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Src1,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Lng1,Byte)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Src2,Integer)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Lng2,Byte)
            Dim dataTable As MidaRelData.WordDataTable = New MidaRelData.WordDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As MidaRelData.WordDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As MidaRelData) As Integer
            Return Me.Adapter.Update(dataSet, "Word")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal original_ID As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(original_ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert(ByVal Dic As Integer, ByVal Lang As Integer, ByVal Native As String, ByVal Latin As String, ByVal Type As Global.System.Nullable(Of Integer), ByVal Note As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Dic,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Lang,Integer)
            If (Native Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Native")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Native,String)
            End If
            If (Latin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Latin,String)
            End If
            If (Type.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Type.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Note,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update(ByVal Dic As Integer, ByVal Lang As Integer, ByVal Native As String, ByVal Latin As String, ByVal Type As Global.System.Nullable(Of Integer), ByVal Note As String, ByVal original_ID As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Dic,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Lang,Integer)
            If (Native Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Native")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Native,String)
            End If
            If (Latin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Latin,String)
            End If
            If (Type.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Type.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Note,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(original_ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
