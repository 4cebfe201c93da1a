''' <summary>
''' Ranks logon roles by number, from viewer at 0 to administrator at 3.
''' </summary>
Module UserAccess
    Public Enum LogonRole

        administrator = 3
        supervisor = 2
        [operator] = 1
        viewer = 0


    End Enum

End Module
