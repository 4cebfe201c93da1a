<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDisplayError
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ErrorTextBox As TextBox
    Friend WithEvents DisplayTimer As Timer
    Friend WithEvents CloseButton As Button
    Friend WithEvents DetailsTextBox As TextBox
    Friend WithEvents IconPictureBox As PictureBox
End Class
