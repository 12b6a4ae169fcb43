'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BJDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class BJDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblSiteHistory As tblSiteHistoryDataTable
    
    Private tabletblBird As tblBirdDataTable
    
    Private tabletblJournal As tblJournalDataTable
    
    Private tabletblSighting As tblSightingDataTable
    
    Private tabletblSite As tblSiteDataTable
    
    Private relationtblSitetblJournal As Global.System.Data.DataRelation
    
    Private relationtblBirdtblSighting As Global.System.Data.DataRelation
    
    Private relationtblJournaltblSighting As Global.System.Data.DataRelation
    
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
            AddHandler Me.Relations.CollectionChanged,schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblSiteHistory")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteHistoryDataTable(ds.Tables("tblSiteHistory")))
            End If
            If (Not (ds.Tables("tblBird")) Is Nothing) Then
                MyBase.Tables.Add(New tblBirdDataTable(ds.Tables("tblBird")))
            End If
            If (Not (ds.Tables("tblJournal")) Is Nothing) Then
                MyBase.Tables.Add(New tblJournalDataTable(ds.Tables("tblJournal")))
            End If
            If (Not (ds.Tables("tblSighting")) Is Nothing) Then
                MyBase.Tables.Add(New tblSightingDataTable(ds.Tables("tblSighting")))
            End If
            If (Not (ds.Tables("tblSite")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteDataTable(ds.Tables("tblSite")))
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
        AddHandler Me.Relations.CollectionChanged,schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSiteHistory() As tblSiteHistoryDataTable
        Get
            Return Me.tabletblSiteHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBird() As tblBirdDataTable
        Get
            Return Me.tabletblBird
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblJournal() As tblJournalDataTable
        Get
            Return Me.tabletblJournal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSighting() As tblSightingDataTable
        Get
            Return Me.tabletblSighting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSite() As tblSiteDataTable
        Get
            Return Me.tabletblSite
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
        Dim cln As BJDataSet = CType(MyBase.Clone,BJDataSet)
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
            If (Not (ds.Tables("tblSiteHistory")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteHistoryDataTable(ds.Tables("tblSiteHistory")))
            End If
            If (Not (ds.Tables("tblBird")) Is Nothing) Then
                MyBase.Tables.Add(New tblBirdDataTable(ds.Tables("tblBird")))
            End If
            If (Not (ds.Tables("tblJournal")) Is Nothing) Then
                MyBase.Tables.Add(New tblJournalDataTable(ds.Tables("tblJournal")))
            End If
            If (Not (ds.Tables("tblSighting")) Is Nothing) Then
                MyBase.Tables.Add(New tblSightingDataTable(ds.Tables("tblSighting")))
            End If
            If (Not (ds.Tables("tblSite")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteDataTable(ds.Tables("tblSite")))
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
        Me.tabletblSiteHistory = CType(MyBase.Tables("tblSiteHistory"),tblSiteHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSiteHistory) Is Nothing) Then
                Me.tabletblSiteHistory.InitVars
            End If
        End If
        Me.tabletblBird = CType(MyBase.Tables("tblBird"),tblBirdDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBird) Is Nothing) Then
                Me.tabletblBird.InitVars
            End If
        End If
        Me.tabletblJournal = CType(MyBase.Tables("tblJournal"),tblJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblJournal) Is Nothing) Then
                Me.tabletblJournal.InitVars
            End If
        End If
        Me.tabletblSighting = CType(MyBase.Tables("tblSighting"),tblSightingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSighting) Is Nothing) Then
                Me.tabletblSighting.InitVars
            End If
        End If
        Me.tabletblSite = CType(MyBase.Tables("tblSite"),tblSiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSite) Is Nothing) Then
                Me.tabletblSite.InitVars
            End If
        End If
        Me.relationtblSitetblJournal = Me.Relations("tblSitetblJournal")
        Me.relationtblBirdtblSighting = Me.Relations("tblBirdtblSighting")
        Me.relationtblJournaltblSighting = Me.Relations("tblJournaltblSighting")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "BJDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BJDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblSiteHistory = New tblSiteHistoryDataTable()
        MyBase.Tables.Add(Me.tabletblSiteHistory)
        Me.tabletblBird = New tblBirdDataTable()
        MyBase.Tables.Add(Me.tabletblBird)
        Me.tabletblJournal = New tblJournalDataTable()
        MyBase.Tables.Add(Me.tabletblJournal)
        Me.tabletblSighting = New tblSightingDataTable()
        MyBase.Tables.Add(Me.tabletblSighting)
        Me.tabletblSite = New tblSiteDataTable()
        MyBase.Tables.Add(Me.tabletblSite)
        Me.relationtblSitetblJournal = New Global.System.Data.DataRelation("tblSitetblJournal", New Global.System.Data.DataColumn() {Me.tabletblSite.SiteIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblJournal.SiteIDColumn}, false)
        Me.Relations.Add(Me.relationtblSitetblJournal)
        Me.relationtblBirdtblSighting = New Global.System.Data.DataRelation("tblBirdtblSighting", New Global.System.Data.DataColumn() {Me.tabletblBird.CommonIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSighting.BirdIDColumn}, false)
        Me.Relations.Add(Me.relationtblBirdtblSighting)
        Me.relationtblJournaltblSighting = New Global.System.Data.DataRelation("tblJournaltblSighting", New Global.System.Data.DataColumn() {Me.tabletblJournal.JournalIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSighting.JournalIDColumn}, false)
        Me.Relations.Add(Me.relationtblJournaltblSighting)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSiteHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblBird() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblJournal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSighting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSite() As Boolean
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
        Dim ds As BJDataSet = New BJDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSiteHistoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnJPName As Global.System.Data.DataColumn
        
        Private columnUSName As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columnExpr2 As Global.System.Data.DataColumn
        
        Private columnExpr3 As Global.System.Data.DataColumn
        
        Private columnDateTimeSighted As Global.System.Data.DataColumn
        
        Private columnJPID As Global.System.Data.DataColumn
        
        Private columnUSID As Global.System.Data.DataColumn
        
        Private columnJPMoku As Global.System.Data.DataColumn
        
        Private columnJPKa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSiteHistory"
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
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JPNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJPName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimeSightedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimeSighted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JPIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJPID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JPMokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJPMoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JPKaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJPKa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSiteHistoryRow
            Get
                Return CType(Me.Rows(index),tblSiteHistoryRow)
            End Get
        End Property
        
        Public Event tblSiteHistoryRowChanging As tblSiteHistoryRowChangeEventHandler
        
        Public Event tblSiteHistoryRowChanged As tblSiteHistoryRowChangeEventHandler
        
        Public Event tblSiteHistoryRowDeleting As tblSiteHistoryRowChangeEventHandler
        
        Public Event tblSiteHistoryRowDeleted As tblSiteHistoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSiteHistoryRow(ByVal row As tblSiteHistoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSiteHistoryRow(ByVal SiteID As Integer, ByVal JPName As String, ByVal USName As String, ByVal Expr1 As Integer, ByVal Expr2 As Integer, ByVal DateTimeSighted As Date, ByVal JPID As Integer, ByVal USID As Integer, ByVal JPMoku As String, ByVal JPKa As String) As tblSiteHistoryRow
            Dim rowtblSiteHistoryRow As tblSiteHistoryRow = CType(Me.NewRow,tblSiteHistoryRow)
            rowtblSiteHistoryRow.ItemArray = New Object() {SiteID, JPName, USName, Expr1, Expr2, Nothing, DateTimeSighted, JPID, USID, JPMoku, JPKa}
            Me.Rows.Add(rowtblSiteHistoryRow)
            Return rowtblSiteHistoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSiteHistoryDataTable = CType(MyBase.Clone,tblSiteHistoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSiteHistoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnJPName = MyBase.Columns("JPName")
            Me.columnUSName = MyBase.Columns("USName")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnExpr3 = MyBase.Columns("Expr3")
            Me.columnDateTimeSighted = MyBase.Columns("DateTimeSighted")
            Me.columnJPID = MyBase.Columns("JPID")
            Me.columnUSID = MyBase.Columns("USID")
            Me.columnJPMoku = MyBase.Columns("JPMoku")
            Me.columnJPKa = MyBase.Columns("JPKa")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnJPName = New Global.System.Data.DataColumn("JPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPName)
            Me.columnUSName = New Global.System.Data.DataColumn("USName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSName)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnExpr3 = New Global.System.Data.DataColumn("Expr3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3)
            Me.columnDateTimeSighted = New Global.System.Data.DataColumn("DateTimeSighted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimeSighted)
            Me.columnJPID = New Global.System.Data.DataColumn("JPID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPID)
            Me.columnUSID = New Global.System.Data.DataColumn("USID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSID)
            Me.columnJPMoku = New Global.System.Data.DataColumn("JPMoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPMoku)
            Me.columnJPKa = New Global.System.Data.DataColumn("JPKa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPKa)
            Me.columnJPName.MaxLength = 255
            Me.columnUSName.MaxLength = 255
            Me.columnExpr3.AutoIncrement = true
            Me.columnJPMoku.MaxLength = 255
            Me.columnJPKa.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSiteHistoryRow() As tblSiteHistoryRow
            Return CType(Me.NewRow,tblSiteHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSiteHistoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSiteHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSiteHistoryRowChanged(Me, New tblSiteHistoryRowChangeEvent(CType(e.Row,tblSiteHistoryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSiteHistoryRowChanging(Me, New tblSiteHistoryRowChangeEvent(CType(e.Row,tblSiteHistoryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSiteHistoryRowDeleted(Me, New tblSiteHistoryRowChangeEvent(CType(e.Row,tblSiteHistoryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSiteHistoryRowDeleting(Me, New tblSiteHistoryRowChangeEvent(CType(e.Row,tblSiteHistoryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSiteHistoryRow(ByVal row As tblSiteHistoryRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
