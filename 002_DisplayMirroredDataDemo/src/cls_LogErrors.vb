Imports System.IO

''' <summary>
''' The program's error log. Takes the same five arguments as the mirror library's log writer:
''' where the error happened, its message, whether to show it to the user, extra details and the
''' full exception text.
''' </summary>
Friend NotInheritable Class cls_LogErrors

    ''' <summary>
    ''' Appends one entry to ErrorLog.txt in the user's application data folder and, if
    ''' bDisplayMessage is set, shows it in a message box. A failure while logging is shown rather
    ''' than rethrown.
    ''' </summary>
    Friend Shared Sub sb_LogError(ByVal strLocation As String, ByVal strMessage As String, ByVal bDisplayMessage As Boolean, ByVal strDetails As String, ByVal strContext As String)
        Dim strLogFile As String = String.Empty
        Try
            strLogFile = Path.Combine(Application.UserAppDataPath, "ErrorLog.txt")
            Using sw As StreamWriter = File.AppendText(strLogFile)
                sw.WriteLine("[" & DateTime.Now & "] " & strLocation & " (" & Application.ProductName & ")")
                sw.WriteLine("Message: " & strMessage)
                sw.WriteLine("Context: " & strContext)
                If strDetails <> String.Empty Then
                    sw.WriteLine("Details: " & strDetails)
                End If
            End Using
            If bDisplayMessage Then
                MessageBox.Show(strLocation & vbCrLf & strMessage & vbCrLf & strDetails & vbCrLf & "Logged to " & strLogFile, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End If
        Catch ex As Exception
            MessageBox.Show("Could not log the error from " & strLocation & vbCrLf & ex.ToString, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

End Class
