''' <summary>
''' Declares the frmAccounts class, which defines no fields, methods or event handlers here.
''' </summary>
Public Class frmAccounts

End Class
