Module Module3

    ''' <summary>
    ''' Public and not constant, so any code can change this key.
    ''' </summary>
    Public RegKey As Long = 4587216
    ''' <summary>
    ''' Holds Nothing until some code assigns it.
    ''' </summary>
    Public RegOK As String

End Module
