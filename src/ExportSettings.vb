''' <summary>
''' Keeps export folder, file name, column and filter settings as shared fields, with a private
''' cache and a record structure.
''' </summary>
Friend Module ExportSettings

    Public ExportFolder As String
    Public ExportFileName As String
    Public ExportColumns() As String
    Public ExportFilters() As String
    Private ExportCache As Hashtable

    Public Structure ExportRecord
        Dim RecordSize As Long
        Dim RecordLabel As String
    End Structure

End Module
