<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDBLocation_Selector
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents FirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents SecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents FirstComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FourthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents SecondGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
    Friend WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents FifthTextBox As System.Windows.Forms.TextBox
End Class
