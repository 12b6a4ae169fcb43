Partial Public Class BJDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblJournalRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSiteRow() As tblSiteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblSitetblJournal")),tblSiteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblSitetblJournal"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tabletblJournal.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tabletblJournal.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeStartNull() As Boolean
            Return Me.IsNull(Me.tabletblJournal.TimeStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeStartNull()
            Me(Me.tabletblJournal.TimeStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeEndNull() As Boolean
            Return Me.IsNull(Me.tabletblJournal.TimeEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeEndNull()
            Me(Me.tabletblJournal.TimeEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeatherNull() As Boolean
            Return Me.IsNull(Me.tabletblJournal.WeatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeatherNull()
            Me(Me.tabletblJournal.WeatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteIDNull() As Boolean
            Return Me.IsNull(Me.tabletblJournal.SiteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteIDNull()
            Me(Me.tabletblJournal.SiteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParticipantsNull() As Boolean
            Return Me.IsNull(Me.tabletblJournal.ParticipantsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParticipantsNull()
            Me(Me.tabletblJournal.ParticipantsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tabletblJournal.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tabletblJournal.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblSightingRows() As tblSightingRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblJournaltblSighting")),tblSightingRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSightingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSighting As tblSightingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSighting = CType(Me.Table,tblSightingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SightingID() As Integer
            Get
                Return CType(Me(Me.tabletblSighting.SightingIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSighting.SightingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JournalID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSighting.JournalIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSighting' にある列 'JournalID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSighting.JournalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSighting.BirdIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSighting' にある列 'BirdID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSighting.BirdIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HowMany() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblSighting.HowManyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSighting' にある列 'HowMany' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSighting.HowManyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimeSighted() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblSighting.DateTimeSightedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSighting' にある列 'DateTimeSighted' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSighting.DateTimeSightedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSighting.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSighting' にある列 'Note' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSighting.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBirdRow() As tblBirdRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblBirdtblSighting")),tblBirdRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblBirdtblSighting"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblJournalRow() As tblJournalRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblJournaltblSighting")),tblJournalRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblJournaltblSighting"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJournalIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSighting.JournalIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJournalIDNull()
            Me(Me.tabletblSighting.JournalIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirdIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSighting.BirdIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirdIDNull()
            Me(Me.tabletblSighting.BirdIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHowManyNull() As Boolean
            Return Me.IsNull(Me.tabletblSighting.HowManyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHowManyNull()
            Me(Me.tabletblSighting.HowManyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTimeSightedNull() As Boolean
            Return Me.IsNull(Me.tabletblSighting.DateTimeSightedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTimeSightedNull()
            Me(Me.tabletblSighting.DateTimeSightedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tabletblSighting.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tabletblSighting.NoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSiteRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSite As tblSiteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSite = CType(Me.Table,tblSiteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As Integer
            Get
                Return CType(Me(Me.tabletblSite.SiteIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSite.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'SiteName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefecture() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.PrefectureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Prefecture' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.PrefectureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.SiteAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'SiteAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.SiteAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Admin() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AdminColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Admin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AdminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Contact' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.ContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitorCenter() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.VisitorCenterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'VisitorCenter' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.VisitorCenterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Admission() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AdmissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Admission' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AdmissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parking() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.ParkingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Parking' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.ParkingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpenClose() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.OpenCloseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'OpenClose' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.OpenCloseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Type' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Accessibility() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AccessibilityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Accessibility' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AccessibilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Note' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evaluation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.EvaluationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Evaluation' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.EvaluationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Photography() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.PhotographyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Photography' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.PhotographyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jan() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.JanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Jan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.JanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Feb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.FebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Feb' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.FebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.MarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Mar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.MarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Apr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AprColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Apr' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property May() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.MayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'May' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.MayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jun() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.JunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Jun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.JunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jul() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.JulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Jul' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.JulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aug() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AugColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Aug' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sep() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.SepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Sep' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.SepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Oct() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.OctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Oct' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.OctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nov() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.NovColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Nov' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.NovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dec() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.DecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Dec' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.DecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Habitat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.HabitatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'Habitat' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.HabitatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirdingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.BirdingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblSite' にある列 'BirdingTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.BirdingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.SiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteNameNull()
            Me(Me.tabletblSite.SiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrefectureNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.PrefectureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrefectureNull()
            Me(Me.tabletblSite.PrefectureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.SiteAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteAddressNull()
            Me(Me.tabletblSite.SiteAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdminNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AdminColumn)
        End Function
        
    End Class
    
End Class
