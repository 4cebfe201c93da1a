''' <summary>
''' Declares a public class with no members, holding no state and no logic.
''' </summary>
Public Class frmClose_ClientServer

End Class
