' Stores a database name string and returns it unchanged through one read-write property.
Partial Public NotInheritable Class frmSplashScreen
    ''' <summary>
    ''' Backing field; stays Nothing until the setter runs.
    ''' </summary>
    Dim _dbnamepassthrough As String
    Public Property DBNamePassthrough() As String
        Get
            Return _dbnamepassthrough
        End Get
        Set(ByVal value As String)
            _dbnamepassthrough = value
        End Set
    End Property
End Class
