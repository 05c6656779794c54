' Provides string transforms that TransformText chains together under a three-digit key. The text
' is first reordered by character code, then reversed in chunks sized by each key digit in turn.
' Finally each character is shifted by its category. LicenseKeyBuilder uses PermuteCharacters on
' its own. A bad key or a conversion failure is logged with a dialog, and a fixed StringTable
' result is returned instead.
Imports System.Text

Friend NotInheritable Class TextTransformer

    ''' <summary>
    ''' Invierte el texto por bloques del tamaño indicado
    ''' </summary>
    Public Function ReverseChunks(ByVal texto As String, ByVal tamano As Integer) As String
        Dim longitud, posicion As Integer
        Dim sb As New StringBuilder()

        posicion = 0
        While posicion < texto.Length
            ' Example: "ABCDEFG" with tamano 3 gives "CBA" + "FED" + "G" = "CBAFEDG". tamano must
            ' be positive for posicion to advance.
            If posicion + tamano > texto.Length - 1 Then
                longitud = texto.Length - posicion
            Else
                longitud = tamano
            End If
            sb.Append(ReverseString(texto.Substring(posicion, longitud)))
            posicion += tamano
        End While

        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Invierte el texto
    ''' </summary>
    Public Function ReverseString(ByVal texto As String) As String
        Dim sb As New StringBuilder()
        For i As Integer = texto.Length - 1 To 0 Step -1
            sb.Append(texto.Chars(i))
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Sustituye cada carácter que no es letra ni dígito por su código numérico
    ''' </summary>
    Public Function EncodeNonAlphanumeric(ByVal texto As String) As String
        Dim sb As New StringBuilder()
        Dim caracter As Char

        For Each caracter In texto
            If Not Char.IsLetterOrDigit(caracter) Then
                ' Example: "a-b" becomes "a45b". A code can be several digits long, so the output
                ' may be longer than the input.
                sb.Append(Convert.ToInt16(caracter).ToString())
            Else
                sb.Append(caracter)
            End If
        Next

        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Cambia de sitio los caracteres según su código
    ''' </summary>
    Public Function PermuteCharacters(ByVal texto As String) As String
        Dim caracter As Char
        Dim destino As Integer

        For i As Integer = 0 To texto.Length - 1
            ' Each character moves to (i * its code) mod length. Later steps read the string after
            ' earlier moves. Example: "AB" at i=1 takes 'B' (66), and 66 mod 2 = 0, so the result
            ' is "BA". An empty string is returned unchanged.
            destino = i * Convert.ToUInt16(texto.Chars(i))
            destino = destino Mod texto.Length
            caracter = texto.Chars(i)
            texto = texto.Remove(i, 1)
            texto = texto.Insert(destino, caracter.ToString())
        Next

        Return texto
    End Function

    ''' <summary>
    ''' Transforma el texto con la clave de tres dígitos
    ''' </summary>
    Public Function TransformText(ByVal texto As String, ByVal clave As String) As String
        Dim pasos() As Integer
        Dim resultado As String
        Dim logger As New ErrorLogger
        Dim sb As StringBuilder
        Dim metodo As String = StringTable.GetString(-1133687769)

        resultado = String.Empty
        Try
            ' Each key character must be a decimal digit, or Convert.ToInt32 throws. Both that
            ' error and a wrong length end in the Catch.
            If clave.Length <> 3 Then
                Throw New ArgumentException(StringTable.GetString(-1133687807))
            End If

            pasos = New Integer(2) {}
            ' Example: key "231" gives pasos {2, 3, 1}, which are used both as chunk sizes and as
            ' shift amounts.
            pasos(0) = Convert.ToInt32(clave.Chars(0).ToString(), 10)
            pasos(1) = Convert.ToInt32(clave.Chars(1).ToString(), 10)
            pasos(2) = Convert.ToInt32(clave.Chars(2).ToString(), 10)

            texto = PermuteCharacters(texto)
            texto = ReverseChunks(texto, pasos(0))
            texto = ReverseChunks(texto, pasos(1))
            texto = ReverseChunks(texto, pasos(2))

            sb = New StringBuilder()
            For Each caracter As Char In texto
                sb.Append(ShiftCharacter(caracter, pasos))
            Next

            resultado = sb.ToString()

        Catch ex As Exception
            resultado = StringTable.GetString(-1133687699)
            logger.WriteLog(metodo, ex.Message, ex.ToString(), True, StringTable.GetString(-1133687688), String.Empty)

        Finally
            logger = Nothing
            ' Assigned in Finally so that both the normal path and the error path return
            ' resultado.
            TransformText = resultado
        End Try
    End Function

    Private Function ShiftCharacter(ByVal caracter As Char, ByVal pasos() As Integer) As Char
        ' Lower-case letters are upper-cased first. With key "231", 'B' gives 66 + 4 = 'F', 'K'
        ' gives 'J', 'R' gives 'O' and '3' gives '8'. Any character that is not a letter A to Z or
        ' a digit becomes '0'.
        caracter = Char.ToUpper(caracter)

        If caracter >= "A"c AndAlso caracter <= "H"c Then
            Return Convert.ToChar(Convert.ToInt16(caracter) + 2 * pasos(0))
        End If
        If caracter >= "I"c AndAlso caracter <= "P"c Then
            Return Convert.ToChar(Convert.ToInt16(caracter) - pasos(2))
        End If
        If caracter >= "Q"c AndAlso caracter <= "Z"c Then
            Return Convert.ToChar(Convert.ToInt16(caracter) - pasos(1))
        End If
        If caracter >= "0"c AndAlso caracter <= "4"c Then
            Return Convert.ToChar(Convert.ToInt16(caracter) + 5)
        End If
        If caracter >= "5"c AndAlso caracter <= "9"c Then
            Return Convert.ToChar(Convert.ToInt16(caracter) - 5)
        End If

        Return "0"c
    End Function

End Class
