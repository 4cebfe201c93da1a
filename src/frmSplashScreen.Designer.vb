<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class frmSplashScreen
    Inherits Form

    Friend WithEvents VersionLabel As Label
    Friend WithEvents CopyrightLabel As Label
    Friend WithEvents MainLayout As TableLayoutPanel
    Friend WithEvents DetailsLayout As TableLayoutPanel
    Private components As System.ComponentModel.IContainer
    Friend WithEvents StatusLabel As Label
    Friend WithEvents LogoPicture As PictureBox
End Class
