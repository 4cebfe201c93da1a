''' <summary>
''' Shares the index of the active view, which starts at zero.
''' </summary>
Friend Module ViewState

    Public ActiveViewIndex As Integer


End Module
