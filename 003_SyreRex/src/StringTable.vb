''' <summary>
''' Lookup of the library's hidden strings by number.
''' The strings are not held here: every lookup returns String.Empty.
''' </summary>
''' <remarks></remarks>
Friend Module StringTable

    ''' <summary>
    ''' Returns the string with the given number (always String.Empty here).
    ''' </summary>
    Friend Function GetString(ByVal id As Integer) As String
        Return String.Empty
    End Function

    ''' <summary>
    ''' Returns the string with the given number (always String.Empty here).
    ''' </summary>
    Friend Function ii(ByVal id As Integer) As String
        Return String.Empty
    End Function

End Module
