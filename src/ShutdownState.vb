''' <summary>
''' A shared shutdown flag that starts False and stays False until set.
''' </summary>
Friend Module ShutdownState

    Public IsShuttingDown As Boolean = False

End Module
