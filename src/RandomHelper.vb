''' <summary>
''' Holds one private Random, created when the module is first used.
''' </summary>
Friend Module RandomHelper
    Private rnd As New Random()
End Module
