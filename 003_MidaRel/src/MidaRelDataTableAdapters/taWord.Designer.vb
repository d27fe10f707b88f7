Namespace MidaRelDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class taWord
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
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
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Word"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ID = @original_ID)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@original_ID"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Word"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (Dic, Lang, Native, Latin, Type, Note)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES     (@Dic, @Lang" & _  
                ", @Native, @Latin, @Type, @Note)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Dic"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "Dic"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Lang"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "Lang"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Native"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Latin"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Latin"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Type"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "Type"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Note"
            param.Size = 4000
            param.IsNullable = true
            param.SourceColumn = "Note"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE    Word"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              Dic = @Dic, Lang = @Lang, Native = @Native, Latin = @Latin, Typ"& _  
                "e = @Type, Note = @Note"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ID = @original_ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Dic"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "Dic"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Lang"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "Lang"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Native"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Latin"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Latin"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Type"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "Type"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Note"
            param.Size = 4000
            param.IsNullable = true
            param.SourceColumn = "Note"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@original_ID"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [ID], [Dic], [Lang], [Native], [Latin], [Type], [Note] FROM [Word]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     Word.ID, Word.Dic, Word.Lang, Word.Native, Word.Latin, Word.Type, "& _  
                "Word.Note"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Word INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Relation ON Word."& _  
                "ID = CASE WHEN @Back1 = 1 THEN Relation.[From] ELSE Relation.[To] END"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Relation.Type = @Type) AND (CASE WHEN @Back2 = 1 THEN Re"& _  
                "lation.[To] ELSE Relation.[From] END = @Src) AND (Word.ID <> @Src2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORD"& _  
                "ER BY Word.Native"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Type"
            param.DbType = Global.System.Data.DbType.Byte
            param.Size = 1
            param.IsNullable = true
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Src"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Src2"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.IsNullable = true
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Back1"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = Nothing
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Back2"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = Nothing
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     Word.ID, Word.Dic, Word.Lang, Word.Native, Word.Latin, Word.Type, "& _  
                "Word.Note, CASE WHEN Lower(Native) = Lower(@Compare) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _  
                "THEN 2 WHEN Native LIKE @Compareb THEN 1 ELSE 0 END AS Rank"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _  
                "      Dictionary INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Word ON Dictionary.ID = Word.D"& _  
                "ic"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Dictionary.Lang1Code = @FromLng) AND (Dictionary.L"& _  
                "ang2Code = @ToLng) AND (Word.Native LIKE @Search) AND (Word.Lang = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION"& _  
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT     Word_1.ID, Word_1.Dic, Word_1.Lang, Word_1.Native, Wo"& _  
                "rd_1.Latin, Word_1.Type, Word_1.Note, CASE WHEN Lower(Native) = Lower(@Compare2) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _  
                "   THEN 2 WHEN Native LIKE @Compareb2 THEN 1 ELSE 0 END AS Rank"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _  
                "      Dictionary Dictionary_1 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _  
                "                      Word Word_1 ON Dictionary_1.ID = Word_1.Dic"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Dictionary_1.Lang2Code = @FromLng2)"& _  
                " AND (Dictionary_1.Lang1Code = @ToLng2) AND (Word_1.Native LIKE @Search2) AND "& _  
                "(Word_1.Lang = 2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Rank DESC, Word.Native"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@FromLng"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@ToLng"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Search"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@FromLng2"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@ToLng2"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Search2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Compare"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Compare2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Compareb"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Compareb2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                SELECT     Word.ID, Word.Dic, Word.Lang"& _  
                ", Word.Native, Word.Latin, Word.Type, Word.Note, CASE WHEN Lower(Latin) = Lower("& _  
                "@Compare)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                THEN 2 WHEN Latin LIKE @Compa"& _  
                "reb THEN 1 ELSE 0 END AS Rank"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                FROM "& _  
                "        Dictionary INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                Word"& _  
                " ON Dictionary.ID = Word.Dic"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                WHERE   "& _  
                "  (Dictionary.Lang1Code = @FromLng) AND (Dictionary.Lang2Code = @ToLng) AND (Word."& _  
                "Latin LIKE @Search) AND (Word.Lang = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _  
                "                      UNION"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               "& _  
                " SELECT     Word_1.ID, Word_1.Dic, Word_1.Lang, Word_1.Native, Word_1."& _  
                "Latin, Word_1.Type, Word_1.Note, CASE WHEN Lower(Latin) = Lower(@Compare2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                THEN"& _  
                " 2 WHEN Latin LIKE @Compareb2 THEN 1 ELSE 0 END AS Rank"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _  
                "                     FROM         Dictionary Dictionary_1 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _  
                "                           Word Word_1 ON Dictionary_1.ID = Word_1.Dic"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                WHERE   "& _  
                "  (Dictionary_1.Lang2Code = @FromLng2) AND (Dictionary_1.Lang1Code = @ToLng2) AND"& _  
                " (Word_1.Latin LIKE @Search2) AND (Word_1.Lang = 2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _  
                "                        ORDER BY Rank DESC, Word.Latin"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _  
                "                        "
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@FromLng"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@ToLng"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Search"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@FromLng2"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@ToLng2"
            param.Size = 3
            param.IsNullable = true
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Search2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Compare"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Compare2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Compareb"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Compareb2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     Word.ID, Word.Dic, Word.Lang, Word.Native, Word.Latin, Word.Type, "& _  
                "Word.Note"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Word INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Translat"& _  
                "ion ON Translation.W1 = @Src1 AND Translation.W2 = Word.ID AND Word.Lang = @Lng"& _  
                "1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT     Word_1.ID, Word_1.Dic, Word_1"& _  
                ".Lang, Word_1.Native, Word_1.Latin, Word_1.Type, Word_1.Note"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Word Word_1 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      T"& _  
                "ranslation Translation_1 ON Translation_1.W2 = @Src2 AND Translation_1.W1 = Word"& _  
                "_1.ID AND Word_1.Lang = @Lng2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Word.Native"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Src1"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.IsNullable = true
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Lng1"
            param.DbType = Global.System.Data.DbType.Byte
            param.Size = 1
            param.IsNullable = true
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Src2"
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 8
            param.IsNullable = true
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Lng2"
            param.DbType = Global.System.Data.DbType.Byte
            param.Size = 1
            param.IsNullable = true
            Me._commandCollection(4).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As MidaRelData.WordDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As MidaRelData.WordDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MidaRelData.WordDataTable = New MidaRelData.WordDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Private Overloads Function GetRelations(ByVal Type As Byte, ByVal Src As Integer, ByVal Src2 As Integer, ByVal Back1 As Boolean, ByVal Back2 As Boolean) As MidaRelData.WordDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Type,Byte)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Src,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Src2,Integer)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Back1,Boolean)
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(Back2,Boolean)
            Dim dataTable As MidaRelData.WordDataTable = New MidaRelData.WordDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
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
            Dim dataTable As MidaRelData.WordDataTable = New MidaRelData.WordDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Private Overloads Function FillBySearchLatin(ByVal dataTable As MidaRelData.WordDataTable, ByVal FromLng As String, ByVal ToLng As String, ByVal Search As String, ByVal FromLng2 As String, ByVal ToLng2 As String, ByVal Search2 As String, ByVal Compare As String, ByVal Compare2 As String, ByVal Compareb As String, ByVal Compareb2 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Private Overloads Function GetBySearchLatin(ByVal FromLng As String, ByVal ToLng As String, ByVal Search As String, ByVal FromLng2 As String, ByVal ToLng2 As String, ByVal Search2 As String, ByVal Compare As String, ByVal Compare2 As String, ByVal Compareb As String, ByVal Compareb2 As String) As MidaRelData.WordDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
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
            Dim dataTable As MidaRelData.WordDataTable = New MidaRelData.WordDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Private Overloads Function FillByWordTranslations(ByVal dataTable As MidaRelData.WordDataTable, ByVal Src1 As Integer, ByVal Lng1 As Byte, ByVal Src2 As Integer, ByVal Lng2 As Byte) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Private Overloads Function GetWordTranslations(ByVal Src1 As Integer, ByVal Lng1 As Byte, ByVal Src2 As Integer, ByVal Lng2 As Byte) As MidaRelData.WordDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Src1,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Lng1,Byte)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Src2,Integer)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Lng2,Byte)
            Dim dataTable As MidaRelData.WordDataTable = New MidaRelData.WordDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MidaRelData.WordDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MidaRelData) As Integer
            Return Me.Adapter.Update(dataSet, "Word")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal original_ID As Integer) As Integer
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Dic As Integer, ByVal Lang As Integer, ByVal Native As String, ByVal Latin As String, ByVal Type As Global.System.Nullable(Of Integer), ByVal Note As String) As Integer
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Dic As Integer, ByVal Lang As Integer, ByVal Native As String, ByVal Latin As String, ByVal Type As Global.System.Nullable(Of Integer), ByVal Note As String, ByVal original_ID As Integer) As Integer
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
