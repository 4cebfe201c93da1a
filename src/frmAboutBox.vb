''' <summary>
''' A public class that no other class can inherit from; it declares no members here.
''' </summary>
Public NotInheritable Class frmAboutBox

End Class
