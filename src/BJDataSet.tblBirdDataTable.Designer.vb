Partial Public Class BJDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSiteHistoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BJDataSet = New BJDataSet()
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
            attribute2.FixedValue = "tblSiteHistoryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblBirdDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCommonID As Global.System.Data.DataColumn
        
        Private columnJPID As Global.System.Data.DataColumn
        
        Private columnJPMoku As Global.System.Data.DataColumn
        
        Private columnJPKa As Global.System.Data.DataColumn
        
        Private columnJPName As Global.System.Data.DataColumn
        
        Private columnYomi As Global.System.Data.DataColumn
        
        Private columnUSID As Global.System.Data.DataColumn
        
        Private columnUSName As Global.System.Data.DataColumn
        
        Private columnOrder As Global.System.Data.DataColumn
        
        Private columnFamily As Global.System.Data.DataColumn
        
        Private columnScientificName As Global.System.Data.DataColumn
        
        Private columnCheck1 As Global.System.Data.DataColumn
        
        Private columnFirstCheckDate1 As Global.System.Data.DataColumn
        
        Private columnCheck2 As Global.System.Data.DataColumn
        
        Private columnFirstCheckDate2 As Global.System.Data.DataColumn
        
        Private columnCheck3 As Global.System.Data.DataColumn
        
        Private columnFirstCheckDate3 As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnLength As Global.System.Data.DataColumn
        
        Private columnWidth As Global.System.Data.DataColumn
        
        Private columnHabitat As Global.System.Data.DataColumn
        
        Private columnFieldMarks As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBird"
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
        Public ReadOnly Property CommonIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommonID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JPIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJPID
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JPNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJPName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YomiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYomi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamilyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamily
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScientificNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScientificName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstCheckDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstCheckDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstCheckDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstCheckDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Check3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheck3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstCheckDate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstCheckDate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HabitatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHabitat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldMarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldMarks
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBirdRow
            Get
                Return CType(Me.Rows(index),tblBirdRow)
            End Get
        End Property
        
        Public Event tblBirdRowChanging As tblBirdRowChangeEventHandler
        
        Public Event tblBirdRowChanged As tblBirdRowChangeEventHandler
        
        Public Event tblBirdRowDeleting As tblBirdRowChangeEventHandler
        
        Public Event tblBirdRowDeleted As tblBirdRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblBirdRow(ByVal row As tblBirdRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblBirdRow( _
                    ByVal JPID As Integer,  _
                    ByVal JPMoku As String,  _
                    ByVal JPKa As String,  _
                    ByVal JPName As String,  _
                    ByVal Yomi As String,  _
                    ByVal USID As Integer,  _
                    ByVal USName As String,  _
                    ByVal Order As String,  _
                    ByVal Family As String,  _
                    ByVal ScientificName As String,  _
                    ByVal Check1 As Boolean,  _
                    ByVal FirstCheckDate1 As Date,  _
                    ByVal Check2 As Boolean,  _
                    ByVal FirstCheckDate2 As Date,  _
                    ByVal Check3 As Boolean,  _
                    ByVal FirstCheckDate3 As Date,  _
                    ByVal Note As String,  _
                    ByVal Length As String,  _
                    ByVal Width As String,  _
                    ByVal Habitat As String,  _
                    ByVal FieldMarks As String) As tblBirdRow
            Dim rowtblBirdRow As tblBirdRow = CType(Me.NewRow,tblBirdRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JPID, JPMoku, JPKa, JPName, Yomi, USID, USName, Order, Family, ScientificName, Check1, FirstCheckDate1, Check2, FirstCheckDate2, Check3, FirstCheckDate3, Note, Length, Width, Habitat, FieldMarks}
            rowtblBirdRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblBirdRow)
            Return rowtblBirdRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCommonID(ByVal CommonID As Integer) As tblBirdRow
            Return CType(Me.Rows.Find(New Object() {CommonID}),tblBirdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBirdDataTable = CType(MyBase.Clone,tblBirdDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBirdDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCommonID = MyBase.Columns("CommonID")
            Me.columnJPID = MyBase.Columns("JPID")
            Me.columnJPMoku = MyBase.Columns("JPMoku")
            Me.columnJPKa = MyBase.Columns("JPKa")
            Me.columnJPName = MyBase.Columns("JPName")
            Me.columnYomi = MyBase.Columns("Yomi")
            Me.columnUSID = MyBase.Columns("USID")
            Me.columnUSName = MyBase.Columns("USName")
            Me.columnOrder = MyBase.Columns("Order")
            Me.columnFamily = MyBase.Columns("Family")
            Me.columnScientificName = MyBase.Columns("ScientificName")
            Me.columnCheck1 = MyBase.Columns("Check1")
            Me.columnFirstCheckDate1 = MyBase.Columns("FirstCheckDate1")
            Me.columnCheck2 = MyBase.Columns("Check2")
            Me.columnFirstCheckDate2 = MyBase.Columns("FirstCheckDate2")
            Me.columnCheck3 = MyBase.Columns("Check3")
            Me.columnFirstCheckDate3 = MyBase.Columns("FirstCheckDate3")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnLength = MyBase.Columns("Length")
            Me.columnWidth = MyBase.Columns("Width")
            Me.columnHabitat = MyBase.Columns("Habitat")
            Me.columnFieldMarks = MyBase.Columns("FieldMarks")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCommonID = New Global.System.Data.DataColumn("CommonID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommonID)
            Me.columnJPID = New Global.System.Data.DataColumn("JPID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPID)
            Me.columnJPMoku = New Global.System.Data.DataColumn("JPMoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPMoku)
            Me.columnJPKa = New Global.System.Data.DataColumn("JPKa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPKa)
            Me.columnJPName = New Global.System.Data.DataColumn("JPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPName)
            Me.columnYomi = New Global.System.Data.DataColumn("Yomi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYomi)
            Me.columnUSID = New Global.System.Data.DataColumn("USID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSID)
            Me.columnUSName = New Global.System.Data.DataColumn("USName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSName)
            Me.columnOrder = New Global.System.Data.DataColumn("Order", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrder)
            Me.columnFamily = New Global.System.Data.DataColumn("Family", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamily)
            Me.columnScientificName = New Global.System.Data.DataColumn("ScientificName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScientificName)
            Me.columnCheck1 = New Global.System.Data.DataColumn("Check1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck1)
            Me.columnFirstCheckDate1 = New Global.System.Data.DataColumn("FirstCheckDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstCheckDate1)
            Me.columnCheck2 = New Global.System.Data.DataColumn("Check2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck2)
            Me.columnFirstCheckDate2 = New Global.System.Data.DataColumn("FirstCheckDate2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstCheckDate2)
            Me.columnCheck3 = New Global.System.Data.DataColumn("Check3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheck3)
            Me.columnFirstCheckDate3 = New Global.System.Data.DataColumn("FirstCheckDate3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstCheckDate3)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnLength = New Global.System.Data.DataColumn("Length", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLength)
            Me.columnWidth = New Global.System.Data.DataColumn("Width", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidth)
            Me.columnHabitat = New Global.System.Data.DataColumn("Habitat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHabitat)
            Me.columnFieldMarks = New Global.System.Data.DataColumn("FieldMarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldMarks)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCommonID}, true))
            Me.columnCommonID.AutoIncrement = true
            Me.columnCommonID.AllowDBNull = false
            Me.columnCommonID.Unique = true
            Me.columnJPMoku.MaxLength = 255
            Me.columnJPKa.MaxLength = 255
            Me.columnJPName.MaxLength = 255
            Me.columnYomi.MaxLength = 255
            Me.columnUSName.MaxLength = 255
            Me.columnOrder.MaxLength = 255
            Me.columnFamily.MaxLength = 255
            Me.columnScientificName.MaxLength = 255
            Me.columnNote.MaxLength = 536870910
            Me.columnLength.MaxLength = 50
            Me.columnWidth.MaxLength = 50
            Me.columnHabitat.MaxLength = 50
            Me.columnFieldMarks.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblBirdRow() As tblBirdRow
            Return CType(Me.NewRow,tblBirdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBirdRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBirdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblBirdRowChangedEvent) Is Nothing) Then
                RaiseEvent tblBirdRowChanged(Me, New tblBirdRowChangeEvent(CType(e.Row,tblBirdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblBirdRowChangingEvent) Is Nothing) Then
                RaiseEvent tblBirdRowChanging(Me, New tblBirdRowChangeEvent(CType(e.Row,tblBirdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblBirdRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblBirdRowDeleted(Me, New tblBirdRowChangeEvent(CType(e.Row,tblBirdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblBirdRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblBirdRowDeleting(Me, New tblBirdRowChangeEvent(CType(e.Row,tblBirdRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblBirdRow(ByVal row As tblBirdRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BJDataSet = New BJDataSet()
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
            attribute2.FixedValue = "tblBirdDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
        Private Sub tblBirdDataTable_tblBirdRowChanging(ByVal sender As System.Object, ByVal e As tblBirdRowChangeEvent) Handles Me.tblBirdRowChanging
            
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblJournalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnJournalID As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnTimeStart As Global.System.Data.DataColumn
        
        Private columnTimeEnd As Global.System.Data.DataColumn
        
        Private columnWeather As Global.System.Data.DataColumn
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnParticipants As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblJournal"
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
        Public ReadOnly Property JournalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournalID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParticipantsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParticipants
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblJournalRow
            Get
                Return CType(Me.Rows(index),tblJournalRow)
            End Get
        End Property
        
        Public Event tblJournalRowChanging As tblJournalRowChangeEventHandler
        
        Public Event tblJournalRowChanged As tblJournalRowChangeEventHandler
        
        Public Event tblJournalRowDeleting As tblJournalRowChangeEventHandler
        
    End Class
    
End Class
