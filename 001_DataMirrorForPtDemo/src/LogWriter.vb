' Appends entries to one log file in a fixed folder and creates the folder when it is missing.
' WriteLogAndNotify writes a multi-line entry with time, location and product name, message,
' context and optional details, and can then show the user a message box that names the log file.
' WriteLogText appends a timestamped location header followed by the caller's text exactly as
' given. Both build the same folder and file names, and neither lets an exception escape: a
' failure while logging is shown in a message box instead.
Imports System.IO
Imports System.Text

Friend NotInheritable Class LogWriter

    Friend Shared Sub WriteLogAndNotify(ByVal location As String, ByVal message As String, ByVal notifyUser As Boolean, ByVal details As String, ByVal context As String)

        Dim writer As StreamWriter = Nothing
        Dim logFolder, productName, logFileName As String
        Dim currentTime As DateTime = DateTime.Now
        productName = Application.ProductName
        logFolder = StringLookup.GetString(676631481)
        logFileName = StringLookup.GetString(676631644)
        Try
            EnsureDirectory(logFolder)
            ' The path is a plain concatenation, so the folder string must carry its own trailing
            ' separator. AppendText creates the file if it is missing and otherwise adds to its
            ' end.
            writer = File.AppendText(logFolder & logFileName)
            writer.WriteLine(StringLookup.GetString(676631673) & currentTime & StringLookup.GetString(676631580))
            writer.WriteLine(StringLookup.GetString(676631554) & location & StringLookup.GetString(676631606) & productName & StringLookup.GetString(676564884))
            writer.WriteLine(StringLookup.GetString(676631771) & message)
            writer.WriteLine(StringLookup.GetString(676631745) & context)
            ' VB string comparison treats Nothing as equal to String.Empty, so a Nothing details
            ' value also skips this line.
            If details <> String.Empty Then
                writer.WriteLine(StringLookup.GetString(676631796) & details)
            End If
            ' The file is closed before the message box, so the entry is already on disk while the
            ' modal box waits for the user.
            writer.Close()
            If notifyUser Then
                Dim messageText As String = location & StringLookup.GetString(676631707) & message & StringLookup.GetString(676631702) & details & StringLookup.GetString(676631729) & logFolder & logFileName
                MessageBox.Show(messageText, productName, MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End If
        Catch ex As Exception
            ' Errors from creating the folder, opening the file or writing end here. The caller
            ' never sees them, only the user does.
            MessageBox.Show(StringLookup.GetString(676631898) & location & StringLookup.GetString(676565607) & ex.ToString() & StringLookup.GetString(676565607), productName, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Finally
            If writer IsNot Nothing Then
                Try
                    ' A second Close covers exceptions thrown after the file was opened. After a
                    ' normal close this call is harmless, and any error from it is ignored.
                    writer.Close()
                Catch
                End Try
            End If
            GC.Collect()
        End Try

    End Sub ' WriteLogAndNotify

    Friend Shared Sub WriteLogText(ByVal location As String, ByVal text As String)

        Dim writer As StreamWriter = Nothing
        Dim logFolder As String
        Dim currentTime As DateTime = DateTime.Now
        Dim logFileName As String
        Dim productName As String = Application.ProductName
        logFolder = StringLookup.GetString(676631481)
        logFileName = StringLookup.GetString(676631644)
        Dim builder As StringBuilder = New StringBuilder()
        Try
            EnsureDirectory(logFolder)
            writer = File.AppendText(logFolder & logFileName)
            builder.Append(StringLookup.GetString(676631924) & currentTime & StringLookup.GetString(676631836))
            builder.Append(StringLookup.GetString(676631554) & location & StringLookup.GetString(676631836))
            builder.Append(text)
            ' Write adds no line ending, so any separation between entries comes from the
            ' looked-up strings or the caller's text.
            writer.Write(builder.ToString())
            writer.Close()
        Catch ex As Exception
            MessageBox.Show(StringLookup.GetString(676631831) & location & StringLookup.GetString(676565607) & ex.ToString() & StringLookup.GetString(676565607), productName, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Finally
            If writer IsNot Nothing Then
                Try
                    writer.Close()
                Catch
                End Try
            End If
            GC.Collect()
        End Try

    End Sub ' WriteLogText

    ''' <summary>
    ''' CreateDirectory also creates any missing parent folders of folderPath.
    ''' </summary>
    Private Shared Sub EnsureDirectory(ByVal folderPath As String)

        If Not Directory.Exists(folderPath) Then
            Directory.CreateDirectory(folderPath)
        End If

    End Sub ' EnsureDirectory

End Class
