Namespace MidaRelDataTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class taDictionary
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
            Me._adapter = New System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Dictionary"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Primary", "Primary")
            tableMapping.ColumnMappings.Add("English1", "English1")
            tableMapping.ColumnMappings.Add("English2", "English2")
            tableMapping.ColumnMappings.Add("Lang1Code", "Lang1Code")
            tableMapping.ColumnMappings.Add("Lang2Code", "Lang2Code")
            tableMapping.ColumnMappings.Add("Native1", "Native1")
            tableMapping.ColumnMappings.Add("Native2", "Native2")
            tableMapping.ColumnMappings.Add("Other1", "Other1")
            tableMapping.ColumnMappings.Add("Other2", "Other2")
            tableMapping.ColumnMappings.Add("Name1", "Name1")
            tableMapping.ColumnMappings.Add("Name2", "Name2")
            tableMapping.ColumnMappings.Add("NameE", "NameE")
            tableMapping.ColumnMappings.Add("Version", "Version")
            tableMapping.ColumnMappings.Add("ICO", "ICO")
            tableMapping.ColumnMappings.Add("Date", "Date")
            tableMapping.ColumnMappings.Add("PriICO1", "PriICO1")
            tableMapping.ColumnMappings.Add("PriICO2", "PriICO2")
            tableMapping.ColumnMappings.Add("AuthNick", "AuthNick")
            tableMapping.ColumnMappings.Add("AuthFirstN", "AuthFirstN")
            tableMapping.ColumnMappings.Add("AuthLastN", "AuthLastN")
            tableMapping.ColumnMappings.Add("AuthEMail", "AuthEMail")
            tableMapping.ColumnMappings.Add("AuthWWW", "AuthWWW")
            tableMapping.ColumnMappings.Add("AuthNote", "AuthNote")
            tableMapping.ColumnMappings.Add("OrigNick", "OrigNick")
            tableMapping.ColumnMappings.Add("OrigFirstN", "OrigFirstN")
            tableMapping.ColumnMappings.Add("OrigLastN", "OrigLastN")
            tableMapping.ColumnMappings.Add("OrigEMail", "OrigEMail")
            tableMapping.ColumnMappings.Add("OrigWWW", "OrigWWW")
            tableMapping.ColumnMappings.Add("OrigSource", "OrigSource")
            tableMapping.ColumnMappings.Add("OrigNote", "OrigNote")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Dictionary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ID = @original_ID)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@original_ID"
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Dictionary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ([Primary], English1, English2, Lang1Code, Lang2Code, N"& _ 
                "ative1, Native2, Other1, Other2, Name1, Name2, NameE, Version, ICO, [Date], PriIC"& _ 
                "O1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      PriICO2, AuthNick, AuthFirstN, AuthLastN, AuthEMail"& _ 
                ", AuthWWW, AuthNote, OrigNick, OrigFirstN, OrigLastN, OrigEMail, OrigWWW, OrigSour"& _ 
                "ce, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      OrigNote)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES     (@Primary, @English1, @English2, @Lang1Code,"& _ 
                " @Lang2Code, @Native1, @Native2, @Other1, @Other2, @Name1, @Name2, @NameE, @Versi"& _ 
                "on, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      @ICO, @Date, @PriICO1, @PriICO2, @AuthNick, @AuthFir"& _ 
                "stN, @AuthLastN, @AuthEMail, @AuthWWW, @AuthNote, @OrigNick, @OrigFirstN, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "      @OrigLastN, @OrigEMail, @OrigWWW, @OrigSource, @OrigNote)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Primary"
            param.DbType = System.Data.DbType.Boolean
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "Primary"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@English1"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "English1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@English2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "English2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Lang1Code"
            param.Size = 3
            param.IsNullable = true
            param.SourceColumn = "Lang1Code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Lang2Code"
            param.Size = 3
            param.IsNullable = true
            param.SourceColumn = "Lang2Code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Native1"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Native2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Other1"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Other1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Other2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Other2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Name1"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Name1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Name2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Name2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@NameE"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "NameE"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Version"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@ICO"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "ICO"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Date"
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Date"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@PriICO1"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "PriICO1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@PriICO2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "PriICO2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthNick"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "AuthNick"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthFirstN"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "AuthFirstN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthLastN"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "AuthLastN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthEMail"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "AuthEMail"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthWWW"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "AuthWWW"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthNote"
            param.Size = 4000
            param.IsNullable = true
            param.SourceColumn = "AuthNote"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigNick"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigNick"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigFirstN"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigFirstN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigLastN"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigLastN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigEMail"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigEMail"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigWWW"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigWWW"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigSource"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigSource"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigNote"
            param.Size = 4000
            param.IsNullable = true
            param.SourceColumn = "OrigNote"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE    Dictionary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              [Primary] = @Primary, English1 = @English1, E"& _ 
                "nglish2 = @English2, Lang1Code = @Lang1Code, Lang2Code = @Lang2Code, Native1 = @"& _ 
                "Native1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Native2 = @Native2, Other1 = @Other1, Other2 = @Oth"& _ 
                "er2, Name1 = @Name1, Name2 = @Name2, NameE = @NameE, Version = @Version, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "      ICO = @ICO, [Date] = @Date, PriICO1 = @PriICO1, PriICO2 = @PriICO2, AuthNick = @"& _ 
                "AuthNick, AuthFirstN = @AuthFirstN, AuthLastN = @AuthLastN, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      AuthEMail"& _ 
                " = @AuthEMail, AuthWWW = @AuthWWW, AuthNote = @AuthNote, OrigNick = @OrigNick, O"& _ 
                "rigFirstN = @OrigFirstN, OrigLastN = @OrigLastN,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       OrigEMail "& _ 
                "= @OrigEMail, OrigWWW = @OrigWWW, OrigSource = @OrigSource, OrigNote = @OrigNote"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ID = @or"& _ 
                "iginal_ID)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Primary"
            param.DbType = System.Data.DbType.Boolean
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "Primary"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@English1"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "English1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@English2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "English2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Lang1Code"
            param.Size = 3
            param.IsNullable = true
            param.SourceColumn = "Lang1Code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Lang2Code"
            param.Size = 3
            param.IsNullable = true
            param.SourceColumn = "Lang2Code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Native1"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Native2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Native2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Other1"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Other1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Other2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Other2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Name1"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Name1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Name2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Name2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@NameE"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "NameE"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Version"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@ICO"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "ICO"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Date"
            param.DbType = System.Data.DbType.DateTime
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Date"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@PriICO1"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "PriICO1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@PriICO2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "PriICO2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthNick"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "AuthNick"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthFirstN"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "AuthFirstN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthLastN"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "AuthLastN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthEMail"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "AuthEMail"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthWWW"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "AuthWWW"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuthNote"
            param.Size = 4000
            param.IsNullable = true
            param.SourceColumn = "AuthNote"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigNick"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigNick"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigFirstN"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigFirstN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigLastN"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigLastN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigEMail"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigEMail"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigWWW"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigWWW"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigSource"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "OrigSource"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@OrigNote"
            param.Size = 4000
            param.IsNullable = true
            param.SourceColumn = "OrigNote"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@original_ID"
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlServerCe.SqlCeCommand(3) {}
            Me._commandCollection(0) = New System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [ID], [Primary], [English1], [English2], [Lang1Code], [Lang2Code], [Native"& _ 
                "1], [Native2], [Other1], [Other2], [Name1], [Name2], [NameE], [Version], [ICO], ["& _ 
                "Date], [PriICO1], [PriICO2], [AuthNick], [AuthFirstN], [AuthLastN], [AuthEMail], "& _ 
                "[AuthWWW], [AuthNote], [OrigNick], [OrigFirstN], [OrigLastN], [OrigEMail], [OrigW"& _ 
                "WW], [OrigSource], [OrigNote] FROM [Dictionary]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     ID, [Primary], English1, English2, Lang1Code, Lang2Code, Native1, Nat"& _ 
                "ive2, Other1, Other2, Name1, Name2, NameE, Version, ICO, [Date], PriICO1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "             PriICO2, AuthNick, AuthFirstN, AuthLastN, AuthEMail, AuthWWW, AuthNote,"& _ 
                " OrigNick, OrigFirstN, OrigLastN, OrigEMail, OrigWWW, OrigSource, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "  OrigNote"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Dictionary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Lang1Code = @Lang1Code) AND"& _ 
                " (Lang2Code = @Lang2Code)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Lang1Code"
            param.Size = 3
            param.IsNullable = true
            param.SourceColumn = "Lang1Code"
            Me._commandCollection(1).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Lang2Code"
            param.Size = 3
            param.IsNullable = true
            param.SourceColumn = "Lang2Code"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT [ID], [Primary], [English1], [English2], [Lang1Code], [Lang2Code], [Native"& _ 
                "1], [Native2], [Other1], [Other2], [Name1], [Name2], [NameE], [Version], [ICO], ["& _ 
                "Date], [PriICO1], [PriICO2], [AuthNick], [AuthFirstN], [AuthLastN], [AuthEMail], "& _ 
                "[AuthWWW], [AuthNote], [OrigNick], [OrigFirstN], [OrigLastN], [OrigEMail], [OrigW"& _ 
                "WW], [OrigSource], [OrigNote] FROM [Dictionary] WHERE ID=@ID"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@ID"
            param.DbType = System.Data.DbType.Int32
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "ID"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     ID, [Primary], English1, English2, Lang1Code, Lang2Code, Native1, Nat"& _ 
                "ive2, Other1, Other2, Name1, Name2, NameE, Version, ICO, [Date], PriICO1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "             PriICO2, AuthNick, AuthFirstN, AuthLastN, AuthEMail, AuthWWW, AuthNote,"& _ 
                " OrigNick, OrigFirstN, OrigLastN, OrigEMail, OrigWWW, OrigSource, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "  OrigNote"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Dictionary"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Name1 = @Name1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _ 
                "                  (Name2 = @Name2) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (NameE = @NameE)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Name1"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Name1"
            Me._commandCollection(3).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Name2"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "Name2"
            Me._commandCollection(3).Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@NameE"
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "NameE"
            Me._commandCollection(3).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As MidaRelData.DictionaryDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As MidaRelData.DictionaryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MidaRelData.DictionaryDataTable = New MidaRelData.DictionaryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByLngComb(ByVal dataTable As MidaRelData.DictionaryDataTable, ByVal Lang1Code As String, ByVal Lang2Code As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Lang1Code Is Nothing) Then
                Throw New System.ArgumentNullException("Lang1Code")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Lang1Code,String)
            End If
            If (Lang2Code Is Nothing) Then
                Throw New System.ArgumentNullException("Lang2Code")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Lang2Code,String)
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
        Public Overloads Overridable Function GetDictionaryByLngComb(ByVal Lang1Code As String, ByVal Lang2Code As String) As MidaRelData.DictionaryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Lang1Code Is Nothing) Then
                Throw New System.ArgumentNullException("Lang1Code")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Lang1Code,String)
            End If
            If (Lang2Code Is Nothing) Then
                Throw New System.ArgumentNullException("Lang2Code")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Lang2Code,String)
            End If
            Dim dataTable As MidaRelData.DictionaryDataTable = New MidaRelData.DictionaryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetByID(ByVal ID As Integer) As MidaRelData.DictionaryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ID,Integer)
            Dim dataTable As MidaRelData.DictionaryDataTable = New MidaRelData.DictionaryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDictionaryByEitherName(ByVal Name1 As String, ByVal Name2 As String, ByVal NameE As String) As MidaRelData.DictionaryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Name1 Is Nothing) Then
                Throw New System.ArgumentNullException("Name1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Name1,String)
            End If
            If (Name2 Is Nothing) Then
                Throw New System.ArgumentNullException("Name2")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Name2,String)
            End If
            If (NameE Is Nothing) Then
                Throw New System.ArgumentNullException("NameE")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(NameE,String)
            End If
            Dim dataTable As MidaRelData.DictionaryDataTable = New MidaRelData.DictionaryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MidaRelData.DictionaryDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MidaRelData) As Integer
            Return Me.Adapter.Update(dataSet, "Dictionary")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal original_ID As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(original_ID,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Primary As Boolean, ByVal English1 As String, ByVal English2 As String, ByVal Lang1Code As String, ByVal Lang2Code As String, ByVal Native1 As String, ByVal Native2 As String, ByVal Other1 As String, ByVal Other2 As String, ByVal Name1 As String, ByVal Name2 As String, ByVal NameE As String, ByVal Version As String, ByVal ICO As String, ByVal _Date As Date, ByVal PriICO1 As String, ByVal PriICO2 As String, ByVal AuthNick As String, ByVal AuthFirstN As String, ByVal AuthLastN As String, ByVal AuthEMail As String, ByVal AuthWWW As String, ByVal AuthNote As String, ByVal OrigNick As String, ByVal OrigFirstN As String, ByVal OrigLastN As String, ByVal OrigEMail As String, ByVal OrigWWW As String, ByVal OrigSource As String, ByVal OrigNote As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Primary,Boolean)
            If (English1 Is Nothing) Then
                Throw New System.ArgumentNullException("English1")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(English1,String)
            End If
            If (English2 Is Nothing) Then
                Throw New System.ArgumentNullException("English2")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(English2,String)
            End If
            If (Lang1Code Is Nothing) Then
                Throw New System.ArgumentNullException("Lang1Code")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Lang1Code,String)
            End If
            If (Lang2Code Is Nothing) Then
                Throw New System.ArgumentNullException("Lang2Code")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Lang2Code,String)
            End If
            If (Native1 Is Nothing) Then
                Throw New System.ArgumentNullException("Native1")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Native1,String)
            End If
            If (Native2 Is Nothing) Then
                Throw New System.ArgumentNullException("Native2")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Native2,String)
            End If
            If (Other1 Is Nothing) Then
                Throw New System.ArgumentNullException("Other1")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Other1,String)
            End If
            If (Other2 Is Nothing) Then
                Throw New System.ArgumentNullException("Other2")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Other2,String)
            End If
            If (Name1 Is Nothing) Then
                Throw New System.ArgumentNullException("Name1")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Name1,String)
            End If
            If (Name2 Is Nothing) Then
                Throw New System.ArgumentNullException("Name2")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Name2,String)
            End If
            If (NameE Is Nothing) Then
                Throw New System.ArgumentNullException("NameE")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(NameE,String)
            End If
            If (Version Is Nothing) Then
                Throw New System.ArgumentNullException("Version")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Version,String)
            End If
            If (ICO Is Nothing) Then
                Throw New System.ArgumentNullException("ICO")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ICO,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(_Date,Date)
            If (PriICO1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(PriICO1,String)
            End If
            If (PriICO2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(PriICO2,String)
            End If
            If (AuthNick Is Nothing) Then
                Throw New System.ArgumentNullException("AuthNick")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(AuthNick,String)
            End If
            If (AuthFirstN Is Nothing) Then
                Throw New System.ArgumentNullException("AuthFirstN")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(AuthFirstN,String)
            End If
            If (AuthLastN Is Nothing) Then
                Throw New System.ArgumentNullException("AuthLastN")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AuthLastN,String)
            End If
            If (AuthEMail Is Nothing) Then
                Throw New System.ArgumentNullException("AuthEMail")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(AuthEMail,String)
            End If
            If (AuthWWW Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AuthWWW,String)
            End If
            If (AuthNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(AuthNote,String)
            End If
            If (OrigNick Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(OrigNick,String)
            End If
            If (OrigFirstN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(OrigFirstN,String)
            End If
            If (OrigLastN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(OrigLastN,String)
            End If
            If (OrigEMail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(OrigEMail,String)
            End If
            If (OrigWWW Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(OrigWWW,String)
            End If
            If (OrigSource Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(OrigSource,String)
            End If
            If (OrigNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(OrigNote,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Primary As Boolean, ByVal English1 As String, ByVal English2 As String, ByVal Lang1Code As String, ByVal Lang2Code As String, ByVal Native1 As String, ByVal Native2 As String, ByVal Other1 As String, ByVal Other2 As String, ByVal Name1 As String, ByVal Name2 As String, ByVal NameE As String, ByVal Version As String, ByVal ICO As String, ByVal _Date As Date, ByVal PriICO1 As String, ByVal PriICO2 As String, ByVal AuthNick As String, ByVal AuthFirstN As String, ByVal AuthLastN As String, ByVal AuthEMail As String, ByVal AuthWWW As String, ByVal AuthNote As String, ByVal OrigNick As String, ByVal OrigFirstN As String, ByVal OrigLastN As String, ByVal OrigEMail As String, ByVal OrigWWW As String, ByVal OrigSource As String, ByVal OrigNote As String, ByVal original_ID As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Primary,Boolean)
            If (English1 Is Nothing) Then
                Throw New System.ArgumentNullException("English1")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(English1,String)
            End If
            If (English2 Is Nothing) Then
                Throw New System.ArgumentNullException("English2")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(English2,String)
            End If
            If (Lang1Code Is Nothing) Then
                Throw New System.ArgumentNullException("Lang1Code")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Lang1Code,String)
            End If
            If (Lang2Code Is Nothing) Then
                Throw New System.ArgumentNullException("Lang2Code")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Lang2Code,String)
            End If
            If (Native1 Is Nothing) Then
                Throw New System.ArgumentNullException("Native1")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Native1,String)
            End If
            If (Native2 Is Nothing) Then
                Throw New System.ArgumentNullException("Native2")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Native2,String)
            End If
            If (Other1 Is Nothing) Then
                Throw New System.ArgumentNullException("Other1")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Other1,String)
            End If
            If (Other2 Is Nothing) Then
                Throw New System.ArgumentNullException("Other2")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Other2,String)
            End If
            If (Name1 Is Nothing) Then
                Throw New System.ArgumentNullException("Name1")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Name1,String)
            End If
            If (Name2 Is Nothing) Then
                Throw New System.ArgumentNullException("Name2")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Name2,String)
            End If
            If (NameE Is Nothing) Then
                Throw New System.ArgumentNullException("NameE")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(NameE,String)
            End If
            If (Version Is Nothing) Then
                Throw New System.ArgumentNullException("Version")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Version,String)
            End If
            If (ICO Is Nothing) Then
                Throw New System.ArgumentNullException("ICO")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ICO,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(_Date,Date)
            If (PriICO1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(PriICO1,String)
            End If
            If (PriICO2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(PriICO2,String)
            End If
            If (AuthNick Is Nothing) Then
                Throw New System.ArgumentNullException("AuthNick")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(AuthNick,String)
            End If
            If (AuthFirstN Is Nothing) Then
                Throw New System.ArgumentNullException("AuthFirstN")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(AuthFirstN,String)
            End If
            If (AuthLastN Is Nothing) Then
                Throw New System.ArgumentNullException("AuthLastN")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(AuthLastN,String)
            End If
            If (AuthEMail Is Nothing) Then
                Throw New System.ArgumentNullException("AuthEMail")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(AuthEMail,String)
            End If
            If (AuthWWW Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(AuthWWW,String)
            End If
            If (AuthNote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(AuthNote,String)
            End If
            If (OrigNick Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(OrigNick,String)
            End If
            If (OrigFirstN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(OrigFirstN,String)
            End If
            If (OrigLastN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(OrigLastN,String)
            End If
            If (OrigEMail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(OrigEMail,String)
            End If
            If (OrigWWW Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(OrigWWW,String)
            End If
            If (OrigSource Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(OrigSource,String)
            End If
            If (OrigNote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(OrigNote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(original_ID,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
