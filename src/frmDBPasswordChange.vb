' Imports the Chilkat namespace and declares the frmDBPasswordChange class, which holds two
' private string fields and no methods.
Imports Chilkat
Public Class frmDBPasswordChange
    Dim DBpasswdHashed_N As String
    Dim sDBpasswd_Raw As String

End Class
