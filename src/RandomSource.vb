''' <summary>
''' Builds pseudo-random numbers with a leading 1 followed by a requested count of digits, each 0 to
''' 8. It uses one Static Random that is kept across calls.
''' </summary>
Friend Module RandomSource


    Public Function RandomNumbers(num As Integer) As Long
        Static Generator As New Random()
        Dim Output As Long = 0
        Dim Divider As Long = CLng(Math.Pow(10, num))

        For i As Integer = 1 To num
            Output += Generator.Next(0, 9) * CLng(Math.Pow(10, i))
        Next

        ' For num=3 with digits 2, 5, 0, Output is 520, \10 gives 52, and adding 1000 returns
        ' 1052.
        Return (Output \ 10 + Divider)


    End Function


End Module
