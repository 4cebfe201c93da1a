<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTemplates
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrimaryButton As Button
    Friend WithEvents SecondaryButton As Button
    Friend WithEvents ThirdButton As Button
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents OptionOne As RadioButton
    Friend WithEvents OptionTwo As RadioButton
    Friend WithEvents OptionThree As RadioButton
    Friend WithEvents FirstTextBox As TextBox
    Friend WithEvents SecondTextBox As TextBox
    Friend WithEvents ThirdTextBox As TextBox
End Class
