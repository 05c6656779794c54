' Builds a 25-character license key from machine properties read through WMI. Three property
' values are appended to the given string, and only the digits are kept. A fourth value is added
' when fewer than 25 digits remain. If the string is still short but not empty, the method calls
' itself with the digits gathered so far, so the same values are appended again. The 25 characters
' are taken only after PermuteCharacters has reordered the digits. Failures are logged through
' ErrorLogger and raised again as ApplicationException.
Imports System.Management

Friend Module LicenseKeyBuilder

    ''' <summary> (( Get Machine Model Number ))
    ''' Will obtain the machine code using WMI
    ''' </summary>
    ''' <remarks> Protection </remarks>
    Public Function BuildLicenseKey(ByVal machineKey As String) As String

        Dim logger As New ErrorLogger
        Dim primerValor As String = String.Empty
        Dim segundoValor As String = String.Empty
        Dim tercerValor As String = String.Empty
        Dim cuartoValor As String = String.Empty
        Dim paso As String = String.Empty

        Try
            Dim transformador As New TextTransformer()

            ' paso names the current step, so the general Catch can log which query was running
            ' when it failed.
            paso = StringTable.GetString(-1133688420)
            primerValor = manageString(StringTable.GetString(-1133688322), StringTable.GetString(-1133688370))
            machineKey += primerValor

            paso = StringTable.GetString(-1133688285)
            segundoValor = manageString(StringTable.GetString(-1133688262), StringTable.GetString(-1133688370))
            machineKey += segundoValor

            paso = StringTable.GetString(-1133688313)
            tercerValor = manageString(StringTable.GetString(-1133688219), StringTable.GetString(-1133688255))
            machineKey += tercerValor

            machineKey = removeNumerics(machineKey)
            ' Example: if the three values give 18 digits, the fourth query runs. If the total is
            ' still under 25, the length test below applies.
            If machineKey.Length < 25 Then
                paso = StringTable.GetString(-1133688242)
                cuartoValor = manageString(StringTable.GetString(-1133688142), StringTable.GetString(-1133688370))
                machineKey += cuartoValor
            End If

            machineKey = removeNumerics(machineKey)
            If machineKey.Length < 25 Then
                If machineKey.Length > 0 Then
                    ' The digits collected so far become the new input, and all the queries append
                    ' their values again, so the string keeps growing until it reaches 25.
                    Return BuildLicenseKey(machineKey)
                End If
                ' Err.Raise throws and sets Err.Number to 999, which sends control to the filtered
                ' Catch below rather than the general one.
                Err.Raise(999)
            End If

            machineKey = transformador.PermuteCharacters(machineKey)
            ' The string holds only digits at this point, so ToUpper changes nothing. The
            ' Substring is safe because the length was checked to be at least 25.
            Return machineKey.Substring(0, 25).ToUpper()

        Catch ex As Exception When Err.Number = 999
            ' Writes one log entry for each of the four collected values, with the value as the
            ' detail, so an empty WMI result can be traced.
            logger.WriteLog(StringTable.GetString(-1133688188), StringTable.GetString(-1133688091), primerValor, False, StringTable.GetString(-1133687688), String.Empty)
            logger.WriteLog(StringTable.GetString(-1133688188), StringTable.GetString(-1133688072), segundoValor, False, StringTable.GetString(-1133687688), String.Empty)
            logger.WriteLog(StringTable.GetString(-1133688188), StringTable.GetString(-1133688255), tercerValor, False, StringTable.GetString(-1133687688), String.Empty)
            logger.WriteLog(StringTable.GetString(-1133688188), StringTable.GetString(-1133688120), cuartoValor, False, StringTable.GetString(-1133687688), String.Empty)
            Throw New ApplicationException(StringTable.GetString(-1133688100))

        Catch ex As Exception
            ' The step name in paso goes into the extra field so the failing query can be
            ' identified. The caller receives a generic ApplicationException, not the original
            ' exception.
            logger.WriteLog(StringTable.GetString(-1133688188), ex.Message, ex.ToString(), False, StringTable.GetString(-1133687688), StringTable.GetString(-1133687948) & paso & StringTable.GetString(-1133687996))
            Throw New ApplicationException(StringTable.GetString(-1133688100))

        Finally
            logger = Nothing
        End Try

    End Function


    ''' <summary>
    ''' Keeps only the digits of the word
    ''' </summary>
    ''' <param name="strWord">The word to clean</param>
    ''' <returns></returns>
    ''' <remarks>String manipulation</remarks>
    Private Function removeNumerics(ByVal strWord As String) As String
        Dim caracter As Char
        ' Walks backwards so Remove does not shift characters that have not been checked yet.
        ' Example: "a1b2" becomes "12".
        For i As Integer = strWord.Length - 1 To 0 Step -1
            caracter = Char.ToUpper(strWord.Chars(i))
            If caracter < "0"c OrElse caracter > "9"c Then
                strWord = strWord.Remove(i, 1)
            End If
        Next
        Return strWord
    End Function

    ''' <summary>
    ''' Keeps only the letters and digits of the word
    ''' </summary>
    ''' <param name="strWord">The word to clean</param>
    ''' <returns></returns>
    ''' <remarks>String manipulation</remarks>
    Private Function removeAliens(ByVal strWord As String) As String
        Dim caracter As Char
        ' The test uses an upper-case copy, but the kept characters keep their original case.
        ' Example: "ab-1é" becomes "ab1", because 'É' lies outside A to Z.
        For i As Integer = strWord.Length - 1 To 0 Step -1
            caracter = Char.ToUpper(strWord.Chars(i))
            If caracter < "A"c OrElse caracter > "Z"c Then
                If caracter < "0"c OrElse caracter > "9"c Then
                    strWord = strWord.Remove(i, 1)
                End If
            End If
        Next
        Return strWord
    End Function


    ''' <summary>
    ''' Reads a property of the first WMI object found
    ''' </summary>
    ''' <param name="Query">WMI class to query</param>
    ''' <param name="sysInfo">Property to read</param>
    ''' <returns></returns>
    ''' <remarks>WMI</remarks>
    Private Function manageString(ByVal Query As String, ByVal sysInfo As String) As String
        ' The query text is a StringTable prefix followed by the class given in Query.
        Dim buscador As New ManagementObjectSearcher(StringTable.GetString(-1133687988) & Query)

        ' Returns the property from the first object where reading it succeeds. A missing
        ' property, or a Nothing value whose ToString throws, is swallowed and the next object is
        ' tried.
        For Each objeto As ManagementObject In buscador.Get()
            Try
                Return objeto(sysInfo).ToString()
            Catch ex As Exception
            End Try
        Next

        ' Returned when no object gives a value, so callers get no digits from this query rather
        ' than an exception.
        Return String.Empty
    End Function

End Module
