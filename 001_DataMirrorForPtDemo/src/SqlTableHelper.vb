''' <summary>
''' Small helpers that run SQL against a table named by the caller on the ptConnectionString
''' database.
''' </summary>
Friend NotInheritable Class SqlTableHelper

    ''' <summary>
    ''' Returns 0 when the query fails, because the error is logged and not thrown. tablename is
    ''' joined into the SQL text, so it must be a plain table name.
    ''' </summary>
    Friend Shared Function CountRows(ByVal tablename As String) As Integer
        Dim sqlCounter As Integer
        Dim LogLocation As String = StringLookup.GetString(676639765)
        Using sqlConnection As New SqlClient.SqlConnection(ptConnectionString)
            Try
                Dim sqlQuery As String = StringLookup.GetString(676639798) & tablename & StringLookup.GetString(676639902)
                sqlConnection.Open()
                Dim sqlCM As New SqlClient.SqlCommand(sqlQuery, sqlConnection)
                sqlCounter = CInt(sqlCM.ExecuteScalar())
            Catch ex As Exception
                AddLineToLog(StringLookup.GetString(676639927) & ex.Message)
                LogWriter.WriteLogAndNotify(LogLocation, StringLookup.GetString(676640079) & ex.ToString, False, StringLookup.GetString(676640109) & tablename, StringLookup.GetString(676640079))
            End Try
            sqlConnection.Close()
        End Using
        Return sqlCounter
    End Function

    ''' <summary>
    ''' isStart picks which of two lookup values is written into the named table's statement.
    ''' Failures are logged without a message box and never thrown.
    ''' </summary>
    Friend Shared Sub SetStatusFlag(ByVal isStart As Boolean, ByVal tablename As String)
        Dim LogLocation As String = StringLookup.GetString(676640016)
        Using sqlConnection As New SqlClient.SqlConnection(ptConnectionString)
            Try
                Dim sqlstartstop As String = StringLookup.GetString(676640054)
                If Not isStart Then sqlstartstop = StringLookup.GetString(676640047)

                Dim sqlQuery As String = StringLookup.GetString(676640217) & tablename & StringLookup.GetString(676640204) & sqlstartstop & StringLookup.GetString(676564884)
                sqlConnection.Open()
                Dim sqlCM As New SqlClient.SqlCommand(sqlQuery, sqlConnection)
                sqlCM.ExecuteNonQuery()
            Catch ex As Exception
                AddLineToLog(StringLookup.GetString(676640227) & ex.Message)
                LogWriter.WriteLogAndNotify(LogLocation, StringLookup.GetString(676640176) & ex.ToString, False, StringLookup.GetString(676640109) & tablename, StringLookup.GetString(676640176))
            End Try
            sqlConnection.Close()
        End Using
    End Sub

    Public Sub ExecuteSqlStatement(tableName As String)
        Try
            Using sqlConnection As New SqlClient.SqlConnection(ptConnectionString)
                sqlConnection.Open()
                ' Lets the form process pending messages while the statement is prepared.
                System.Windows.Forms.Application.DoEvents()

                Dim cmd As SqlClient.SqlCommand = sqlConnection.CreateCommand
                cmd.CommandText = StringLookup.GetString(676640339) & tableName & StringLookup.GetString(676564853)
                cmd.ExecuteNonQuery()

                sqlConnection.Close()
            End Using
        Catch ex As Exception
            ' The original exception is passed on only as text, with the table name prepended.
            Throw New Exception(StringLookup.GetString(676640381) & tableName & StringLookup.GetString(676567113) & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Maps every DataTable column to a destination column of the same name. A write failure is
    ''' only logged, so the caller cannot tell that rows were not copied.
    ''' </summary>
    Public Sub BulkCopyTable(tableName As String, dtWork As DataTable)
        Dim sqlConnection = New SqlClient.SqlConnection(ptConnectionString)
        sqlConnection.Open()
        Dim bulkCopy = New SqlClient.SqlBulkCopy(sqlConnection)
        bulkCopy.DestinationTableName = tableName

        For Each col As DataColumn In dtWork.Columns
            Dim txt As String = col.ColumnName
            bulkCopy.ColumnMappings.Add(txt, txt)
        Next
        ' Seconds. This allows larger tables than the 30-second default before the copy times out.
        bulkCopy.BulkCopyTimeout = 120
        Try
            bulkCopy.WriteToServer(dtWork)
        Catch ex As Exception
            AddLineToLog(StringLookup.GetString(676640281) & tableName & StringLookup.GetString(676640260) & ex.Message)
        End Try
        bulkCopy.Close()
        sqlConnection.Close()
    End Sub

End Class
