Option Strict Off
Option Explicit On

Partial Public Class BJDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSiteHistoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTimeSightedNull()
            Me(Me.tabletblSiteHistory.DateTimeSightedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSiteHistory.JPIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPIDNull()
            Me(Me.tabletblSiteHistory.JPIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSiteHistory.USIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSIDNull()
            Me(Me.tabletblSiteHistory.USIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPMokuNull() As Boolean
            Return Me.IsNull(Me.tabletblSiteHistory.JPMokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPMokuNull()
            Me(Me.tabletblSiteHistory.JPMokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPKaNull() As Boolean
            Return Me.IsNull(Me.tabletblSiteHistory.JPKaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPKaNull()
            Me(Me.tabletblSiteHistory.JPKaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblBirdRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBird As tblBirdDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBird = CType(Me.Table,tblBirdDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommonID() As Integer
            Get
                Return CType(Me(Me.tabletblBird.CommonIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBird.CommonIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.JPIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'JPID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.JPIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPMoku() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.JPMokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'JPMoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.JPMokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPKa() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.JPKaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'JPKa' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.JPKaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.JPNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'JPName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.JPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yomi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.YomiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'Yomi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.YomiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.USIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'USID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.USIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.USNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'USName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.USNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Order() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.OrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'Order' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Family() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.FamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'Family' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.FamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ScientificName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.ScientificNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'ScientificName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.ScientificNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.Check1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'Check1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.Check1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstCheckDate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.FirstCheckDate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'FirstCheckDate1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.FirstCheckDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.Check2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'Check2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.Check2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstCheckDate2() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.FirstCheckDate2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'FirstCheckDate2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.FirstCheckDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Check3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.Check3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'Check3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.Check3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstCheckDate3() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.FirstCheckDate3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'FirstCheckDate3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.FirstCheckDate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'Note' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Length() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.LengthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'Length' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Width() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.WidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'Width' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Habitat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.HabitatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'Habitat' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.HabitatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldMarks() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBird.FieldMarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblBird' にある列 'FieldMarks' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBird.FieldMarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPIDNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.JPIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPIDNull()
            Me(Me.tabletblBird.JPIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPMokuNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.JPMokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPMokuNull()
            Me(Me.tabletblBird.JPMokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPKaNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.JPKaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPKaNull()
            Me(Me.tabletblBird.JPKaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPNameNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.JPNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPNameNull()
            Me(Me.tabletblBird.JPNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYomiNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.YomiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYomiNull()
            Me(Me.tabletblBird.YomiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSIDNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.USIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSIDNull()
            Me(Me.tabletblBird.USIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSNameNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.USNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSNameNull()
            Me(Me.tabletblBird.USNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.OrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderNull()
            Me(Me.tabletblBird.OrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.FamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyNull()
            Me(Me.tabletblBird.FamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScientificNameNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.ScientificNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScientificNameNull()
            Me(Me.tabletblBird.ScientificNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheck1Null() As Boolean
            Return Me.IsNull(Me.tabletblBird.Check1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheck1Null()
            Me(Me.tabletblBird.Check1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstCheckDate1Null() As Boolean
            Return Me.IsNull(Me.tabletblBird.FirstCheckDate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstCheckDate1Null()
            Me(Me.tabletblBird.FirstCheckDate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheck2Null() As Boolean
            Return Me.IsNull(Me.tabletblBird.Check2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheck2Null()
            Me(Me.tabletblBird.Check2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstCheckDate2Null() As Boolean
            Return Me.IsNull(Me.tabletblBird.FirstCheckDate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstCheckDate2Null()
            Me(Me.tabletblBird.FirstCheckDate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheck3Null() As Boolean
            Return Me.IsNull(Me.tabletblBird.Check3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheck3Null()
            Me(Me.tabletblBird.Check3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstCheckDate3Null() As Boolean
            Return Me.IsNull(Me.tabletblBird.FirstCheckDate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstCheckDate3Null()
            Me(Me.tabletblBird.FirstCheckDate3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tabletblBird.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLengthNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLengthNull()
            Me(Me.tabletblBird.LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWidthNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.WidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWidthNull()
            Me(Me.tabletblBird.WidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHabitatNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.HabitatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHabitatNull()
            Me(Me.tabletblBird.HabitatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldMarksNull() As Boolean
            Return Me.IsNull(Me.tabletblBird.FieldMarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldMarksNull()
            Me(Me.tabletblBird.FieldMarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblSightingRows() As tblSightingRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblBirdtblSighting")),tblSightingRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblJournalRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblJournal As tblJournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblJournal = CType(Me.Table,tblJournalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JournalID() As Integer
            Get
                Return CType(Me(Me.tabletblJournal.JournalIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblJournal.JournalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblJournal.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblJournal' にある列 'Date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJournal.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblJournal.TimeStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblJournal' にある列 'TimeStart' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJournal.TimeStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblJournal.TimeEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblJournal' にある列 'TimeEnd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJournal.TimeEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weather() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblJournal.WeatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblJournal' にある列 'Weather' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJournal.WeatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblJournal.SiteIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblJournal' にある列 'SiteID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJournal.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Participants() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblJournal.ParticipantsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblJournal' にある列 'Participants' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJournal.ParticipantsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblJournal.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblJournal' にある列 'Note' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJournal.NoteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
