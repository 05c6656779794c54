' Declares the native entry points the program calls directly. Two declarations bind the same
' BTRCALL export of w3btrv7.dll. One passes the data buffer as a raw pointer for general record
' operations, and the other marshals it as a BTR_VERSION structure by reference so a version
' request fills its fields in place. The remaining declarations reach kernel32 to read and write
' INI-file values through the private profile functions, and to expand short path names to long
' ones.
Imports System.Runtime.InteropServices
Imports System.Text

Friend NotInheritable Class NativeMethods

    ''' <summary>
    ''' dataBuffer is a raw pointer, so the caller must supply unmanaged or pinned memory of at
    ''' least dataLength bytes. dataLength is ByRef so the engine can report how many bytes it
    ''' actually returned. The position block and key buffer are managed arrays passed by pointer
    ''' and are owned by the caller.
    ''' </summary>
    <DllImport("w3btrv7.dll", EntryPoint:="BTRCALL", CharSet:=CharSet.Ansi)>
    Public Shared Function BtrCall(ByVal operation As Short,
                                   <MarshalAs(UnmanagedType.LPArray, SizeConst:=128)> ByVal positionBlock As Byte(),
                                   ByVal dataBuffer As IntPtr,
                                   ByRef dataLength As Integer,
                                   <MarshalAs(UnmanagedType.LPArray, SizeConst:=255)> ByVal keyBuffer As Byte(),
                                   ByVal keyLength As Byte,
                                   ByVal keyNumber As Short) As Short
    End Function

    ''' <summary>
    ''' Same export with a different managed signature. The engine writes straight into the
    ''' BTR_VERSION passed by reference, so dataLength should match the structure's 15 bytes.
    ''' </summary>
    <DllImport("w3btrv7.dll", EntryPoint:="BTRCALL", CharSet:=CharSet.Ansi)>
    Public Shared Function BtrCallWithVersion(ByVal operation As Short,
                                              <MarshalAs(UnmanagedType.LPArray, SizeConst:=128)> ByVal positionBlock As Byte(),
                                              ByRef versionBuffer As BTR_VERSION,
                                              ByRef dataLength As Integer,
                                              <MarshalAs(UnmanagedType.LPArray, SizeConst:=255)> ByVal keyBuffer As Byte(),
                                              ByVal keyLength As Byte,
                                              ByVal keyNumber As Short) As Short
    End Function

    ''' <summary>
    ''' The version call's data buffer: three 5-byte entries (version, revision, engine id), for the
    ''' client requester, the local engine and the remote engine.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=1)>
    Public Structure BTR_VERSION
        ''' <summary>
        ''' Pack:=1 keeps each group at 2 + 2 + 1 = 5 bytes and the whole structure at 15. Default
        ''' alignment would pad after each Byte and shift every later field.
        ''' </summary>
        Public ClientVersion As Short
        Public ClientRevision As Short
        Public ClientId As Byte
        Public LocalVersion As Short
        Public LocalRevision As Short
        Public LocalId As Byte
        Public RemoteVersion As Short
        Public RemoteRevision As Short
        Public RemoteId As Byte
    End Structure

    ''' <summary>
    ''' CharSet.Unicode binds the wide version. returnedString needs a capacity of at least size,
    ''' and the return value is the number of characters copied without the terminator.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="GetPrivateProfileString", CharSet:=CharSet.Unicode, SetLastError:=True)>
    Friend Shared Function GetPrivateProfileString(ByVal section As String,
                                                   ByVal key As String,
                                                   ByVal defaultValue As String,
                                                   ByVal returnedString As StringBuilder,
                                                   ByVal size As Integer,
                                                   ByVal fileName As String) As Integer
    End Function

    ''' <summary>
    ''' Declare defaults to ANSI marshaling, so all three strings are converted to the system code
    ''' page before reaching the A export.
    ''' </summary>
    Friend Declare Function WritePrivateProfileStringA Lib "kernel32.dll" (ByVal section As String, ByVal key As String, ByVal value As String, ByVal fileName As String) As Integer

    ''' <summary>
    ''' Returns defaultValue when the key or section is absent.
    ''' </summary>
    Friend Declare Function GetPrivateProfileInt Lib "kernel32.dll" Alias "GetPrivateProfileIntA" (ByVal section As String, ByVal key As String, ByVal defaultValue As Integer, ByVal fileName As String) As Integer

    ''' <summary>
    ''' Same A export, but section, key and value are declared as Integer, so the caller's numbers
    ''' are passed in place of string pointers.
    ''' </summary>
    Friend Declare Function WritePrivateProfileStringWithIds Lib "kernel32.dll" Alias "WritePrivateProfileStringA" (ByVal section As Integer, ByVal key As Integer, ByVal value As Integer, ByVal fileName As String) As Integer

    ''' <summary>
    ''' The return value is the length of the long path. If longPath is too small, it is the
    ''' required size including the terminator. Zero means failure, and SetLastError lets the caller
    ''' read the Win32 error code.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="GetLongPathName", CharSet:=CharSet.Auto, SetLastError:=True)>
    Public Shared Function GetLongPathName(<MarshalAs(UnmanagedType.LPWStr)> ByVal shortPath As String,
                                           <MarshalAs(UnmanagedType.LPWStr)> ByVal longPath As StringBuilder,
                                           <MarshalAs(UnmanagedType.U4)> ByVal bufferSize As Integer) As Integer
    End Function

End Class
