<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class WebViewerForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LayoutPanel As TableLayoutPanel
    Friend WithEvents RefreshTimer As Timer
    Friend WithEvents AddressTextBox As TextBox
    Friend WithEvents AddressLabel As Label
    Friend WithEvents HideTimer As Timer
    Friend WithEvents StatusTextBox As TextBox
    Friend WithEvents PollTimer As Timer
    Friend WithEvents WebView As Microsoft.Web.WebView2.WinForms.WebView2
End Class
