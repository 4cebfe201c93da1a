<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AlertForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents IconPictureBox As PictureBox
    Friend WithEvents MessageLabel As Label
    Friend WithEvents AlertType As Label
    Friend WithEvents CaptionLabel As Label
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents OkButton As Button
    Friend WithEvents CancelButton As Button
    Friend WithEvents DetailsButton As Button
    Friend WithEvents DetailsTextBox As TextBox
    Friend WithEvents DetailLabel As Label
    Friend WithEvents FooterLabel As Label
    Friend WithEvents ButtonPanel As Panel
End Class
