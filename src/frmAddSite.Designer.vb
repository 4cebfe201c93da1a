<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAddSite
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SiteNameBox As TextBox
    Friend WithEvents SiteGroup As GroupBox
    Friend WithEvents SiteLabel As Label
    Friend WithEvents SaveButton As Button
    Friend WithEvents CancelButton As Button
End Class
