' Extends DataSet with three kinds of members: a typed row for the BusinessInformation table, a
' row-change handler delegate for each table, and event-argument classes that pair a typed row
' with a DataRowAction. Each BusinessInformationRow property reads its column through the row's
' tableBusinessInformation reference and casts the stored Object to the property's type. A stored
' DBNull makes that cast fail, and the resulting InvalidCastException is rethrown as a
' StrongTypingException. Callers should test the matching IsXNull function before reading a column
' that may be empty, and call SetXNull to clear one. The event classes keep the row and action
' given to their constructor and expose them read-only, so a handler sees exactly what the raiser
' passed.
Option Strict Off
Option Explicit On

Partial Public Class DocXDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Handler signature for BusinessInformation row-change events. The second argument already
    ''' carries a BusinessInformationRow and the action, so a handler needs no cast of sender or
    ''' row. Every delegate below has this same shape and differs only in the event-argument class
    ''' it accepts.
    ''' </summary>
    Public Delegate Sub BusinessInformationRowChangeEventHandler(ByVal sender As Object, ByVal e As BusinessInformationRowChangeEvent)
    
    ''' <summary>
    ''' City handlers receive CityRowChangeEvent, whose Row is typed as CityRow. A method written
    ''' for another table's delegate cannot be bound here, because the argument classes are
    ''' unrelated types.
    ''' </summary>
    Public Delegate Sub CityRowChangeEventHandler(ByVal sender As Object, ByVal e As CityRowChangeEvent)
    
    Public Delegate Sub ContactsRowChangeEventHandler(ByVal sender As Object, ByVal e As ContactsRowChangeEvent)
    
    Public Delegate Sub CountryRowChangeEventHandler(ByVal sender As Object, ByVal e As CountryRowChangeEvent)
    
    Public Delegate Sub DistrictRowChangeEventHandler(ByVal sender As Object, ByVal e As DistrictRowChangeEvent)
    
    ''' <summary>
    ''' Enquiry handlers get an EnquiryRowChangeEvent whose Row is an EnquiryRow, giving typed
    ''' access to that table's columns.
    ''' </summary>
    Public Delegate Sub EnquiryRowChangeEventHandler(ByVal sender As Object, ByVal e As EnquiryRowChangeEvent)
    
    Public Delegate Sub HeadGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As HeadGroupRowChangeEvent)
    
    ''' <summary>
    ''' InwardRegister and InwardReportview have separate delegates and separate argument classes. A
    ''' handler for one cannot be attached to the other's events.
    ''' </summary>
    Public Delegate Sub InwardRegisterRowChangeEventHandler(ByVal sender As Object, ByVal e As InwardRegisterRowChangeEvent)
    
    Public Delegate Sub InwardReportviewRowChangeEventHandler(ByVal sender As Object, ByVal e As InwardReportviewRowChangeEvent)
    
    Public Delegate Sub LoginRowChangeEventHandler(ByVal sender As Object, ByVal e As LoginRowChangeEvent)
    
    Public Delegate Sub MinistryRowChangeEventHandler(ByVal sender As Object, ByVal e As MinistryRowChangeEvent)
    
    Public Delegate Sub OfficeRowChangeEventHandler(ByVal sender As Object, ByVal e As OfficeRowChangeEvent)
    
    ''' <summary>
    ''' The OfficeMinistryview delegate is separate from both the Office and Ministry delegates; its
    ''' argument class carries an OfficeMinistryviewRow.
    ''' </summary>
    Public Delegate Sub OfficeMinistryviewRowChangeEventHandler(ByVal sender As Object, ByVal e As OfficeMinistryviewRowChangeEvent)
    
    Public Delegate Sub OutwardRegisterRowChangeEventHandler(ByVal sender As Object, ByVal e As OutwardRegisterRowChangeEvent)
    
    Public Delegate Sub OutwardReportRowChangeEventHandler(ByVal sender As Object, ByVal e As OutwardReportRowChangeEvent)
    
    Public Delegate Sub PostMediumRowChangeEventHandler(ByVal sender As Object, ByVal e As PostMediumRowChangeEvent)
    
    Public Delegate Sub PostTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As PostTypeRowChangeEvent)
    
    ''' <summary>
    ''' SettingA is used as it stands, and its handlers receive a SettingARowChangeEvent.
    ''' </summary>
    Public Delegate Sub SettingARowChangeEventHandler(ByVal sender As Object, ByVal e As SettingARowChangeEvent)
    
    ''' <summary>
    ''' StateRowChangeEventHandler and StatesRowChangeEventHandler, the next delegate, take
    ''' different argument classes, StateRowChangeEvent and StatesRowChangeEvent. Binding a handler
    ''' to the wrong one fails at compile time rather than at run time.
    ''' </summary>
    Public Delegate Sub StateRowChangeEventHandler(ByVal sender As Object, ByVal e As StateRowChangeEvent)
    
    Public Delegate Sub StatesRowChangeEventHandler(ByVal sender As Object, ByVal e As StatesRowChangeEvent)
    
    Public Delegate Sub TahsilRowChangeEventHandler(ByVal sender As Object, ByVal e As TahsilRowChangeEvent)
    
    ''' <summary>
    ''' The lowercase location and visitbook names are part of the public type names. Code that
    ''' references these delegates must match that casing wherever case matters, such as reflection
    ''' or XML schema lookups.
    ''' </summary>
    Public Delegate Sub locationRowChangeEventHandler(ByVal sender As Object, ByVal e As locationRowChangeEvent)
    
    Public Delegate Sub visitbookRowChangeEventHandler(ByVal sender As Object, ByVal e As visitbookRowChangeEvent)
    
    Partial Public Class BusinessInformationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Indexing the row with AddressColumn returns an Object. A stored string is returned; a
        ''' stored DBNull fails the CType to String. The InvalidCastException is caught and rethrown
        ''' as StrongTypingException with the original as its inner exception. The setter writes
        ''' through the same DataRow indexer, so the row's state records the change and the table's
        ''' column-change events fire.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.AddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads City the same way as Address. For example, after SetCityNull the next read of City
        ''' throws StrongTypingException naming City, until a string is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.CityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored PIN text unchanged. No parsing or format check happens in this
        ''' accessor, so whatever string the setter received is what comes back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.PINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIN' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.PINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' State here is a plain String column of BusinessInformation. This accessor does no lookup
        ''' into the State or States tables; it only reads and writes the text held in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.StateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Country follows the same pattern. Country and State are independent columns, so
        ''' assigning or clearing one never changes the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.CountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Phone and EmailID each track DBNull separately. A row can have one empty and the other
        ''' filled, so guard each read with its own IsXNull call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.PhoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored DBNull surfaces as StrongTypingException naming EmailID. No validation of the
        ''' address format is done here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmailID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.EmailIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailID' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.EmailIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Web is read and written as text exactly as stored, with the same DBNull behavior as the
        ''' other string columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Web' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.WebColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RegNo is held as a String, so any leading characters or separators in the stored value
        ''' come back unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.RegNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegNo' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.RegNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so this getter cannot return Nothing for a missing value. A stored
        ''' DBNull fails the CType to Date and becomes a StrongTypingException. Code that must
        ''' tolerate a missing RegDate should branch on IsRegDateNull rather than catch the
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.RegDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegDate' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.RegDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same string read path as Address; a missing RegOffice is reported only through the
        ''' exception or through IsRegOfficeNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.RegOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegOffice' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.RegOfficeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PANTAN is returned exactly as stored. The accessor applies no formatting or case change
        ''' in either direction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PANTAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.PANTANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PANTAN' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.PANTANColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Casts the stored Object to a Byte array. DBNull is not a Byte array, so an empty Picture
        ''' column throws instead of returning Nothing or an empty array. A zero-length array is a
        ''' real value: IsPictureNull reports False for it and the getter returns it normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.PictureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Picture' in table 'BusinessInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.PictureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Date conversion as RegDate. The two string literals are joined with the
        ''' concatenation operator into one message naming BusinessStartDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.BusinessStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessStartDate' in table 'BusinessInformation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.BusinessStartDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this row updates LastModifiedDate when other columns change. It holds only
        ''' what a caller assigns, and it throws StrongTypingException when it holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastModifiedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBusinessInformation.LastModifiedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastModifiedDate' in table 'BusinessInformation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusinessInformation.LastModifiedDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull compares the current value with DBNull. It returns True in the case where
        ''' reading Address would throw StrongTypingException, so it is the guard to call before the
        ''' getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.AddressColumn)
        End Function
        
        ''' <summary>
        ''' Stores Convert.DBNull, which is the DBNull.Value singleton. Afterwards IsAddressNull
        ''' reports True and the Address getter throws until a new string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableBusinessInformation.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableBusinessInformation.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when PIN holds DBNull. An empty string is a stored value and reports False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPINNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.PINColumn)
        End Function
        
        ''' <summary>
        ''' Clears PIN to DBNull through the indexer, so the change appears in the row state like
        ''' any other assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPINNull()
            Me(Me.tableBusinessInformation.PINColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only this row's State column. It says nothing about whether a matching entry
        ''' exists in the State table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableBusinessInformation.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableBusinessInformation.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableBusinessInformation.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading EmailID; the getter has no default value to fall back on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailIDNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.EmailIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailIDNull()
            Me(Me.tableBusinessInformation.EmailIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tableBusinessInformation.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegNoNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.RegNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegNoNull()
            Me(Me.tableBusinessInformation.RegNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a Date column this is the only way to detect a missing value without an exception,
        ''' because the RegDate getter has no sentinel value to return.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegDateNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.RegDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears RegDate to DBNull. Assigning a default Date through the setter would store an
        ''' actual date instead, and IsRegDateNull would then report False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegDateNull()
            Me(Me.tableBusinessInformation.RegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegOfficeNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.RegOfficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegOfficeNull()
            Me(Me.tableBusinessInformation.RegOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPANTANNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.PANTANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPANTANNull()
            Me(Me.tableBusinessInformation.PANTANColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when Picture holds DBNull. An assigned zero-length array counts as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPictureNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.PictureColumn)
        End Function
        
        ''' <summary>
        ''' Replaces the stored array with DBNull. Picture reads throw afterwards until a new array
        ''' is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPictureNull()
            Me(Me.tableBusinessInformation.PictureColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for BusinessStartDate reads; like RegDate, the getter cannot signal a missing date
        ''' except by throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessStartDateNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.BusinessStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessStartDateNull()
            Me(Me.tableBusinessInformation.BusinessStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' LastModifiedDate stays DBNull until a caller writes it, so test this before reading it
        ''' on a newly added row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastModifiedDateNull() As Boolean
            Return Me.IsNull(Me.tableBusinessInformation.LastModifiedDateColumn)
        End Function
        
        ''' <summary>
        ''' Returns LastModifiedDate to DBNull. No other column is touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastModifiedDateNull()
            Me(Me.tableBusinessInformation.LastModifiedDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MinistryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns. It is set once in the constructor and never reassigned, so
        ''' Row returns that same instance for the life of the event object.
        ''' </summary>
        Private eventRow As MinistryRow
        
        ''' <summary>
        ''' The action that was applied to eventRow. DataRowAction is a flags enumeration, with
        ''' values such as Change (2), Delete (1) and Add (16).
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without any checks. A Nothing row is kept as is, and Row later
        ''' returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MinistryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed as MinistryRow, so a handler can use that row's typed members directly without
        ''' casting from DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MinistryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' There is no setter, so a handler cannot replace the action seen by other handlers of the
        ''' same event.
        ''' </summary>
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
    Public Class OfficeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds a reference to the OfficeRow passed in, not a snapshot. Column changes made to
        ''' that row after construction are visible through Row.
        ''' </summary>
        Private eventRow As OfficeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the row first and the action second. Swapping them is not possible here because
        ''' the parameter types differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OfficeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OfficeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Compare against a single DataRowAction value with =, or test individual flags with And
        ''' when a combined value may be present.
        ''' </summary>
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
    Public Class PostMediumRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The PostMediumRow this event reports on, exposed only through the read-only Row
        ''' property.
        ''' </summary>
        Private eventRow As PostMediumRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PostMediumRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored PostMediumRow. If Action is Delete and the row has already been
        ''' removed, its current values can no longer be read through its properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PostMediumRow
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
    Public Class PostTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set only in the constructor, so the row seen by every handler of one event is the same
        ''' PostTypeRow.
        ''' </summary>
        Private eventRow As PostTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PostTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PostTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action exactly as the raiser supplied it. No action is inferred from the
        ''' row's state.
        ''' </summary>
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
    Public Class OutwardRegisterRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the OutwardRegisterRow the event concerns; it is shared with the table, not
        ''' copied.
        ''' </summary>
        Private eventRow As OutwardRegisterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Assigns the fields after the base EventArgs constructor runs; the order has no other
        ''' effect since EventArgs holds no state here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OutwardRegisterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OutwardRegisterRow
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
    Public Class HeadGroupRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' HeadGroupRow for this event, kept for the event object's lifetime.
        ''' </summary>
        Private eventRow As HeadGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As HeadGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As HeadGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only view of the action, so handlers can branch on Add versus Change without
        ''' inspecting the row itself.
        ''' </summary>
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
    Public Class ContactsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The ContactsRow involved in the change, typed so handlers reach its columns directly.
        ''' </summary>
        Private eventRow As ContactsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ContactsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same ContactsRow object given to the constructor. Edits made through it by a
        ''' handler change the row in its table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ContactsRow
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
    Public Class EnquiryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' EnquiryRow reference captured when the event object is built.
        ''' </summary>
        Private eventRow As EnquiryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EnquiryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EnquiryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction stored at construction; for a combined flags value such as
        ''' Change with Commit, test each bit separately.
        ''' </summary>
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
    Public Class visitbookRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The visitbookRow tied to this event. The lowercase type name is used as it stands.
        ''' </summary>
        Private eventRow As visitbookRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As visitbookRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the visitbookRow as is; no null check is made, so a Nothing row passed in is
        ''' returned as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As visitbookRow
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
    Public Class LoginRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The LoginRow this event concerns, held by reference.
        ''' </summary>
        Private eventRow As LoginRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LoginRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LoginRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the action with no setter, so the value seen by all handlers of one raised event
        ''' is the same.
        ''' </summary>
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
    Public Class InwardReportviewRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' InwardReportviewRow reference kept for handlers, separate from the InwardRegister event
        ''' class.
        ''' </summary>
        Private eventRow As InwardReportviewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As InwardReportviewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed return lets handlers read InwardReportview columns without casting a general
        ''' DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As InwardReportviewRow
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
    Public Class OutwardReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' OutwardReportRow held for the event, distinct from the OutwardRegister event argument
        ''' class.
        ''' </summary>
        Private eventRow As OutwardReportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OutwardReportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OutwardReportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action as supplied. When it is Rollback, the row's current values have already been
        ''' restored to their originals.
        ''' </summary>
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
    Public Class InwardRegisterRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The InwardRegisterRow whose change is being reported.
        ''' </summary>
        Private eventRow As InwardRegisterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As InwardRegisterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row. When Action is Delete, check the row's state before reading its
        ''' typed columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As InwardRegisterRow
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
    Public Class OfficeMinistryviewRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' OfficeMinistryviewRow for this event; it is a separate type from OfficeRow and
        ''' MinistryRow.
        ''' </summary>
        Private eventRow As OfficeMinistryviewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OfficeMinistryviewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OfficeMinistryviewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action unchanged, including the value Nothing (0) if the raiser passed that.
        ''' </summary>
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
    Public Class CountryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' CountryRow held by the event object, set once in the constructor.
        ''' </summary>
        Private eventRow As CountryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CountryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row's Country columns are reached through this typed reference, not through the
        ''' BusinessInformation Country string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CountryRow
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
    Public Class StatesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' StatesRow for this event. Its class is distinct from StateRowChangeEvent, even though
        ''' the names differ by one letter.
        ''' </summary>
        Private eventRow As StatesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StatesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StatesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only action value for States row changes.
        ''' </summary>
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
    Public Class CityRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' CityRow captured at construction and returned unchanged by Row.
        ''' </summary>
        Private eventRow As CityRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CityRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Handlers read City table columns through this typed row; it is unrelated to the
        ''' BusinessInformation City string column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CityRow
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
    Public Class StateRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' StateRow for this event, the singular-named counterpart of the StatesRow event class.
        ''' </summary>
        Private eventRow As StateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the StateRow passed to the constructor, with no copy or check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StateRow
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
    Public Class DistrictRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' DistrictRow reference the event describes.
        ''' </summary>
        Private eventRow As DistrictRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DistrictRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DistrictRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action recorded for the District row change; compare with DataRowAction members to
        ''' decide how to react.
        ''' </summary>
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
    Public Class TahsilRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' TahsilRow held for handlers, named as it stands.
        ''' </summary>
        Private eventRow As TahsilRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TahsilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the Tahsil row, so no cast from DataRow is needed in handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TahsilRow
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
    Public Class locationRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' locationRow for this event; the lowercase name is part of the type.
        ''' </summary>
        Private eventRow As locationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As locationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the locationRow stored at construction, which may be Nothing if Nothing was
        ''' passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As locationRow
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
    Public Class SettingARowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' SettingARow captured for the event.
        ''' </summary>
        Private eventRow As SettingARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SettingARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SettingARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' No setter exists, so the action cannot be altered between handlers.
        ''' </summary>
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
    Public Class BusinessInformationRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' BusinessInformationRow the event concerns. Its typed properties throw
        ''' StrongTypingException on DBNull columns, so handlers should use the IsXNull checks.
        ''' </summary>
        Private eventRow As BusinessInformationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs the row with its action and performs no validation. Both values are stored as
        ''' given and returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BusinessInformationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Gives handlers the BusinessInformationRow with its typed accessors and IsXNull and
        ''' SetXNull pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BusinessInformationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' When Action is Delete and the row is already removed, its current values cannot be read;
        ''' when it is Add or Change, the row's columns hold the new values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
