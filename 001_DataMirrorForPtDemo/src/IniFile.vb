Imports System.Text

''' <summary>
''' Wraps the Windows profile functions. _MyDirectory is passed as the file name, so it must hold
''' the full INI file path.
''' </summary>
Friend NotInheritable Class IniFile
    Private _MyDirectory As String

    Public Sub New(currentDirectory As String)
        _MyDirectory = currentDirectory
    End Sub

    Public Function GetFilePath() As String
        Return _MyDirectory
    End Function

    Public Function ReadIniString(Section As String, Key As String, ByVal DefaultValue As String) As String
        ' Values longer than 255 characters come back truncated, since one character of the buffer
        ' holds the terminator.
        Dim CharArray As New StringBuilder(256)
        Dim intCharCount As Integer
        Dim ret As String

        intCharCount = NativeMethods.GetPrivateProfileString(Section, Key, DefaultValue, CharArray, CharArray.Capacity, _MyDirectory)

        ' A count of 0 means both the stored value and DefaultValue were empty.
        If intCharCount > 0 Then
            ret = Left(CharArray.ToString, intCharCount)
        Else
            ret = String.Empty
        End If

        Return ret
    End Function

    Public Function ReadIniInteger(Section As String, Key As String, DefaultValue As Integer) As Integer
        Return NativeMethods.GetPrivateProfileInt(Section, Key, DefaultValue, _MyDirectory)
    End Function

    Public Function ReadIniBoolean(Section As String, Key As String, DefaultValue As Boolean) As Boolean
        Dim intDefaultValue As Integer = CInt(DefaultValue)
        ' Only a stored value of exactly 1 reads as True. Any other number, including the default
        ' passed in, gives False.
        Return (NativeMethods.GetPrivateProfileInt(Section, Key, intDefaultValue, _MyDirectory) = 1)
    End Function

    Public Sub WriteIniString(Section As String, Key As String, value As String)
        NativeMethods.WritePrivateProfileStringA(Section, Key, value, _MyDirectory)
        FlushProfileBuffer()
    End Sub

    Public Sub WriteIniInteger(Section As String, Key As String, value As Integer)
        WriteIniString(Section, Key, CStr(value))
        FlushProfileBuffer()
    End Sub

    Public Sub WriteIniBoolean(Section As String, Key As String, value As Boolean)
        WriteIniString(Section, Key, CStr(CInt(value)))
        FlushProfileBuffer()
    End Sub

    ''' <summary>
    ''' Passing zero for section, key and value makes Windows write its cached copy of the file to
    ''' disk, so other readers see the change.
    ''' </summary>
    Private Sub FlushProfileBuffer()
        NativeMethods.WritePrivateProfileStringWithIds(0, 0, 0, _MyDirectory)
    End Sub
End Class
