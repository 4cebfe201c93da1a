''' <summary>
''' A public class that other classes may inherit from; it declares no members here.
''' </summary>
Public Class frmImportCSV



End Class
