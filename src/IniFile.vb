' Models INI data as a tree: the file keeps sections in a hashtable, each section keeps its keys
' in another, and each key pairs a fixed name with a changeable value.
Imports System.Collections

Public Class IniFile
    ''' <summary>
    ''' Returns the hashtable's live Values view, so the enumeration order is unspecified and
    ''' changing sections during a loop throws.
    ''' </summary>
    Public ReadOnly Property Sections As ICollection
        Get
            Return htSections.Values
        End Get
    End Property

    Private htSections As Hashtable = New Hashtable

    Public Class IniSection

        Private owner As IniFile
        Private strName As String
        Private htKeys As Hashtable = New Hashtable

        Public ReadOnly Property Keys As ICollection
            Get
                Return htKeys.Values
            End Get
        End Property

        Public ReadOnly Property Name As String
            Get
                Return strName
            End Get
        End Property

        Public Class IniKey

            Private strName As String
            Private strValue As String
            Private section As IniSection

            Public ReadOnly Property Name As String
                Get
                    Return strName
                End Get
            End Property

            ''' <summary>
            ''' This is the only writable member. Inside the setter, Value names the implicit
            ''' incoming parameter, because VB ignores case.
            ''' </summary>
            Public Property Value As String
                Get
                    Return strValue
                End Get
                Set
                    strValue = Value
                End Set
            End Property
        End Class
    End Class
End Class
