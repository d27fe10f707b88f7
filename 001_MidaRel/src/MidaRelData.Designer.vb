Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MidaRelData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MidaRelData
    Inherits Global.System.Data.DataSet
    
    Private tableDictionary As DictionaryDataTable
    
    Private tableRelation As RelationDataTable
    
    Private tableTranslation As TranslationDataTable
    
    Private tableWord As WordDataTable
    
    Private tableCombination As CombinationDataTable
    
    Private relationRelationTo As Global.System.Data.DataRelation
    
    Private relationRelationFrom As Global.System.Data.DataRelation
    
    Private relationTranslation2 As Global.System.Data.DataRelation
    
    Private relationTranslation1 As Global.System.Data.DataRelation
    
    Private relationWord_in_Dictionary As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Dictionary")) Is Nothing) Then
                MyBase.Tables.Add(New DictionaryDataTable(ds.Tables("Dictionary")))
            End If
            If (Not (ds.Tables("Relation")) Is Nothing) Then
                MyBase.Tables.Add(New RelationDataTable(ds.Tables("Relation")))
            End If
            If (Not (ds.Tables("Translation")) Is Nothing) Then
                MyBase.Tables.Add(New TranslationDataTable(ds.Tables("Translation")))
            End If
            If (Not (ds.Tables("Word")) Is Nothing) Then
                MyBase.Tables.Add(New WordDataTable(ds.Tables("Word")))
            End If
            If (Not (ds.Tables("Combination")) Is Nothing) Then
                MyBase.Tables.Add(New CombinationDataTable(ds.Tables("Combination")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dictionary() As DictionaryDataTable
        Get
            Return Me.tableDictionary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Relation() As RelationDataTable
        Get
            Return Me.tableRelation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Translation() As TranslationDataTable
        Get
            Return Me.tableTranslation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Word() As WordDataTable
        Get
            Return Me.tableWord
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Combination() As CombinationDataTable
        Get
            Return Me.tableCombination
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MidaRelData = CType(MyBase.Clone,MidaRelData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Dictionary")) Is Nothing) Then
                MyBase.Tables.Add(New DictionaryDataTable(ds.Tables("Dictionary")))
            End If
            If (Not (ds.Tables("Relation")) Is Nothing) Then
                MyBase.Tables.Add(New RelationDataTable(ds.Tables("Relation")))
            End If
            If (Not (ds.Tables("Translation")) Is Nothing) Then
                MyBase.Tables.Add(New TranslationDataTable(ds.Tables("Translation")))
            End If
            If (Not (ds.Tables("Word")) Is Nothing) Then
                MyBase.Tables.Add(New WordDataTable(ds.Tables("Word")))
            End If
            If (Not (ds.Tables("Combination")) Is Nothing) Then
                MyBase.Tables.Add(New CombinationDataTable(ds.Tables("Combination")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDictionary = CType(MyBase.Tables("Dictionary"),DictionaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDictionary) Is Nothing) Then
                Me.tableDictionary.InitVars
            End If
        End If
        Me.tableRelation = CType(MyBase.Tables("Relation"),RelationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelation) Is Nothing) Then
                Me.tableRelation.InitVars
            End If
        End If
        Me.tableTranslation = CType(MyBase.Tables("Translation"),TranslationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTranslation) Is Nothing) Then
                Me.tableTranslation.InitVars
            End If
        End If
        Me.tableWord = CType(MyBase.Tables("Word"),WordDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWord) Is Nothing) Then
                Me.tableWord.InitVars
            End If
        End If
        Me.tableCombination = CType(MyBase.Tables("Combination"),CombinationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCombination) Is Nothing) Then
                Me.tableCombination.InitVars
            End If
        End If
        Me.relationRelationTo = Me.Relations("RelationTo")
        Me.relationRelationFrom = Me.Relations("RelationFrom")
        Me.relationTranslation2 = Me.Relations("Translation2")
        Me.relationTranslation1 = Me.Relations("Translation1")
        Me.relationWord_in_Dictionary = Me.Relations("Word_in_Dictionary")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "MidaRelData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MidaRelData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDictionary = New DictionaryDataTable()
        MyBase.Tables.Add(Me.tableDictionary)
        Me.tableRelation = New RelationDataTable()
        MyBase.Tables.Add(Me.tableRelation)
        Me.tableTranslation = New TranslationDataTable()
        MyBase.Tables.Add(Me.tableTranslation)
        Me.tableWord = New WordDataTable()
        MyBase.Tables.Add(Me.tableWord)
        Me.tableCombination = New CombinationDataTable()
        MyBase.Tables.Add(Me.tableCombination)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("RelationTo", New Global.System.Data.DataColumn() {Me.tableWord.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRelation.ToColumn})
        Me.tableRelation.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RelationFrom", New Global.System.Data.DataColumn() {Me.tableWord.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRelation.FromColumn})
        Me.tableRelation.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Translation2", New Global.System.Data.DataColumn() {Me.tableWord.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTranslation.W2Column})
        Me.tableTranslation.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Translation1", New Global.System.Data.DataColumn() {Me.tableWord.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTranslation.W1Column})
        Me.tableTranslation.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Word_in_Dictionary", New Global.System.Data.DataColumn() {Me.tableDictionary.IDColumn}, New Global.System.Data.DataColumn() {Me.tableWord.DicColumn})
        Me.tableWord.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationRelationTo = New Global.System.Data.DataRelation("RelationTo", New Global.System.Data.DataColumn() {Me.tableWord.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRelation.ToColumn}, false)
        Me.Relations.Add(Me.relationRelationTo)
        Me.relationRelationFrom = New Global.System.Data.DataRelation("RelationFrom", New Global.System.Data.DataColumn() {Me.tableWord.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRelation.FromColumn}, false)
        Me.Relations.Add(Me.relationRelationFrom)
        Me.relationTranslation2 = New Global.System.Data.DataRelation("Translation2", New Global.System.Data.DataColumn() {Me.tableWord.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTranslation.W2Column}, false)
        Me.Relations.Add(Me.relationTranslation2)
        Me.relationTranslation1 = New Global.System.Data.DataRelation("Translation1", New Global.System.Data.DataColumn() {Me.tableWord.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTranslation.W1Column}, false)
        Me.Relations.Add(Me.relationTranslation1)
        Me.relationWord_in_Dictionary = New Global.System.Data.DataRelation("Word_in_Dictionary", New Global.System.Data.DataColumn() {Me.tableDictionary.IDColumn}, New Global.System.Data.DataColumn() {Me.tableWord.DicColumn}, false)
        Me.Relations.Add(Me.relationWord_in_Dictionary)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDictionary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRelation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTranslation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWord() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCombination() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As MidaRelData = New MidaRelData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub DictionaryRowChangeEventHandler(ByVal sender As Object, ByVal e As DictionaryRowChangeEvent)
    
    Public Delegate Sub RelationRowChangeEventHandler(ByVal sender As Object, ByVal e As RelationRowChangeEvent)
    
    Public Delegate Sub TranslationRowChangeEventHandler(ByVal sender As Object, ByVal e As TranslationRowChangeEvent)
    
    Public Delegate Sub WordRowChangeEventHandler(ByVal sender As Object, ByVal e As WordRowChangeEvent)
    
    Public Delegate Sub CombinationRowChangeEventHandler(ByVal sender As Object, ByVal e As CombinationRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DictionaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPrimary As Global.System.Data.DataColumn
        
        Private columnEnglish1 As Global.System.Data.DataColumn
        
        Private columnEnglish2 As Global.System.Data.DataColumn
        
        Private columnLang1Code As Global.System.Data.DataColumn
        
        Private columnLang2Code As Global.System.Data.DataColumn
        
        Private columnNative1 As Global.System.Data.DataColumn
        
        Private columnNative2 As Global.System.Data.DataColumn
        
        Private columnOther1 As Global.System.Data.DataColumn
        
        Private columnOther2 As Global.System.Data.DataColumn
        
        Private columnName1 As Global.System.Data.DataColumn
        
        Private columnName2 As Global.System.Data.DataColumn
        
        Private columnNameE As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnICO As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnPriICO1 As Global.System.Data.DataColumn
        
        Private columnPriICO2 As Global.System.Data.DataColumn
        
        Private columnAuthNick As Global.System.Data.DataColumn
        
        Private columnAuthFirstN As Global.System.Data.DataColumn
        
        Private columnAuthLastN As Global.System.Data.DataColumn
        
        Private columnAuthEMail As Global.System.Data.DataColumn
        
        Private columnAuthWWW As Global.System.Data.DataColumn
        
        Private columnAuthNote As Global.System.Data.DataColumn
        
        Private columnOrigNick As Global.System.Data.DataColumn
        
        Private columnOrigFirstN As Global.System.Data.DataColumn
        
        Private columnOrigLastN As Global.System.Data.DataColumn
        
        Private columnOrigEMail As Global.System.Data.DataColumn
        
        Private columnOrigWWW As Global.System.Data.DataColumn
        
        Private columnOrigSource As Global.System.Data.DataColumn
        
        Private columnOrigNote As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Dictionary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrimaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property English1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnglish1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property English2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnglish2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lang1CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLang1Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lang2CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLang2Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Native1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNative1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Native2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNative2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Other1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Other2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Name1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Name2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriICO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriICO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriICO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriICO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuthNickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthNick
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuthFirstNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthFirstN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuthLastNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthLastN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuthEMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthEMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuthWWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthWWW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AuthNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigNickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigNick
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigFirstNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigFirstN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigLastNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigLastN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigEMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigEMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigWWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigWWW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrigNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DictionaryRow
            Get
                Return CType(Me.Rows(index),DictionaryRow)
            End Get
        End Property
        
        Public Event DictionaryRowChanging As DictionaryRowChangeEventHandler
        
        Public Event DictionaryRowChanged As DictionaryRowChangeEventHandler
        
        Public Event DictionaryRowDeleting As DictionaryRowChangeEventHandler
        
        Public Event DictionaryRowDeleted As DictionaryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDictionaryRow(ByVal row As DictionaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDictionaryRow( _
                    ByVal Primary As Boolean,  _
                    ByVal English1 As String,  _
                    ByVal English2 As String,  _
                    ByVal Lang1Code As String,  _
                    ByVal Lang2Code As String,  _
                    ByVal Native1 As String,  _
                    ByVal Native2 As String,  _
                    ByVal Other1 As String,  _
                    ByVal Other2 As String,  _
                    ByVal Name1 As String,  _
                    ByVal Name2 As String,  _
                    ByVal NameE As String,  _
                    ByVal Version As String,  _
                    ByVal ICO As String,  _
                    ByVal _Date As Date,  _
                    ByVal PriICO1 As String,  _
                    ByVal PriICO2 As String,  _
                    ByVal AuthNick As String,  _
                    ByVal AuthFirstN As String,  _
                    ByVal AuthLastN As String,  _
                    ByVal AuthEMail As String,  _
                    ByVal AuthWWW As String,  _
                    ByVal AuthNote As String,  _
                    ByVal OrigNick As String,  _
                    ByVal OrigFirstN As String,  _
                    ByVal OrigLastN As String,  _
                    ByVal OrigEMail As String,  _
                    ByVal OrigWWW As String,  _
                    ByVal OrigSource As String,  _
                    ByVal OrigNote As String) As DictionaryRow
            Dim rowDictionaryRow As DictionaryRow = CType(Me.NewRow,DictionaryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Primary, English1, English2, Lang1Code, Lang2Code, Native1, Native2, Other1, Other2, Name1, Name2, NameE, Version, ICO, _Date, PriICO1, PriICO2, AuthNick, AuthFirstN, AuthLastN, AuthEMail, AuthWWW, AuthNote, OrigNick, OrigFirstN, OrigLastN, OrigEMail, OrigWWW, OrigSource, OrigNote}
            rowDictionaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDictionaryRow)
            Return rowDictionaryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DictionaryDataTable = CType(MyBase.Clone,DictionaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DictionaryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPrimary = MyBase.Columns("Primary")
            Me.columnEnglish1 = MyBase.Columns("English1")
            Me.columnEnglish2 = MyBase.Columns("English2")
            Me.columnLang1Code = MyBase.Columns("Lang1Code")
            Me.columnLang2Code = MyBase.Columns("Lang2Code")
            Me.columnNative1 = MyBase.Columns("Native1")
            Me.columnNative2 = MyBase.Columns("Native2")
            Me.columnOther1 = MyBase.Columns("Other1")
            Me.columnOther2 = MyBase.Columns("Other2")
            Me.columnName1 = MyBase.Columns("Name1")
            Me.columnName2 = MyBase.Columns("Name2")
            Me.columnNameE = MyBase.Columns("NameE")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnICO = MyBase.Columns("ICO")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnPriICO1 = MyBase.Columns("PriICO1")
            Me.columnPriICO2 = MyBase.Columns("PriICO2")
            Me.columnAuthNick = MyBase.Columns("AuthNick")
            Me.columnAuthFirstN = MyBase.Columns("AuthFirstN")
            Me.columnAuthLastN = MyBase.Columns("AuthLastN")
            Me.columnAuthEMail = MyBase.Columns("AuthEMail")
            Me.columnAuthWWW = MyBase.Columns("AuthWWW")
            Me.columnAuthNote = MyBase.Columns("AuthNote")
            Me.columnOrigNick = MyBase.Columns("OrigNick")
            Me.columnOrigFirstN = MyBase.Columns("OrigFirstN")
            Me.columnOrigLastN = MyBase.Columns("OrigLastN")
            Me.columnOrigEMail = MyBase.Columns("OrigEMail")
            Me.columnOrigWWW = MyBase.Columns("OrigWWW")
            Me.columnOrigSource = MyBase.Columns("OrigSource")
            Me.columnOrigNote = MyBase.Columns("OrigNote")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPrimary = New Global.System.Data.DataColumn("Primary", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimary)
            Me.columnEnglish1 = New Global.System.Data.DataColumn("English1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnglish1)
            Me.columnEnglish2 = New Global.System.Data.DataColumn("English2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnglish2)
            Me.columnLang1Code = New Global.System.Data.DataColumn("Lang1Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLang1Code)
            Me.columnLang2Code = New Global.System.Data.DataColumn("Lang2Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLang2Code)
            Me.columnNative1 = New Global.System.Data.DataColumn("Native1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNative1)
            Me.columnNative2 = New Global.System.Data.DataColumn("Native2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNative2)
            Me.columnOther1 = New Global.System.Data.DataColumn("Other1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther1)
            Me.columnOther2 = New Global.System.Data.DataColumn("Other2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther2)
            Me.columnName1 = New Global.System.Data.DataColumn("Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName1)
            Me.columnName2 = New Global.System.Data.DataColumn("Name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName2)
            Me.columnNameE = New Global.System.Data.DataColumn("NameE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameE)
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnICO = New Global.System.Data.DataColumn("ICO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICO)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Date")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnPriICO1 = New Global.System.Data.DataColumn("PriICO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriICO1)
            Me.columnPriICO2 = New Global.System.Data.DataColumn("PriICO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriICO2)
            Me.columnAuthNick = New Global.System.Data.DataColumn("AuthNick", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthNick)
            Me.columnAuthFirstN = New Global.System.Data.DataColumn("AuthFirstN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthFirstN)
            Me.columnAuthLastN = New Global.System.Data.DataColumn("AuthLastN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthLastN)
            Me.columnAuthEMail = New Global.System.Data.DataColumn("AuthEMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthEMail)
            Me.columnAuthWWW = New Global.System.Data.DataColumn("AuthWWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthWWW)
            Me.columnAuthNote = New Global.System.Data.DataColumn("AuthNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthNote)
            Me.columnOrigNick = New Global.System.Data.DataColumn("OrigNick", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigNick)
            Me.columnOrigFirstN = New Global.System.Data.DataColumn("OrigFirstN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigFirstN)
            Me.columnOrigLastN = New Global.System.Data.DataColumn("OrigLastN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigLastN)
            Me.columnOrigEMail = New Global.System.Data.DataColumn("OrigEMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigEMail)
            Me.columnOrigWWW = New Global.System.Data.DataColumn("OrigWWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigWWW)
            Me.columnOrigSource = New Global.System.Data.DataColumn("OrigSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigSource)
            Me.columnOrigNote = New Global.System.Data.DataColumn("OrigNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Name1Unq", New Global.System.Data.DataColumn() {Me.columnName1}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Name2Unq", New Global.System.Data.DataColumn() {Me.columnName2}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("NameEUnq", New Global.System.Data.DataColumn() {Me.columnNameE}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DicIDKey", New Global.System.Data.DataColumn() {Me.columnID}, false))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = 1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnPrimary.AllowDBNull = false
            Me.columnEnglish1.AllowDBNull = false
            Me.columnEnglish1.MaxLength = 100
            Me.columnEnglish2.AllowDBNull = false
            Me.columnEnglish2.MaxLength = 100
            Me.columnLang1Code.AllowDBNull = false
            Me.columnLang1Code.MaxLength = 3
            Me.columnLang2Code.AllowDBNull = false
            Me.columnLang2Code.MaxLength = 3
            Me.columnNative1.AllowDBNull = false
            Me.columnNative1.MaxLength = 100
            Me.columnNative2.AllowDBNull = false
            Me.columnNative2.MaxLength = 100
            Me.columnOther1.AllowDBNull = false
            Me.columnOther1.MaxLength = 100
            Me.columnOther2.AllowDBNull = false
            Me.columnOther2.MaxLength = 100
            Me.columnName1.AllowDBNull = false
            Me.columnName1.Unique = true
            Me.columnName1.MaxLength = 100
            Me.columnName2.AllowDBNull = false
            Me.columnName2.Unique = true
            Me.columnName2.MaxLength = 100
            Me.columnNameE.AllowDBNull = false
            Me.columnNameE.Unique = true
            Me.columnNameE.MaxLength = 100
            Me.columnVersion.AllowDBNull = false
            Me.columnVersion.MaxLength = 100
            Me.columnICO.AllowDBNull = false
            Me.columnICO.MaxLength = 100
            Me.columnDate.AllowDBNull = false
            Me.columnPriICO1.MaxLength = 100
            Me.columnPriICO2.MaxLength = 100
            Me.columnAuthNick.AllowDBNull = false
            Me.columnAuthNick.MaxLength = 100
            Me.columnAuthFirstN.AllowDBNull = false
            Me.columnAuthFirstN.MaxLength = 100
            Me.columnAuthLastN.AllowDBNull = false
            Me.columnAuthLastN.MaxLength = 100
            Me.columnAuthEMail.AllowDBNull = false
            Me.columnAuthEMail.MaxLength = 100
            Me.columnAuthWWW.MaxLength = 100
            Me.columnAuthNote.MaxLength = 4000
            Me.columnOrigNick.MaxLength = 100
            Me.columnOrigFirstN.MaxLength = 100
            Me.columnOrigLastN.MaxLength = 100
            Me.columnOrigEMail.MaxLength = 100
            Me.columnOrigWWW.MaxLength = 100
            Me.columnOrigSource.MaxLength = 100
            Me.columnOrigNote.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDictionaryRow() As DictionaryRow
            Return CType(Me.NewRow,DictionaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DictionaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DictionaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DictionaryRowChangedEvent) Is Nothing) Then
                RaiseEvent DictionaryRowChanged(Me, New DictionaryRowChangeEvent(CType(e.Row,DictionaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DictionaryRowChangingEvent) Is Nothing) Then
                RaiseEvent DictionaryRowChanging(Me, New DictionaryRowChangeEvent(CType(e.Row,DictionaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DictionaryRowDeletedEvent) Is Nothing) Then
                RaiseEvent DictionaryRowDeleted(Me, New DictionaryRowChangeEvent(CType(e.Row,DictionaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DictionaryRowDeletingEvent) Is Nothing) Then
                RaiseEvent DictionaryRowDeleting(Me, New DictionaryRowChangeEvent(CType(e.Row,DictionaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDictionaryRow(ByVal row As DictionaryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MidaRelData = New MidaRelData()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DictionaryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RelationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFrom As Global.System.Data.DataColumn
        
        Private columnTo As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Relation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RelationRow
            Get
                Return CType(Me.Rows(index),RelationRow)
            End Get
        End Property
        
        Public Event RelationRowChanging As RelationRowChangeEventHandler
        
        Public Event RelationRowChanged As RelationRowChangeEventHandler
        
        Public Event RelationRowDeleting As RelationRowChangeEventHandler
        
        Public Event RelationRowDeleted As RelationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRelationRow(ByVal row As RelationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRelationRow(ByVal parentWordRowByRelationFrom As WordRow, ByVal parentWordRowByRelationTo As WordRow, ByVal Type As Byte) As RelationRow
            Dim rowRelationRow As RelationRow = CType(Me.NewRow,RelationRow)
            Dim columnValuesArray() As Object = New Object() {parentWordRowByRelationFrom(0), parentWordRowByRelationTo(0), Type}
            rowRelationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRelationRow)
            Return rowRelationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFrom_To(ByVal From As Long, ByVal _To As Long) As RelationRow
            Return CType(Me.Rows.Find(New Object() {From, _To}),RelationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RelationDataTable = CType(MyBase.Clone,RelationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RelationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFrom = MyBase.Columns("From")
            Me.columnTo = MyBase.Columns("To")
            Me.columnType = MyBase.Columns("Type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFrom = New Global.System.Data.DataColumn("From", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrom)
            Me.columnTo = New Global.System.Data.DataColumn("To", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTo.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_To")
            Me.columnTo.ExtendedProperties.Add("Generator_UserColumnName", "To")
            MyBase.Columns.Add(Me.columnTo)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("RelationKey", New Global.System.Data.DataColumn() {Me.columnFrom, Me.columnTo}, true))
            Me.columnFrom.AllowDBNull = false
            Me.columnTo.AllowDBNull = false
            Me.columnType.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRelationRow() As RelationRow
            Return CType(Me.NewRow,RelationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RelationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RelationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RelationRowChangedEvent) Is Nothing) Then
                RaiseEvent RelationRowChanged(Me, New RelationRowChangeEvent(CType(e.Row,RelationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RelationRowChangingEvent) Is Nothing) Then
                RaiseEvent RelationRowChanging(Me, New RelationRowChangeEvent(CType(e.Row,RelationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RelationRowDeletedEvent) Is Nothing) Then
                RaiseEvent RelationRowDeleted(Me, New RelationRowChangeEvent(CType(e.Row,RelationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RelationRowDeletingEvent) Is Nothing) Then
                RaiseEvent RelationRowDeleting(Me, New RelationRowChangeEvent(CType(e.Row,RelationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRelationRow(ByVal row As RelationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MidaRelData = New MidaRelData()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RelationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TranslationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnW1 As Global.System.Data.DataColumn
        
        Private columnW2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Translation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property W1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property W2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TranslationRow
            Get
                Return CType(Me.Rows(index),TranslationRow)
            End Get
        End Property
        
        Public Event TranslationRowChanging As TranslationRowChangeEventHandler
        
        Public Event TranslationRowChanged As TranslationRowChangeEventHandler
        
        Public Event TranslationRowDeleting As TranslationRowChangeEventHandler
        
        Public Event TranslationRowDeleted As TranslationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTranslationRow(ByVal row As TranslationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTranslationRow(ByVal parentWordRowByTranslation1 As WordRow, ByVal parentWordRowByTranslation2 As WordRow) As TranslationRow
            Dim rowTranslationRow As TranslationRow = CType(Me.NewRow,TranslationRow)
            Dim columnValuesArray() As Object = New Object() {parentWordRowByTranslation1(0), parentWordRowByTranslation2(0)}
            rowTranslationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTranslationRow)
            Return rowTranslationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByW1W2(ByVal W1 As Long, ByVal W2 As Long) As TranslationRow
            Return CType(Me.Rows.Find(New Object() {W1, W2}),TranslationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TranslationDataTable = CType(MyBase.Clone,TranslationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TranslationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnW1 = MyBase.Columns("W1")
            Me.columnW2 = MyBase.Columns("W2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnW1 = New Global.System.Data.DataColumn("W1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW1)
            Me.columnW2 = New Global.System.Data.DataColumn("W2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("TranslationKey", New Global.System.Data.DataColumn() {Me.columnW1, Me.columnW2}, true))
            Me.columnW1.AllowDBNull = false
            Me.columnW2.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTranslationRow() As TranslationRow
            Return CType(Me.NewRow,TranslationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TranslationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TranslationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TranslationRowChangedEvent) Is Nothing) Then
                RaiseEvent TranslationRowChanged(Me, New TranslationRowChangeEvent(CType(e.Row,TranslationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TranslationRowChangingEvent) Is Nothing) Then
                RaiseEvent TranslationRowChanging(Me, New TranslationRowChangeEvent(CType(e.Row,TranslationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TranslationRowDeletedEvent) Is Nothing) Then
                RaiseEvent TranslationRowDeleted(Me, New TranslationRowChangeEvent(CType(e.Row,TranslationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TranslationRowDeletingEvent) Is Nothing) Then
                RaiseEvent TranslationRowDeleting(Me, New TranslationRowChangeEvent(CType(e.Row,TranslationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTranslationRow(ByVal row As TranslationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MidaRelData = New MidaRelData()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TranslationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class WordDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDic As Global.System.Data.DataColumn
        
        Private columnLang As Global.System.Data.DataColumn
        
        Private columnNative As Global.System.Data.DataColumn
        
        Private columnLatin As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Word"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLang
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNative
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LatinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WordRow
            Get
                Return CType(Me.Rows(index),WordRow)
            End Get
        End Property
        
        Public Event WordRowChanging As WordRowChangeEventHandler
        
        Public Event WordRowChanged As WordRowChangeEventHandler
        
        Public Event WordRowDeleting As WordRowChangeEventHandler
        
        Public Event WordRowDeleted As WordRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWordRow(ByVal row As WordRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWordRow(ByVal parentDictionaryRowByWord_in_Dictionary As DictionaryRow, ByVal Lang As Byte, ByVal Native As String, ByVal Latin As String, ByVal Type As Short, ByVal Note As String) As WordRow
            Dim rowWordRow As WordRow = CType(Me.NewRow,WordRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentDictionaryRowByWord_in_Dictionary(0), Lang, Native, Latin, Type, Note}
            rowWordRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWordRow)
            Return rowWordRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WordDataTable = CType(MyBase.Clone,WordDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WordDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDic = MyBase.Columns("Dic")
            Me.columnLang = MyBase.Columns("Lang")
            Me.columnNative = MyBase.Columns("Native")
            Me.columnLatin = MyBase.Columns("Latin")
            Me.columnType = MyBase.Columns("Type")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDic = New Global.System.Data.DataColumn("Dic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDic)
            Me.columnLang = New Global.System.Data.DataColumn("Lang", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLang)
            Me.columnNative = New Global.System.Data.DataColumn("Native", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNative)
            Me.columnLatin = New Global.System.Data.DataColumn("Latin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatin)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("WIDKey", New Global.System.Data.DataColumn() {Me.columnID}, false))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = 1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnDic.AllowDBNull = false
            Me.columnLang.AllowDBNull = false
            Me.columnNative.AllowDBNull = false
            Me.columnNative.MaxLength = 100
            Me.columnLatin.MaxLength = 100
            Me.columnNote.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWordRow() As WordRow
            Return CType(Me.NewRow,WordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WordRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.WordRowChangedEvent) Is Nothing) Then
                RaiseEvent WordRowChanged(Me, New WordRowChangeEvent(CType(e.Row,WordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WordRowChangingEvent) Is Nothing) Then
                RaiseEvent WordRowChanging(Me, New WordRowChangeEvent(CType(e.Row,WordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WordRowDeletedEvent) Is Nothing) Then
                RaiseEvent WordRowDeleted(Me, New WordRowChangeEvent(CType(e.Row,WordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WordRowDeletingEvent) Is Nothing) Then
                RaiseEvent WordRowDeleting(Me, New WordRowChangeEvent(CType(e.Row,WordRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWordRow(ByVal row As WordRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MidaRelData = New MidaRelData()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "WordDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CombinationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLang1Code As Global.System.Data.DataColumn
        
        Private columnLang2Code As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Combination"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lang1CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLang1Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lang2CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLang2Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CombinationRow
            Get
                Return CType(Me.Rows(index),CombinationRow)
            End Get
        End Property
        
        Public Event CombinationRowChanging As CombinationRowChangeEventHandler
        
        Public Event CombinationRowChanged As CombinationRowChangeEventHandler
        
        Public Event CombinationRowDeleting As CombinationRowChangeEventHandler
        
        Public Event CombinationRowDeleted As CombinationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCombinationRow(ByVal row As CombinationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCombinationRow(ByVal Lang1Code As String, ByVal Lang2Code As String) As CombinationRow
            Dim rowCombinationRow As CombinationRow = CType(Me.NewRow,CombinationRow)
            Dim columnValuesArray() As Object = New Object() {Lang1Code, Lang2Code}
            rowCombinationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCombinationRow)
            Return rowCombinationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CombinationDataTable = CType(MyBase.Clone,CombinationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CombinationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLang1Code = MyBase.Columns("Lang1Code")
            Me.columnLang2Code = MyBase.Columns("Lang2Code")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLang1Code = New Global.System.Data.DataColumn("Lang1Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLang1Code)
            Me.columnLang2Code = New Global.System.Data.DataColumn("Lang2Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLang2Code)
            Me.columnLang1Code.ReadOnly = true
            Me.columnLang1Code.MaxLength = 3
            Me.columnLang2Code.ReadOnly = true
            Me.columnLang2Code.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCombinationRow() As CombinationRow
            Return CType(Me.NewRow,CombinationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CombinationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CombinationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CombinationRowChangedEvent) Is Nothing) Then
                RaiseEvent CombinationRowChanged(Me, New CombinationRowChangeEvent(CType(e.Row,CombinationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CombinationRowChangingEvent) Is Nothing) Then
                RaiseEvent CombinationRowChanging(Me, New CombinationRowChangeEvent(CType(e.Row,CombinationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CombinationRowDeletedEvent) Is Nothing) Then
                RaiseEvent CombinationRowDeleted(Me, New CombinationRowChangeEvent(CType(e.Row,CombinationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CombinationRowDeletingEvent) Is Nothing) Then
                RaiseEvent CombinationRowDeleting(Me, New CombinationRowChangeEvent(CType(e.Row,CombinationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCombinationRow(ByVal row As CombinationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MidaRelData = New MidaRelData()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CombinationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DictionaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableDictionary As DictionaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDictionary = CType(Me.Table,DictionaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDictionary.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDictionary.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Primary() As Boolean
            Get
                Return CType(Me(Me.tableDictionary.PrimaryColumn),Boolean)
            End Get
            Set
                Me(Me.tableDictionary.PrimaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property English1() As String
            Get
                Return CType(Me(Me.tableDictionary.English1Column),String)
            End Get
            Set
                Me(Me.tableDictionary.English1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property English2() As String
            Get
                Return CType(Me(Me.tableDictionary.English2Column),String)
            End Get
            Set
                Me(Me.tableDictionary.English2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lang1Code() As String
            Get
                Return CType(Me(Me.tableDictionary.Lang1CodeColumn),String)
            End Get
            Set
                Me(Me.tableDictionary.Lang1CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lang2Code() As String
            Get
                Return CType(Me(Me.tableDictionary.Lang2CodeColumn),String)
            End Get
            Set
                Me(Me.tableDictionary.Lang2CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Native1() As String
            Get
                Return CType(Me(Me.tableDictionary.Native1Column),String)
            End Get
            Set
                Me(Me.tableDictionary.Native1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Native2() As String
            Get
                Return CType(Me(Me.tableDictionary.Native2Column),String)
            End Get
            Set
                Me(Me.tableDictionary.Native2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other1() As String
            Get
                Return CType(Me(Me.tableDictionary.Other1Column),String)
            End Get
            Set
                Me(Me.tableDictionary.Other1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other2() As String
            Get
                Return CType(Me(Me.tableDictionary.Other2Column),String)
            End Get
            Set
                Me(Me.tableDictionary.Other2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name1() As String
            Get
                Return CType(Me(Me.tableDictionary.Name1Column),String)
            End Get
            Set
                Me(Me.tableDictionary.Name1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name2() As String
            Get
                Return CType(Me(Me.tableDictionary.Name2Column),String)
            End Get
            Set
                Me(Me.tableDictionary.Name2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameE() As String
            Get
                Return CType(Me(Me.tableDictionary.NameEColumn),String)
            End Get
            Set
                Me(Me.tableDictionary.NameEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Version() As String
            Get
                Return CType(Me(Me.tableDictionary.VersionColumn),String)
            End Get
            Set
                Me(Me.tableDictionary.VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ICO() As String
            Get
                Return CType(Me(Me.tableDictionary.ICOColumn),String)
            End Get
            Set
                Me(Me.tableDictionary.ICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Return CType(Me(Me.tableDictionary.DateColumn),Date)
            End Get
            Set
                Me(Me.tableDictionary.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriICO1() As String
            Get
                If Me.IsPriICO1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDictionary.PriICO1Column),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.PriICO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriICO2() As String
            Get
                If Me.IsPriICO2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDictionary.PriICO2Column),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.PriICO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuthNick() As String
            Get
                Return CType(Me(Me.tableDictionary.AuthNickColumn),String)
            End Get
            Set
                Me(Me.tableDictionary.AuthNickColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuthFirstN() As String
            Get
                Return CType(Me(Me.tableDictionary.AuthFirstNColumn),String)
            End Get
            Set
                Me(Me.tableDictionary.AuthFirstNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuthLastN() As String
            Get
                Return CType(Me(Me.tableDictionary.AuthLastNColumn),String)
            End Get
            Set
                Me(Me.tableDictionary.AuthLastNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuthEMail() As String
            Get
                Return CType(Me(Me.tableDictionary.AuthEMailColumn),String)
            End Get
            Set
                Me(Me.tableDictionary.AuthEMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuthWWW() As String
            Get
                If Me.IsAuthWWWNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDictionary.AuthWWWColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.AuthWWWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuthNote() As String
            Get
                If Me.IsAuthNoteNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDictionary.AuthNoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.AuthNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrigNick() As String
            Get
                If Me.IsOrigNickNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDictionary.OrigNickColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.OrigNickColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrigFirstN() As String
            Get
                If Me.IsOrigFirstNNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDictionary.OrigFirstNColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.OrigFirstNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrigLastN() As String
            Get
                If Me.IsOrigLastNNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDictionary.OrigLastNColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.OrigLastNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrigEMail() As String
            Get
                If Me.IsOrigEMailNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDictionary.OrigEMailColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.OrigEMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrigWWW() As String
            Get
                If Me.IsOrigWWWNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDictionary.OrigWWWColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.OrigWWWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrigSource() As String
            Get
                If Me.IsOrigSourceNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDictionary.OrigSourceColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.OrigSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrigNote() As String
            Get
                If Me.IsOrigNoteNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDictionary.OrigNoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableDictionary.OrigNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriICO1Null() As Boolean
            Return Me.IsNull(Me.tableDictionary.PriICO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriICO1Null()
            Me(Me.tableDictionary.PriICO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriICO2Null() As Boolean
            Return Me.IsNull(Me.tableDictionary.PriICO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriICO2Null()
            Me(Me.tableDictionary.PriICO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuthWWWNull() As Boolean
            Return Me.IsNull(Me.tableDictionary.AuthWWWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuthWWWNull()
            Me(Me.tableDictionary.AuthWWWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuthNoteNull() As Boolean
            Return Me.IsNull(Me.tableDictionary.AuthNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuthNoteNull()
            Me(Me.tableDictionary.AuthNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigNickNull() As Boolean
            Return Me.IsNull(Me.tableDictionary.OrigNickColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigNickNull()
            Me(Me.tableDictionary.OrigNickColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigFirstNNull() As Boolean
            Return Me.IsNull(Me.tableDictionary.OrigFirstNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigFirstNNull()
            Me(Me.tableDictionary.OrigFirstNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigLastNNull() As Boolean
            Return Me.IsNull(Me.tableDictionary.OrigLastNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigLastNNull()
            Me(Me.tableDictionary.OrigLastNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigEMailNull() As Boolean
            Return Me.IsNull(Me.tableDictionary.OrigEMailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigEMailNull()
            Me(Me.tableDictionary.OrigEMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigWWWNull() As Boolean
            Return Me.IsNull(Me.tableDictionary.OrigWWWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigWWWNull()
            Me(Me.tableDictionary.OrigWWWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigSourceNull() As Boolean
            Return Me.IsNull(Me.tableDictionary.OrigSourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigSourceNull()
            Me(Me.tableDictionary.OrigSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrigNoteNull() As Boolean
            Return Me.IsNull(Me.tableDictionary.OrigNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrigNoteNull()
            Me(Me.tableDictionary.OrigNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetWordRows() As WordRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Word_in_Dictionary")),WordRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RelationRow
        Inherits Global.System.Data.DataRow
        
        Private tableRelation As RelationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRelation = CType(Me.Table,RelationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property From() As Long
            Get
                Return CType(Me(Me.tableRelation.FromColumn),Long)
            End Get
            Set
                Me(Me.tableRelation.FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _To() As Long
            Get
                Return CType(Me(Me.tableRelation.ToColumn),Long)
            End Get
            Set
                Me(Me.tableRelation.ToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As Byte
            Get
                Return CType(Me(Me.tableRelation.TypeColumn),Byte)
            End Get
            Set
                Me(Me.tableRelation.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WordRowByRelationTo() As WordRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RelationTo")),WordRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RelationTo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WordRow() As WordRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RelationFrom")),WordRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RelationFrom"))
            End Set
        End Property
        
        Public Property RelationType() As Global.MidaRel.ImportExport.enmRelation
            Get
                Return CType(Me.Type,Global.MidaRel.ImportExport.enmRelation)
            End Get
            Set
                Me.Type = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TranslationRow
        Inherits Global.System.Data.DataRow
        
        Private tableTranslation As TranslationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTranslation = CType(Me.Table,TranslationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W1() As Long
            Get
                Return CType(Me(Me.tableTranslation.W1Column),Long)
            End Get
            Set
                Me(Me.tableTranslation.W1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W2() As Long
            Get
                Return CType(Me(Me.tableTranslation.W2Column),Long)
            End Get
            Set
                Me(Me.tableTranslation.W2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WordRowByTranslation2() As WordRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Translation2")),WordRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Translation2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WordRowByTranslation1() As WordRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Translation1")),WordRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Translation1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WordRow
        Inherits Global.System.Data.DataRow
        
        Private tableWord As WordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWord = CType(Me.Table,WordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableWord.IDColumn),Long)
            End Get
            Set
                Me(Me.tableWord.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dic() As Integer
            Get
                Return CType(Me(Me.tableWord.DicColumn),Integer)
            End Get
            Set
                Me(Me.tableWord.DicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lang() As Byte
            Get
                Return CType(Me(Me.tableWord.LangColumn),Byte)
            End Get
            Set
                Me(Me.tableWord.LangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Native() As String
            Get
                Return CType(Me(Me.tableWord.NativeColumn),String)
            End Get
            Set
                Me(Me.tableWord.NativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Latin() As String
            Get
                If Me.IsLatinNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWord.LatinColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWord.LatinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As Short
            Get
                Try 
                    Return CType(Me(Me.tableWord.TypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'Word' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWord.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                If Me.IsNoteNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWord.NoteColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWord.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DictionaryRow() As DictionaryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Word_in_Dictionary")),DictionaryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Word_in_Dictionary"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLatinNull() As Boolean
            Return Me.IsNull(Me.tableWord.LatinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLatinNull()
            Me(Me.tableWord.LatinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableWord.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableWord.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableWord.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableWord.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTralnslationRowsByTranslation2() As TranslationRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Translation2")),TranslationRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTralnslationRowsByTranslation1() As TranslationRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Translation1")),TranslationRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRelationRowsByRelationTo() As RelationRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("RelationTo")),RelationRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRelationRows() As RelationRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("RelationFrom")),RelationRow())
        End Function
        
        Private _DictionaryRow As DictionaryRow

        Public Function GetDictionary() As DictionaryRow
            If _DictionaryRow Is Nothing Then
                Dim taDic As New MidaRelDataTableAdapters.taDictionary
                Dim tbl = taDic.GetByID(Me.Dic)
                If tbl.Rows.Count > 0 Then
                    _DictionaryRow = tbl.Rows(0)
                    Return tbl.Rows(0)
                Else
                    Return Nothing
                End If
            Else
                Return _DictionaryRow
            End If
        End Function

        Public ReadOnly Property LngCode() As String
            Get
                If Me.Lang = 1 Then
                    Return Me.GetDictionary.Lang1Code
                Else
                    Return Me.GetDictionary.Lang2Code
                End If
            End Get
        End Property
        Public Function GetTranslations() As WordDataTable
            Dim taW As New MidaRelDataTableAdapters.taWord
            Return taW.GetWordTranslations(Me.ID, Tools.VisualBasic.Interaction.iif(Me.Lang = 1, 2, 1))
        End Function
        Public Function GetRelations(Type As ImportExport.enmRelation, Optional Back As Boolean = False) As WordDataTable
            Dim taW As New MidaRelDataTableAdapters.taWord
            Return taW.GetRelations(Me.ID, Type, Back)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CombinationRow
        Inherits Global.System.Data.DataRow
        
        Private tableCombination As CombinationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCombination = CType(Me.Table,CombinationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lang1Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableCombination.Lang1CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lang1Code' in table 'Combination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCombination.Lang1CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lang2Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableCombination.Lang2CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lang2Code' in table 'Combination' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCombination.Lang2CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLang1CodeNull() As Boolean
            Return Me.IsNull(Me.tableCombination.Lang1CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLang1CodeNull()
            Me(Me.tableCombination.Lang1CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLang2CodeNull() As Boolean
            Return Me.IsNull(Me.tableCombination.Lang2CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLang2CodeNull()
            Me(Me.tableCombination.Lang2CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Overrides Function ToString() As String
            Return Lang1Code & " - " & Lang2Code
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DictionaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DictionaryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DictionaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DictionaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RelationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RelationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RelationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RelationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TranslationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TranslationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TranslationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TranslationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WordRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WordRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As WordRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As WordRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CombinationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CombinationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CombinationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CombinationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
