' Holds instance fields for a class visible only inside its own assembly, with the WebView2 and
' network-information namespaces imported.
Imports System.Net.NetworkInformation
Imports Microsoft.Web.WebView2.WinForms
Imports Microsoft.Web.WebView2.Core

Friend Class WebViewerForm
    Dim CurrentStage As Boolean = False
    Dim MyLink As String
    Dim SearchGoing As Boolean
    Dim LastWindowState As System.Windows.Forms.FormWindowState
    ''' <summary>
    ''' Fields with no initializer take their type's default, so SearchGoing starts False and MyLink
    ''' Nothing.
    ''' </summary>
    Dim TickCounter As Integer = 0
    Dim TestString As String = ""
    Dim UserName As String = ""
End Class
