''' <summary>
''' Declares a public class whose empty body defines no fields or methods.
''' </summary>
Public Class frmDisplayError

End Class
