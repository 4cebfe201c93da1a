<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportCSV
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BrowseButton As Button
    Friend WithEvents FilePathTextBox As TextBox
    Friend WithEvents StatusLabel As Label
    Friend WithEvents ImportProgressBar As ProgressBar
    Friend WithEvents ProgressLabel As Label
End Class
