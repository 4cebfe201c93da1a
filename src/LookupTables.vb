''' <summary>
''' Shares two Hashtable lookups that stay Nothing until some code assigns them.
''' </summary>
Friend Module LookupTables

    Friend CameraLookup As Hashtable
    Friend UserLookup As Hashtable

End Module
