''' <summary>
''' A TreeView subclass that declares native entry points for window theming and for sending window
''' messages.
''' </summary>
Friend Class ThemedTreeView
    Inherits System.Windows.Forms.TreeView

    ''' <summary>
    ''' Declare Unicode marshals both theme strings as UTF-16, which matches this wide-character
    ''' API.
    ''' </summary>
    Private Declare Unicode Function SetWindowTheme Lib "uxtheme.dll" (
      ByVal hWnd As IntPtr, ByVal pszSubAppName As String, ByVal pszSubIdList As String) As Integer

    <System.Runtime.InteropServices.DllImport("user32.dll", EntryPoint:="SendMessage")>
    Private Shared Function SendMessage(
      ByVal handle As IntPtr, ByVal msg As Int32, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

    End Function

End Class
