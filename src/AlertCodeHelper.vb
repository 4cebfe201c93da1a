''' <summary>
''' Translates an integer code into a fixed result through a nine-case lookup. Any other code
''' returns -1, which no listed case yields, so -1 always means the code was unmatched: 26 gives 10,
''' while 22 gives -1.
''' </summary>
Friend Module AlertCodeHelper
    Friend Function ComputeAlertCode(ByVal code As Integer) As Integer
        Select Case code
            Case 15
                Return -5
            Case 26
                Return 10
            Case 24
                Return -27
            Case 25
                Return -23
            Case 21
                Return -25
            Case 20
                Return -14
            Case 17
                Return -32
            Case 19
                Return -26
            Case 23
                Return -24
            Case Else
                Return -1
        End Select
    End Function
End Module
