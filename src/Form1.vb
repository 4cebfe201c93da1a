' Declares the form's controls as WithEvents fields, along with nested data types that carry
' camera, recording, credential and size values. The nested classes form a chain of references: a
' CameraListHolder points to a CameraListState, whose Entry is a CameraEntry, whose Record is a
' FormReference pointing back to a Form1 instance. The structures are plain value groups with no
' behavior. Nothing declared here runs code or checks its values.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Net.NetworkInformation

Imports System.IO.Ports
Imports System.Threading




Imports System.IO



Imports FastExcel
Imports System.Security.Cryptography
Imports Microsoft.Web.WebView2.Core

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control field is WithEvents, so any Handles clause for it follows whichever control is
    ''' assigned: assigning a new control moves the handlers to it, and assigning Nothing detaches
    ''' them.
    ''' </summary>
    Friend WithEvents EnableCheckBox3 As CheckBox
    Friend WithEvents InputTextBox As TextBox
    Friend WithEvents FileMenuItem5 As ToolStripMenuItem
    Friend WithEvents StatusLabel As Label
    Friend WithEvents MainTableLayout2 As TableLayoutPanel
    Friend WithEvents TitleLabel3 As Label
    Friend WithEvents LogoPictureBox3 As PictureBox
    Friend WithEvents HeaderLabel2 As Label
    Friend WithEvents ProfileComboBox As ComboBox
    Friend WithEvents HelpMenuItem4 As ToolStripMenuItem
    Friend WithEvents ButtonFlowPanel3 As FlowLayoutPanel
    Friend WithEvents CaptionLabel As Label
    Friend WithEvents StartTimeMaskBox As MaskedTextBox
    Friend WithEvents EndTimeMaskBox As MaskedTextBox
    Friend WithEvents SettingsTableLayout As TableLayoutPanel
    Friend WithEvents SettingsFlowPanel As FlowLayoutPanel
    Friend WithEvents SettingsLabel As Label
    Friend WithEvents ChannelFlowPanel4 As FlowLayoutPanel
    Friend WithEvents ChannelPanel As Panel
    Friend WithEvents ChannelComboBox As ComboBox
    Friend WithEvents RecordCheckBox2 As CheckBox
    Friend WithEvents MainTabControl5 As TabControl
    Friend WithEvents ScanTabPage As TabPage
    Friend WithEvents ViewTabPage As TabPage
    Friend WithEvents PathTextBox10 As TextBox
    Friend WithEvents PathLabel2 As Label
    Friend WithEvents FormatComboBox As ComboBox
    Friend WithEvents StatusBarLabel2 As ToolStripStatusLabel
    Friend WithEvents ListTableLayout As TableLayoutPanel
    Friend WithEvents ListFlowPanel As FlowLayoutPanel
    Friend WithEvents ListLabel As Label
    Friend WithEvents ThumbnailFlowPanel As FlowLayoutPanel
    Friend WithEvents ThumbnailPanel2 As Panel
    Friend WithEvents BrowseButton3 As Button
    Friend WithEvents LogTabPage As TabPage
    Friend WithEvents LogLabel As Label
    Friend WithEvents UserLabel4 As Label
    Friend WithEvents LoginButton As Button
    Friend WithEvents PasswordLabel4 As Label
    Friend WithEvents ActionFlowPanel As FlowLayoutPanel
    Friend WithEvents StartButton3 As Button
    Friend WithEvents StopButton2 As Button
    Friend WithEvents IconImageList As ImageList
    Friend WithEvents ExportButton2 As Button
    Friend WithEvents ExportTableLayout As TableLayoutPanel
    Friend WithEvents ExportFlowPanel As FlowLayoutPanel
    Friend WithEvents ExportLabel As Label
    Friend WithEvents FooterFlowPanel As FlowLayoutPanel
    Friend WithEvents FooterPanel As Panel
    Friend WithEvents ExportComboBox As ComboBox
    Friend WithEvents ExportFormatLabel As Label
    Friend WithEvents RefreshButton3 As Button
    Friend WithEvents AutoRefreshCheckBox As CheckBox
    Friend WithEvents ShowAlertsCheckBox As CheckBox
    Friend WithEvents EnableAudioCheckBox As CheckBox
    Friend WithEvents ResetButton2 As Button
    Friend WithEvents OptionsTableLayout As TableLayoutPanel
    Friend WithEvents OptionsFlowPanel As FlowLayoutPanel
    Friend WithEvents OptionsLabel As Label
    Friend WithEvents AlertsFlowPanel As FlowLayoutPanel
    Friend WithEvents AlertsPanel As Panel
    Friend WithEvents AlertsComboBox2 As ComboBox
    Friend WithEvents AlertsLabel2 As Label
    Friend WithEvents SaveButton2 As Button
    Friend WithEvents CancelButton3 As Button
    Friend WithEvents DebugCheckBox As CheckBox
    ''' <summary>
    ''' The CoreWebView2 property of this control stays Nothing until its initialization finishes,
    ''' so code that uses it must wait for that.
    ''' </summary>
    Friend WithEvents PreviewWebView As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents PreviewLabel As Label
    Friend WithEvents PreviewCaptionLabel As Label
    Friend WithEvents PreviewFooterLabel As Label
    Friend WithEvents ExitMenuItem5 As ToolStripMenuItem
    Friend WithEvents OptionsMenuItem2 As ToolStripMenuItem
    Friend WithEvents AboutMenuItem4 As ToolStripMenuItem

    ''' <summary>
    ''' Items and Entry start as Nothing. Because this is a class, one instance can be shared by
    ''' several holders, and a change made through any reference is seen by all of them.
    ''' </summary>
    Friend NotInheritable Class CameraListState
        Public Items As String()
        Public Entry As Form1.CameraEntry
    End Class

    ''' <summary>
    ''' Owner refers to a shared CameraListState object rather than a copy, since CameraListState is
    ''' a class.
    ''' </summary>
    Friend NotInheritable Class CameraListHolder
        Public Text As String
        Public Owner As Form1.CameraListState
    End Class

    ''' <summary>
    ''' With a captured SynchronizationContext, code on another thread can Post or Send work back to
    ''' the thread that context belongs to. Context is Nothing until it is set.
    ''' </summary>
    Friend NotInheritable Class UiContextHolder
        Public Context As SynchronizationContext
    End Class

    ''' <summary>
    ''' Assigning or passing a RecordingSettings copies all five fields, so changing a copy leaves
    ''' the original as it was. Each string field starts as Nothing.
    ''' </summary>
    Public Structure RecordingSettings
        Public Address As String
        Public Username As String
        Public Password As String
        Public Path As String
        Public Label As String
    End Structure

    Friend Structure FileLocation
        Public FilePath As String
        Public FileName As String
        Public Extension As String
    End Structure

    Public Structure CredentialPair
        Public Key As String
        Public Value As String
    End Structure

    ''' <summary>
    ''' A default FrameSize has a Width and Height of 0, so these fields alone cannot tell an unset
    ''' size from a real zero size.
    ''' </summary>
    Public Structure FrameSize
        Public Width As Integer
        Public Height As Integer
    End Structure

    ''' <summary>
    ''' Bytes is a Long, so it can hold counts above the Integer limit of 2,147,483,647. Channel and
    ''' Index default to 0.
    ''' </summary>
    Public Structure CameraConfig
        Public Name As String
        Public Location As String
        Public Channel As Integer
        Public Bytes As Long
        Public Index As Integer
    End Structure

    ''' <summary>
    ''' Record is a reference, so entries given the same FormReference share its Label and Form.
    ''' </summary>
    Friend NotInheritable Class CameraEntry
        Public Name As String
        Public Timestamp As DateTime
        Public Record As Form1.FormReference
    End Class

    ''' <summary>
    ''' Form keeps the referenced Form1 reachable for as long as this object is reachable.
    ''' </summary>
    Friend NotInheritable Class FormReference
        Public Label As String
        Public Form As Form1
    End Class

End Class
