' Replaces each decimal digit of a string through a permutation of 0 to 9 drawn from a seeded
' Random, so the same seed always gives the same mapping. The table is filled by rejection
' sampling, and then each input digit d becomes the index k where tabla(k) equals d.
Imports System.Text

Friend NotInheritable Class DigitSubstitutionCoder

    ''' <summary>
    ''' Sustituye cada dígito del texto según una tabla generada con la semilla
    ''' </summary>
    Friend Function SubstituteDigits(ByVal texto As String, ByVal semilla As Integer) As String
        Dim valido As Boolean
        Dim i, j, k As Integer
        Dim tabla() As Byte
        Dim m, candidato As Integer
        Dim salida() As Byte
        Dim aleatorio As New Random(semilla)
        Dim codificador As UTF8Encoding
        Dim bytesTexto() As Byte
        Dim digito As Byte

        tabla = New Byte(9) {}
        valido = False
        candidato = 0
        ' The first entry is free, and each later entry is redrawn until it differs from all
        ' entries before it, so the ten slots end up holding each of 0 to 9 exactly once.
        tabla(0) = CByte(aleatorio.Next(0, 10))

        For i = 1 To 9
            valido = False
            While Not valido
                candidato = aleatorio.Next(0, 10)
                valido = True
                For m = 0 To i - 1
                    If tabla(m) = candidato Then
                        valido = False
                        Exit For
                    End If
                Next
                If valido Then
                    tabla(i) = CByte(candidato)
                End If
            End While
        Next

        codificador = New UTF8Encoding()
        bytesTexto = codificador.GetBytes(texto)
        ' Sized by character count, which matches the byte count only when every character is one
        ' UTF-8 byte, as ASCII digits are.
        salida = New Byte(texto.Length - 1) {}

        For j = 0 To texto.Length - 1
            ' A byte above '9' gives a value no table entry matches, so its output byte stays
            ' zero. A byte below '0' makes the subtraction negative, and CByte then throws.
            digito = CByte(bytesTexto(j) - 48)
            For k = 0 To 9
                ' Inverse lookup. If tabla(2) is 7, then '7' in the input becomes '2' in the
                ' output.
                If tabla(k) = digito Then
                    salida(j) = CByte(k + 48)
                    Exit For
                End If
            Next
        Next

        Return New String(codificador.GetChars(salida))
    End Function

End Class
