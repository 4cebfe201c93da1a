''' <summary>
''' Declares the frmDBLocation_Selector class, which defines no fields, methods or event handlers
''' here.
''' </summary>
Public Class frmDBLocation_Selector

End Class
