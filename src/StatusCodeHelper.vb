''' <summary>
''' Translates an integer code into a fixed negative result through a six-case lookup. Any other
''' code returns -1, which no listed case yields: 49 gives -19, while 50 gives -1.
''' </summary>
Friend Module StatusCodeHelper
    Friend Function ComputeStatusCode(ByVal code As Integer) As Integer
        Select Case code
            Case 37
                Return -49
            Case 43
                Return -63
            Case 44
                Return -58
            Case 49
                Return -19
            Case 51
                Return -29
            Case 53
                Return -53
            Case Else
                Return -1
        End Select
    End Function
End Module
