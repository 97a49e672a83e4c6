''' <summary>
''' Keeps app-wide values (dates, a period, a form status, IDs, place and ministry numbers, an image
''' number and a string) in Shared fields behind instance properties, so every New GlobAttributes
''' reads and writes the same values. One form can set a value through its own instance, and another
''' form sees it through a fresh instance. Nothing here resets the fields: until set, dates hold the
''' default Date, strings hold Nothing and numbers hold 0.
''' </summary>
Public Class GlobAttributes
    Shared _CurDate As Date
    ''' <summary>
    ''' With no As clause this property is Object, and the setter converts Value to Date at run
    ''' time, so a string that can't be read as a date throws InvalidCastException.
    ''' </summary>
    Public Property CurDate()
        Get
            Return _CurDate
        End Get
        Set(ByVal Value)
            _CurDate = Value
        End Set
    End Property

    Shared _MinDate As Date
    Public Property MinDate()
        Get
            Return _MinDate
        End Get
        Set(ByVal Value)
            _MinDate = Value
        End Set
    End Property

    Shared _MaxDate As Date
    Public Property MaxDate()
        Get
            Return _MaxDate
        End Get
        Set(ByVal Value)
            _MaxDate = Value
        End Set
    End Property

    Shared _Period As String
    Public Property Period()
        Get
            Return _Period
        End Get
        Set(ByVal Value)
            _Period = Value
        End Set
    End Property

    Shared _FrmStatus As String
    Public Property FrmStatus()
        Get
            Return _FrmStatus
        End Get
        Set(ByVal Value)
            _FrmStatus = Value
        End Set
    End Property

    Shared _ID As String
    Public Property ID()
        Get
            Return _ID
        End Get

        Set(ByVal Value)
            _ID = Value
        End Set
    End Property

    ''' <summary>
    ''' Value is converted to Int32 on set, so 2.5 is stored as 2 because the conversion rounds to
    ''' even.
    ''' </summary>
    Shared _Country As Int32
    Public Property Country()
        Get
            Return _Country
        End Get
        Set(ByVal Value)
            _Country = Value
        End Set
    End Property

    Shared _State As Int32
    Public Property State()
        Get
            Return _State
        End Get
        Set(ByVal Value)
            _State = Value
        End Set
    End Property

    Shared _City As Int32
    Public Property City()
        Get
            Return _City
        End Get
        Set(ByVal Value)
            _City = Value
        End Set
    End Property

    Shared _Ministry As Int32
    Public Property Ministry()
        Get
            Return _Ministry
        End Get
        Set(ByVal Value)
            _Ministry = Value
        End Set
    End Property

    Shared _IMG As Int32
    ''' <summary>
    ''' IMG alone is typed Integer, so callers get an Integer back rather than an Object.
    ''' </summary>
    Public Property IMG() As Integer
        Get
            Return _IMG
        End Get
        Set(ByVal Value As Integer)
            _IMG = Value
        End Set
    End Property

    Shared _TID As String
    Public Property TID()
        Get
            Return _TID
        End Get
        Set(ByVal Value)
            _TID = Value
        End Set
    End Property

    Shared _PassStr As String
    Public Property PassStr()
        Get
            Return _PassStr
        End Get
        Set(ByVal Value)
            _PassStr = Value
        End Set
    End Property

    Shared _GID As String
    Public Property GID()
        Get
            Return _GID
        End Get
        Set(ByVal value)
            _GID = value
        End Set
    End Property


End Class
