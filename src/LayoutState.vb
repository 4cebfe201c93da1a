''' <summary>
''' Declares grid, snapping and label display options, plus one private integer field.
''' </summary>
Friend Module LayoutState
    Private LastIDXOnlineBukutamu As Integer

    Public Structure LayoutOptions
        Dim ShowGrid As Boolean
        Dim SnapToGrid As Boolean
        Dim ShowLabels As Boolean
    End Structure

End Module
