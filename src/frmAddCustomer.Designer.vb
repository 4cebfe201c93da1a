<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAddCustomer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CustomerNameBox As TextBox
    Friend WithEvents CustomerGroup As GroupBox
    Friend WithEvents CustomerLabel As Label
    Friend WithEvents SaveButton As Button
    Friend WithEvents CancelButton As Button
End Class
