Partial Public Class BJDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class tblSiteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeb
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJun
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJul
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAug
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSep
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOct
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNov
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDec
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HabitatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHabitat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BirdingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirdingTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSiteRow
            Get
                Return CType(Me.Rows(index), tblSiteRow)
            End Get
        End Property

        Public Event tblSiteRowChanging As tblSiteRowChangeEventHandler

        Public Event tblSiteRowChanged As tblSiteRowChangeEventHandler

        Public Event tblSiteRowDeleting As tblSiteRowChangeEventHandler

        Public Event tblSiteRowDeleted As tblSiteRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddtblSiteRow(ByVal row As tblSiteRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddtblSiteRow(ByVal SiteName As String, ByVal Prefecture As String, ByVal SiteAddress As String, ByVal Admin As String, ByVal Contact As String, ByVal VisitorCenter As String, ByVal Admission As String, ByVal Parking As String, ByVal OpenClose As String, ByVal Type As String, ByVal Accessibility As String, ByVal Note As String, ByVal Evaluation As String, ByVal Photography As String, ByVal Jan As String, ByVal Feb As String, ByVal Mar As String, ByVal Apr As String, ByVal May As String, ByVal Jun As String, ByVal Jul As String, ByVal Aug As String, ByVal Sep As String, ByVal Oct As String, ByVal Nov As String, ByVal Dec As String, ByVal Habitat As String, ByVal BirdingTime As String) As tblSiteRow
            Dim rowtblSiteRow As tblSiteRow = CType(Me.NewRow, tblSiteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SiteName, Prefecture, SiteAddress, Admin, Contact, VisitorCenter, Admission, Parking, OpenClose, Type, Accessibility, Note, Evaluation, Photography, Jan, Feb, Mar, Apr, May, Jun, Jul, Aug, Sep, Oct, Nov, Dec, Habitat, BirdingTime}
            rowtblSiteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSiteRow)
            Return rowtblSiteRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBySiteID(ByVal SiteID As Integer) As tblSiteRow
            Return CType(Me.Rows.Find(New Object() {SiteID}), tblSiteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSiteDataTable = CType(MyBase.Clone, tblSiteDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSiteDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnSiteName = MyBase.Columns("SiteName")
            Me.columnPrefecture = MyBase.Columns("Prefecture")
            Me.columnSiteAddress = MyBase.Columns("SiteAddress")
            Me.columnAdmin = MyBase.Columns("Admin")
            Me.columnContact = MyBase.Columns("Contact")
            Me.columnVisitorCenter = MyBase.Columns("VisitorCenter")
            Me.columnAdmission = MyBase.Columns("Admission")
            Me.columnParking = MyBase.Columns("Parking")
            Me.columnOpenClose = MyBase.Columns("OpenClose")
            Me.columnType = MyBase.Columns("Type")
            Me.columnAccessibility = MyBase.Columns("Accessibility")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnEvaluation = MyBase.Columns("Evaluation")
            Me.columnPhotography = MyBase.Columns("Photography")
            Me.columnJan = MyBase.Columns("Jan")
            Me.columnFeb = MyBase.Columns("Feb")
            Me.columnMar = MyBase.Columns("Mar")
            Me.columnApr = MyBase.Columns("Apr")
            Me.columnMay = MyBase.Columns("May")
            Me.columnJun = MyBase.Columns("Jun")
            Me.columnJul = MyBase.Columns("Jul")
            Me.columnAug = MyBase.Columns("Aug")
            Me.columnSep = MyBase.Columns("Sep")
            Me.columnOct = MyBase.Columns("Oct")
            Me.columnNov = MyBase.Columns("Nov")
            Me.columnDec = MyBase.Columns("Dec")
            Me.columnHabitat = MyBase.Columns("Habitat")
            Me.columnBirdingTime = MyBase.Columns("BirdingTime")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteName)
            Me.columnPrefecture = New Global.System.Data.DataColumn("Prefecture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefecture)
            Me.columnSiteAddress = New Global.System.Data.DataColumn("SiteAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteAddress)
            Me.columnAdmin = New Global.System.Data.DataColumn("Admin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmin)
            Me.columnContact = New Global.System.Data.DataColumn("Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact)
            Me.columnVisitorCenter = New Global.System.Data.DataColumn("VisitorCenter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitorCenter)
            Me.columnAdmission = New Global.System.Data.DataColumn("Admission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdmission)
            Me.columnParking = New Global.System.Data.DataColumn("Parking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParking)
            Me.columnOpenClose = New Global.System.Data.DataColumn("OpenClose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenClose)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnAccessibility = New Global.System.Data.DataColumn("Accessibility", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessibility)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnEvaluation = New Global.System.Data.DataColumn("Evaluation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvaluation)
            Me.columnPhotography = New Global.System.Data.DataColumn("Photography", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhotography)
            Me.columnJan = New Global.System.Data.DataColumn("Jan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJan)
            Me.columnFeb = New Global.System.Data.DataColumn("Feb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeb)
            Me.columnMar = New Global.System.Data.DataColumn("Mar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMar)
            Me.columnApr = New Global.System.Data.DataColumn("Apr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApr)
            Me.columnMay = New Global.System.Data.DataColumn("May", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMay)
            Me.columnJun = New Global.System.Data.DataColumn("Jun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJun)
            Me.columnJul = New Global.System.Data.DataColumn("Jul", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJul)
            Me.columnAug = New Global.System.Data.DataColumn("Aug", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAug)
            Me.columnSep = New Global.System.Data.DataColumn("Sep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSep)
            Me.columnOct = New Global.System.Data.DataColumn("Oct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOct)
            Me.columnNov = New Global.System.Data.DataColumn("Nov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNov)
            Me.columnDec = New Global.System.Data.DataColumn("Dec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDec)
            Me.columnHabitat = New Global.System.Data.DataColumn("Habitat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHabitat)
            Me.columnBirdingTime = New Global.System.Data.DataColumn("BirdingTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirdingTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSiteID}, True))
            Me.columnSiteID.AutoIncrement = True
            Me.columnSiteID.AllowDBNull = False
            Me.columnSiteID.Unique = True
            Me.columnSiteName.MaxLength = 50
            Me.columnPrefecture.MaxLength = 50
            Me.columnSiteAddress.MaxLength = 50
            Me.columnAdmin.MaxLength = 50
            Me.columnContact.MaxLength = 50
            Me.columnVisitorCenter.MaxLength = 50
            Me.columnAdmission.MaxLength = 50
            Me.columnParking.MaxLength = 50
            Me.columnOpenClose.MaxLength = 50
            Me.columnType.MaxLength = 50
            Me.columnAccessibility.MaxLength = 50
            Me.columnNote.MaxLength = 536870910
            Me.columnEvaluation.MaxLength = 50
            Me.columnPhotography.MaxLength = 50
            Me.columnJan.MaxLength = 50
            Me.columnFeb.MaxLength = 50
            Me.columnMar.MaxLength = 50
            Me.columnApr.MaxLength = 50
            Me.columnMay.MaxLength = 50
            Me.columnJun.MaxLength = 50
            Me.columnJul.MaxLength = 50
            Me.columnAug.MaxLength = 50
            Me.columnSep.MaxLength = 50
            Me.columnOct.MaxLength = 50
            Me.columnNov.MaxLength = 50
            Me.columnDec.MaxLength = 50
            Me.columnHabitat.MaxLength = 50
            Me.columnBirdingTime.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewtblSiteRow() As tblSiteRow
            Return CType(Me.NewRow, tblSiteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSiteRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSiteRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSiteRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSiteRowChanged(Me, New tblSiteRowChangeEvent(CType(e.Row, tblSiteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSiteRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSiteRowChanging(Me, New tblSiteRowChangeEvent(CType(e.Row, tblSiteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSiteRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSiteRowDeleted(Me, New tblSiteRowChangeEvent(CType(e.Row, tblSiteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSiteRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSiteRowDeleting(Me, New tblSiteRowChangeEvent(CType(e.Row, tblSiteRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovetblSiteRow(ByVal row As tblSiteRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As BJDataSet = New BJDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblSiteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class tblSiteHistoryRow
        Inherits Global.System.Data.DataRow

        Private tabletblSiteHistory As tblSiteHistoryDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSiteHistory = CType(Me.Table, tblSiteHistoryDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SiteID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSiteHistory.SiteIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSiteHistory' にある列 'SiteID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tabletblSiteHistory.SiteIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property JPName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSiteHistory.JPNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSiteHistory' にある列 'JPName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tabletblSiteHistory.JPNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property USName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSiteHistory.USNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSiteHistory' にある列 'USName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tabletblSiteHistory.USNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Expr1() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSiteHistory.Expr1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSiteHistory' にある列 'Expr1' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tabletblSiteHistory.Expr1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Expr2() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSiteHistory.Expr2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSiteHistory' にある列 'Expr2' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tabletblSiteHistory.Expr2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Expr3() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSiteHistory.Expr3Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSiteHistory' にある列 'Expr3' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tabletblSiteHistory.Expr3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DateTimeSighted() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblSiteHistory.DateTimeSightedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSiteHistory' にある列 'DateTimeSighted' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblSiteHistory.DateTimeSightedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property JPID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSiteHistory.JPIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSiteHistory' にある列 'JPID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tabletblSiteHistory.JPIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property USID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSiteHistory.USIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSiteHistory' にある列 'USID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tabletblSiteHistory.USIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property JPMoku() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSiteHistory.JPMokuColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSiteHistory' にある列 'JPMoku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tabletblSiteHistory.JPMokuColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property JPKa() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSiteHistory.JPKaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSiteHistory' にある列 'JPKa' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tabletblSiteHistory.JPKaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSiteIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSiteHistory.SiteIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSiteIDNull()
            Me(Me.tabletblSiteHistory.SiteIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsJPNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSiteHistory.JPNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetJPNameNull()
            Me(Me.tabletblSiteHistory.JPNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUSNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSiteHistory.USNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUSNameNull()
            Me(Me.tabletblSiteHistory.USNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tabletblSiteHistory.Expr1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpr1Null()
            Me(Me.tabletblSiteHistory.Expr1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tabletblSiteHistory.Expr2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpr2Null()
            Me(Me.tabletblSiteHistory.Expr2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpr3Null() As Boolean
            Return Me.IsNull(Me.tabletblSiteHistory.Expr3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpr3Null()
            Me(Me.tabletblSiteHistory.Expr3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDateTimeSightedNull() As Boolean
            Return Me.IsNull(Me.tabletblSiteHistory.DateTimeSightedColumn)
        End Function

    End Class

End Class
