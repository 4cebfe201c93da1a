<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAccounts
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents FirstGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents FourthButton As System.Windows.Forms.Button
    Friend WithEvents AccountList As System.Windows.Forms.ListBox
    Friend WithEvents SecondGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FifthButton As System.Windows.Forms.Button
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents FirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents SixthButton As System.Windows.Forms.Button
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents FirstComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ThirdTextBox As System.Windows.Forms.TextBox
End Class
