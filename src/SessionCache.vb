' Shares one Hashtable session table, which is Nothing until some code creates it.
Imports System.Collections

Friend Module SessionCache

    Public SessionTable As Hashtable

End Module
