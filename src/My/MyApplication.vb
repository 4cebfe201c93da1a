' Extends the partial MyApplication class with private fields for startup text and time.
Imports Microsoft.Win32
Imports System.Security.Cryptography


Namespace My

    Partial Class MyApplication

        Private startupText As String
        Private startupTime As DateTime

    End Class

End Namespace
