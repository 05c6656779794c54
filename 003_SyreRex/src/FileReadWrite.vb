Imports System.IO

''' <summary>
''' Reads and writes the text of the registration file and the hide file for Register.
''' </summary>
''' <remarks></remarks>
Friend NotInheritable Class FileReadWrite

    ''' <summary>
    ''' The key shared with Register.TripleDESKey
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared key As Byte()

    ''' <summary>
    ''' Returns the text of the file; throws when the file cannot be read (e.g. it is missing).
    ''' </summary>
    Public Function ReadFile(ByVal sPath As String) As String
        Return File.ReadAllText(sPath)
    End Function

    ''' <summary>
    ''' Writes the text to the file, replacing what it held.
    ''' </summary>
    Public Sub WriteFile(ByVal sPath As String, ByVal sText As String)
        File.WriteAllText(sPath, sText)
    End Sub

End Class
