''' <summary>
''' Declares a class visible only inside its assembly, with no members here.
''' </summary>
Friend Class AlertForm

End Class
