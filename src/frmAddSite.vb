''' <summary>
''' Declares a public class whose body is empty, so it adds no behavior.
''' </summary>
Public Class frmAddSite

End Class
