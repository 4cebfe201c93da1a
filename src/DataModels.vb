''' <summary>
''' Holds three plain data classes whose values live in private fields. Connection details and a
''' token are exposed read-only, while an account exposes only its password, readable and writable
''' within the assembly.
''' </summary>
Friend Module DataModels

    ''' <summary>
    ''' Each property returns its backing field unchanged and declares no setter.
    ''' </summary>
    Friend Class ConnectionInfo
        Private _host As String
        Private _username As String
        Private _database As String

        Public ReadOnly Property Host As String
            Get
                Return _host
            End Get
        End Property

        Public ReadOnly Property Username As String
            Get
                Return _username
            End Get
        End Property

        Public ReadOnly Property Database As String
            Get
                Return _database
            End Get
        End Property
    End Class

    Friend Class TokenInfo
        Private _token As String
        Private _tokenType As String

        Public ReadOnly Property Token As String
            Get
                Return _token
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Of the many fields, only the password is reachable through a property, and the Friend
    ''' modifier limits it to the same assembly.
    ''' </summary>
    Friend Class UserAccount
        Private _name As String
        Private _password As String
        Private _id As Integer
        Private _createdOn As DateTime
        Private _modifiedOn As DateTime
        Private _level As Integer
        Private _status As Integer
        Private _enabled As Boolean
        Private _email As String
        Private _phone As String
        Private _groupId As Integer
        Private _description As String
        Private _firstName As String
        Private _lastName As String
        Private _company As String
        ''' <summary>
        ''' This is an untyped Hashtable, so its keys and values are Object and need casting when
        ''' read.
        ''' </summary>
        Private _properties As Hashtable
        Private _notes As String
        Private _flags As Integer

        Friend Property Password As String
            Get
                Return _password
            End Get
            Set(value As String)
                _password = value
            End Set
        End Property
    End Class

End Module
