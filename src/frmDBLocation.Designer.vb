<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDBLocation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region " Windows Form Designer generated code "

    Friend WithEvents LocationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FolderLabel As System.Windows.Forms.Label
    Friend WithEvents FolderCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowseButton As System.Windows.Forms.Button
    Friend WithEvents FolderResetButton As System.Windows.Forms.Button
    Friend WithEvents ServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ServerLabel As System.Windows.Forms.Label
    Friend WithEvents PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents DriveComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HelpLabel As System.Windows.Forms.Label
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
#End Region

End Class
