''' <summary>
''' Holds one sighting as settable properties, with each date kept as a DateTime plus its own null
''' flag. The date properties are exposed as strings. An empty string sets the flag, and any other
''' string is parsed and clears it. Getters return "" while the flag is set, and otherwise return
''' the date's default ToString text. The Is...Null properties let callers read or force each flag
''' directly.
''' </summary>
Public Class SightedBirdClass
    Private intSightingID As Integer 'key
    Private intBirdID As Integer
    Private intJournalID As Integer 'key
    ''' <summary>
    ''' Only meaningful while blnIsDateTimeSightedNull is False, because an empty-string set raises
    ''' the flag but leaves the old value here.
    ''' </summary>
    Private dtSightedDate As DateTime
    Private strJPName As String
    Private strUSName As String
    Private intHowMany As Integer
    Private strNote As String
    Private blnCheck1 As Boolean
    Private blnCheck2 As Boolean
    Private blnCheck3 As Boolean
    ''' <summary>
    ''' Each date pairs by number with a blnIsFirstCheckDateNNull flag and, like dtSightedDate,
    ''' keeps its old value when marked null.
    ''' </summary>
    Private dtFirstCheckDate1 As DateTime
    Private dtFirstCheckDate2 As DateTime
    Private dtFirstCheckDate3 As DateTime

    ''' <summary>
    ''' All flags start False, so a new instance reports every date as present, holding the default
    ''' DateTime value, until a setter runs.
    ''' </summary>
    Private blnIsDateTimeSightedNull As Boolean
    Private blnIsFirstCheckDate1Null As Boolean
    Private blnIsFirstCheckDate2Null As Boolean
    Private blnIsFirstCheckDate3Null As Boolean

    Public Property SightingID() As Integer
        Get
            Return intSightingID
        End Get
        Set(ByVal Value As Integer)
            intSightingID = Value
        End Set
    End Property

    Public Property BirdID() As Integer
        Get
            Return intBirdID
        End Get
        Set(ByVal Value As Integer)
            intBirdID = Value
        End Set
    End Property

    Public Property JournalID() As Integer
        Get
            Return intJournalID
        End Get
        Set(ByVal Value As Integer)
            intJournalID = Value
        End Set
    End Property
    ''' <summary>
    ''' Setting this to False directly exposes whatever dtSightedDate holds, possibly the default
    ''' value or one left from before an empty-string set.
    ''' </summary>
    Public Property IsSightedDateNull() As Boolean
        Get
            Return blnIsDateTimeSightedNull
        End Get
        Set(ByVal Value As Boolean)
            blnIsDateTimeSightedNull = Value
        End Set
    End Property
    ''' <summary>
    ''' The getter drops the time with .Date, but the parameterless ToString uses the current
    ''' culture's general pattern, so the text still carries a midnight time. That text parses back
    ''' through the setter when the culture is the same.
    ''' </summary>
    Public Property SightedDateString() As String
        Get
            If blnIsDateTimeSightedNull Then
                Return ""
            Else
                Return dtSightedDate.Date.ToString
            End If
        End Get
        Set(ByVal Value As String)
            ' VB string equality treats Nothing as equal to "", so assigning Nothing also marks
            ' the date null.
            If Value = "" Then
                blnIsDateTimeSightedNull = True
            Else
                ' Parse uses the current culture and throws FormatException on unreadable text,
                ' leaving the stored date and its null flag unchanged.
                dtSightedDate = DateTime.Parse(Value)
                blnIsDateTimeSightedNull = False
            End If
        End Set
    End Property

    Public Property JPName() As String
        Get
            Return strJPName
        End Get
        Set(ByVal Value As String)
            strJPName = Value
        End Set
    End Property

    Public Property USName() As String
        Get
            Return strUSName
        End Get
        Set(ByVal Value As String)
            strUSName = Value
        End Set
    End Property


    Public Property HowMany() As Integer
        Get
            Return intHowMany
        End Get
        Set(ByVal Value As Integer)
            intHowMany = Value
        End Set
    End Property

    Public Property Note() As String
        Get
            Return strNote
        End Get
        Set(ByVal Value As String)
            strNote = Value
        End Set
    End Property

    ''' <summary>
    ''' Check1 to Check3 are independent of the matching first-check dates, and setting a check here
    ''' neither records nor clears a date.
    ''' </summary>
    Public Property Check1() As Boolean
        Get
            Return blnCheck1
        End Get
        Set(ByVal Value As Boolean)
            blnCheck1 = Value
        End Set
    End Property

    Public Property Check2() As Boolean
        Get
            Return blnCheck2
        End Get
        Set(ByVal Value As Boolean)
            blnCheck2 = Value
        End Set
    End Property

    Public Property Check3() As Boolean
        Get
            Return blnCheck3
        End Get
        Set(ByVal Value As Boolean)
            blnCheck3 = Value
        End Set
    End Property

    ''' <summary>
    ''' Works like SightedDateString: "" or Nothing marks the date null, and other text goes through
    ''' DateTime.Parse, which throws on unreadable input.
    ''' </summary>
    Public Property FirstCheckDate1String() As String
        Get
            If blnIsFirstCheckDate1Null Then
                Return ""
            Else
                Return dtFirstCheckDate1.Date.ToString
            End If
        End Get
        Set(ByVal Value As String)
            If Value = "" Then
                blnIsFirstCheckDate1Null = True
            Else
                dtFirstCheckDate1 = DateTime.Parse(Value)
                blnIsFirstCheckDate1Null = False
            End If
        End Set
    End Property
    Public Property FirstCheckDate2String() As String
        Get
            If blnIsFirstCheckDate2Null Then
                Return ""
            Else
                Return dtFirstCheckDate2.Date.ToString
            End If
        End Get
        Set(ByVal Value As String)
            If Value = "" Then
                blnIsFirstCheckDate2Null = True
            Else
                dtFirstCheckDate2 = DateTime.Parse(Value)
                blnIsFirstCheckDate2Null = False
            End If
        End Set
    End Property
    Public Property FirstCheckDate3String() As String
        Get
            If blnIsFirstCheckDate3Null Then
                Return ""
            Else
                Return dtFirstCheckDate3.Date.ToString
            End If
        End Get
        Set(ByVal Value As String)
            If Value = "" Then
                blnIsFirstCheckDate3Null = True
            Else
                dtFirstCheckDate3 = DateTime.Parse(Value)
                blnIsFirstCheckDate3Null = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' These flags can be set independently of the stored dates, with the same effect as
    ''' IsSightedDateNull.
    ''' </summary>
    Public Property IsFirstCheckDate1Null() As Boolean
        Get
            Return blnIsFirstCheckDate1Null
        End Get
        Set(ByVal Value As Boolean)
            blnIsFirstCheckDate1Null = Value
        End Set
    End Property

    Public Property IsFirstCheckDate2Null() As Boolean
        Get
            Return blnIsFirstCheckDate2Null
        End Get
        Set(ByVal Value As Boolean)
            blnIsFirstCheckDate2Null = Value
        End Set
    End Property

    Public Property IsFirstCheckDate3Null() As Boolean
        Get
            Return blnIsFirstCheckDate3Null
        End Get
        Set(ByVal Value As Boolean)
            blnIsFirstCheckDate3Null = Value
        End Set
    End Property

End Class
