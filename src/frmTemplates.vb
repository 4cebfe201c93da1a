' Adds one private String field to this partial form class.
Partial Public Class frmTemplates
    Dim strPositionTitle As String
End Class
