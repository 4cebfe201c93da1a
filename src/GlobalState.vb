' Holds server connection, timeout, retry and polling settings as shared fields, plus structures
' for access requests and camera entries. Every field keeps its type default until other code sets
' it.
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography

Friend Module GlobalState
    Friend ConnectionTimeout As Integer
    Friend ServerAddress As String
    Friend ServerUser As String
    Friend ServerPassword As String
    Friend ServerPort As String
    Friend DatabasePath As String
    Friend LogFolder As String
    Friend RetryCount As Integer
    Friend PollInterval As Integer
    ''' <summary>
    ''' Private, so only code in this module can read or change these two indexes.
    ''' </summary>
    Private LastIDX As Integer
    Private LastOnlineIDX As Integer

    Friend Structure AccessRequest
        Dim IsGranted As Boolean
        Dim RequestId As Integer
    End Structure

    Friend Structure CameraEntry
        Dim IsEnabled As Boolean
        Dim CameraName As String
        Dim CameraAddress As String
        Dim IsRecording As Boolean
    End Structure

End Module
