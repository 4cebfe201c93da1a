' Turns off strict typing and adds three private string fields to frmAddUnit, each starting as
' Nothing.
Option Strict Off


Partial Public Class frmAddUnit
    Dim mRegion As String
    Dim mUnit As String
    Dim mCode As String

End Class
