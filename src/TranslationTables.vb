''' <summary>
''' Holds a translation key structure and two string dictionaries, both Nothing until assigned.
''' </summary>
Friend Module TranslationTables

    Public Structure TranslationEntry
        Dim TranslationKey As String
    End Structure

    Friend Translations As Dictionary(Of String, String)
    Friend DefaultTranslations As Dictionary(Of String, String)


End Module
