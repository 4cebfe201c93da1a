''' <summary>
''' A value-type pair of integer screen coordinates, copied on each assignment.
''' </summary>
Friend Structure ScreenPoint
    Public X As Integer
    Public Y As Integer
End Structure
