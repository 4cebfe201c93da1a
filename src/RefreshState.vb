''' <summary>
''' Holds a single private Boolean flag, False until this module sets it.
''' </summary>
Friend Module RefreshState
    Private tidak_aman As Boolean
End Module
