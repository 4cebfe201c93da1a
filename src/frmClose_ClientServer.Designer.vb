<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmClose_ClientServer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LayoutPanel As TableLayoutPanel
    Friend WithEvents CloseClientButton As Button
    Friend WithEvents CloseServerButton As Button
    Friend WithEvents IconPictureBox As PictureBox
    Friend WithEvents MessageLabel As Label
    Friend WithEvents RememberCheckBox As CheckBox
End Class
