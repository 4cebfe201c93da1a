''' <summary>
''' Declares the structure describing one report column: its title and its format.
''' </summary>
Friend Module ReportSettings

    Public Structure ReportColumn
        Dim ColumnTitle As String
        Dim ColumnFormat As String
    End Structure

End Module
