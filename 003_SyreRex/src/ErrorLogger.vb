' Appends an error record with a local timestamp to a text log and can also show the message in a
' dialog. The folder, file name and line labels all come from StringTable. The folder and file are
' created on first use and appended to after that. A failure while writing is shown in a message
' box with the origin and the exception text instead of being rethrown.
Imports System.IO

Friend NotInheritable Class ErrorLogger

    ''' <summary>
    ''' Escribe el error en el fichero de log y, si se pide, lo muestra al usuario
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub WriteLog(ByVal origen As String, ByVal mensaje As String, ByVal detalle As String, ByVal mostrar As Boolean, ByVal titulo As String, ByVal extra As String)
        Dim escritor As StreamWriter = Nothing
        Dim directorio As String
        Dim nombreFichero As String = StringTable.GetString(-1133682841)
        directorio = StringTable.GetString(-1133682831)
        Dim fecha As DateTime = DateTime.Now
        ' Built before the Try, so the prefix of the dialog text, which includes the log folder,
        ' is ready whether or not the write succeeds.
        Dim aviso As String = StringTable.GetString(-1133682863) & directorio & StringTable.GetString(-1133682762)

        Try
            If Not Directory.Exists(directorio) Then
                Directory.CreateDirectory(directorio)
            End If

            ' The full path is put together from the folder, a StringTable piece, the file name
            ' and another piece, the same way in all three places, so the existence check and the
            ' open point at one file.
            If Not File.Exists(directorio & StringTable.GetString(-1133682813) & nombreFichero & StringTable.GetString(-1133682805)) Then
                escritor = File.CreateText(directorio & StringTable.GetString(-1133682813) & nombreFichero & StringTable.GetString(-1133682805))
            Else
                escritor = File.AppendText(directorio & StringTable.GetString(-1133682813) & nombreFichero & StringTable.GetString(-1133682805))
            End If

            ' Each record is seven lines: a header with the current time, then the company name,
            ' title, origin, message, detail and extra text.
            escritor.WriteLine(StringTable.GetString(-1133682789) & CStr(fecha) & StringTable.GetString(-1133682703))
            escritor.WriteLine(StringTable.GetString(-1133684688) & Application.CompanyName)
            escritor.WriteLine(StringTable.GetString(-1133684736) & titulo)
            escritor.WriteLine(StringTable.GetString(-1133684709) & origen)
            escritor.WriteLine(StringTable.GetString(-1133684626) & mensaje)
            escritor.WriteLine(StringTable.GetString(-1133684668) & detalle)
            escritor.WriteLine(StringTable.GetString(-1133684576) & extra)
            escritor.Close()

            ' The dialog appears only after the record has been written and closed. If the write
            ' fails, the Catch shows its own message instead.
            If mostrar Then
                MessageBox.Show(aviso & mensaje, titulo, MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End If

        Catch ex As Exception
            MessageBox.Show(StringTable.GetString(-1133684549) & origen & StringTable.GetString(-1133688664) & ex.Message, titulo, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Finally
            ' Covers a failure after the file was opened. Closing a StreamWriter that is already
            ' closed does not throw.
            If escritor IsNot Nothing Then
                escritor.Close()
            End If
            GC.Collect()
        End Try
    End Sub

End Class
