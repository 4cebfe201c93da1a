''' <summary>
''' Holds two private read-only defaults, visible only inside this module.
''' </summary>
Friend Module DefaultValues
    Private ReadOnly LorvaFen_directory As String = ""

    Private ReadOnly bDisableOCXFullscreenUserInteraction As Boolean = False


End Module
