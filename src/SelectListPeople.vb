''' <summary>
''' Carries one person's contact record as plain properties: names, email, three phones, address
''' parts, notes and a picture. Each text field is stored and returned unchanged; ID alone is kept
''' as an integer behind a string-typed property, so it is converted on every get and set. No
''' property validates input or raises events, so callers may fill the record in any order.
''' </summary>
Public Class SelectListPeople
    ''' <summary>
    ''' Kept as Integer, so a record whose ID was never set reads back as the string "0".
    ''' </summary>
    Private _ID As Integer
    Private _Pic As Image
    Private _Lastname As String
    Private _Email As String
    Private _Firstname As String
    Private _Mobilephone As String
    Private _WorkPhone As String
    Private _HomePhone As String
    Private _Address As String
    Private _City As String
    Private _State As String
    Private _Zip As String
    Private _Notes As String

    Public Property ID() As String
        Get
            Return CStr(_ID)
        End Get
        Set(ByVal value As String)
            ' CInt parses the text and rounds to the nearest integer, with halves going to even:
            ' "42" gives 42 and "4.5" gives 4, while non-numeric text such as "abc" throws
            ' InvalidCastException and leaves _ID unchanged.
            _ID = CInt(value)
        End Set
    End Property

    Public Property Lastname() As String
        Get
            Return _Lastname
        End Get
        Set(ByVal value As String)
            _Lastname = value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return _Email
        End Get
        Set(ByVal value As String)
            _Email = value
        End Set
    End Property

    Public Property Firstname() As String
        Get
            Return _Firstname
        End Get
        Set(ByVal value As String)
            _Firstname = value
        End Set
    End Property

    Public Property Mobilephone() As String
        Get
            Return _Mobilephone
        End Get
        Set(ByVal value As String)
            _Mobilephone = value
        End Set
    End Property

    Public Property WorkPhone() As String
        Get
            Return _WorkPhone
        End Get
        Set(ByVal value As String)
            _WorkPhone = value
        End Set
    End Property

    Public Property HomePhone() As String
        Get
            Return _HomePhone
        End Get
        Set(ByVal value As String)
            _HomePhone = value
        End Set
    End Property

    Public Property Address() As String
        Get
            Return _Address
        End Get
        Set(ByVal value As String)
            _Address = value
        End Set
    End Property

    Public Property City() As String
        Get
            Return _City
        End Get
        Set(ByVal value As String)
            _City = value
        End Set
    End Property

    Public Property State() As String
        Get
            Return _State
        End Get
        Set(ByVal value As String)
            _State = value
        End Set
    End Property

    Public Property Zip() As String
        Get
            Return _Zip
        End Get
        Set(ByVal value As String)
            _Zip = value
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(ByVal value As String)
            _Notes = value
        End Set
    End Property

    Public Property Pic() As Image
        Get
            Return _Pic
        End Get
        Set(ByVal value As Image)
            ' Stores the caller's Image reference, so disposing that image elsewhere also affects
            ' this record's picture.
            _Pic = value
        End Set
    End Property
End Class
