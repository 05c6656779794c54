' Copies the pay type records of a Btrieve payment-types file into the SQL Server table
' PAYROLL_PayTypes. ImportPayTypes opens the file and, for the "GetFirst" statement, empties the
' SQL table through ClearPayTypesTable. It then steps through the file into an in-memory PayTypes
' DataTable and bulk copies that table to the server. Both methods share the PayTypesTableAdapter
' field, and the PayTypesClearFailed flag is how a failed clear reaches the importer. Exceptions
' raised inside either method's Try block are logged rather than rethrown.
Imports System.Data.SqlClient

Friend NotInheritable Class PayTypeImporter

    Dim PayTypesTableAdapter As DataMirrorForPt_Demo.ds_PayTypesTableAdapters.PayTypesTableAdapter
    ''' <summary>
    ''' Reset at the start of ClearPayTypesTable and set on any exception there; ImportPayTypes
    ''' reads it right after the call and stops when it is True.
    ''' </summary>
    Dim PayTypesClearFailed As Boolean

    ''' <summary>
    ''' Failures here are only logged, never rethrown; the import that calls this stops when the
    ''' table was not cleared.
    ''' </summary>
    Friend Sub ClearPayTypesTable()
        ' Reset first so that a failure from an earlier call does not stop a later import.
        PayTypesClearFailed = False
        Try

            ' This replaces the shared field, so ImportPayTypes goes on to use this adapter after
            ' the clear.
            PayTypesTableAdapter = New DataMirrorForPt_Demo.ds_PayTypesTableAdapters.PayTypesTableAdapter
            PayTypesTableAdapter.Connection.ConnectionString = Globals.SQLServerConnectionString 'SERVER VERSION.

            StatusReporter.SetGeneralPurposeCode("ClearPayTypes - ClearPayTypesTable")
            PayTypesTableAdapter.ClearPayTypes()


        Catch ex As Exception
            PayTypesClearFailed = True
            AppFunctions.AddLineToLog("EXCEPTION: " & ex.Message)
        Finally
            ' Runs on success and on failure, so the adapter connection is closed either way and
            ' the status text is cleared.
            PayTypesTableAdapter.Connection.Close()
            StatusReporter.SetGeneralPurposeCode(String.Empty)
        End Try
    End Sub

    ''' <summary>
    ''' Only NextStatement "GetFirst" clears the table, steps through every record and bulk loads
    ''' them; any other value makes the loop do a single pass and skips both the clear and the bulk
    ''' load.
    ''' </summary>
    Friend Sub ImportPayTypes(ByVal NextStatement As String)
        'Load the PayTypes Table:
        Dim result As Short
        Dim NoRecords As Boolean = False
        Dim GenericRowCount As Integer
        Dim ProcessName As String = "Process PayTypes"
        Dim BtrievePayType As New Btrieve
        Dim MirroredPayType As New PayTypes
        Dim BtrieveStatusCodes As New PublicDefinitions.BtrieveStatus
        Dim PayTypeFileDefinitions As New PublicDefinitions.PeachtreeTableNames
        Dim ReturnMessage As String = String.Empty
        Dim bfn As String  'BtrieveFileName

        Try

            PayTypesTableAdapter = New DataMirrorForPt_Demo.ds_PayTypesTableAdapters.PayTypesTableAdapter
            PayTypesTableAdapter.Connection.ConnectionString = Globals.SQLServerConnectionString 'SERVER VERSION.

            result = 0
            Dim bfp As String = String.Empty
            GenericRowCount = 0
            bfn = PayTypeFileDefinitions.PaymentTypes
            ' When UpdateMirroredFile returns False the import is skipped, and Exit Try still runs
            ' the Finally block.
            If AppFunctions.UpdateMirroredFile(PayTypeFileDefinitions.PaymentTypes) = False Then
                Exit Try
            End If

            ' The setting chooses which base folder the Btrieve file is opened from.
            If Globals.UseBtrSQLStraightPath = True Then
                bfp = Globals.LocalPath & "\" & bfn 'Use for Btrieve SQL Straight
            Else
                bfp = Globals.sSecondPath & "\" & bfn 'Use for Pervasive SQL
            End If


            ' A status other than OK aborts through the Catch block below, which logs the message.
            result = BtrievePayType.btOpen(bfp, -2)
            If result <> BtrieveStatusCodes.OK Then
                ReturnMessage = "ERROR: Btrieve File Open Failed: " & bfn & " - Return Status: " & result
                MirroredPayType = Nothing
                Throw New Exception(ReturnMessage)
            End If
            ' The loop copies the properties of MirroredPayType into each row, and this binds it
            ' to the open file's ThreadIndex.
            MirroredPayType.Initialize(BtrievePayType.ThreadIndex)

            ' Google "Conditionally adding a new row to a DataTable"
            Dim MySource As New DataMirrorForPt_Demo.ds_PayTypes.PayTypesDataTable
            Dim MyRow As DataMirrorForPt_Demo.ds_PayTypes.PayTypesRow = MySource.NewPayTypesRow

            If NextStatement = "GetFirst" Then

                result = BtrievePayType.btStepFirst(0)

                ' An empty file leaves the SQL table untouched, because the clear below only runs
                ' once a first record exists.
                If result = BtrieveStatusCodes.EndOfFile Then
                    result = BtrievePayType.btClose()
                    Exit Try
                Else

                    ' This must come before FillPayTypes, since ClearPayTypesTable swaps in the
                    ' adapter that the fill then uses.
                    ClearPayTypesTable()
                    If PayTypesClearFailed Then
                        result = BtrievePayType.btClose()
                        Exit Try
                    End If
                    AppFunctions.AddLineToLog("Total PayTypes = " & BtrievePayType.NumberOfRecords & ".")
                    StatusReporter.SetGeneralPurposeCode("Total PayTypes = " & BtrievePayType.NumberOfRecords & ".")

                    PayTypesTableAdapter.FillPayTypes(MySource)
                    NoRecords = True

                    ' The progress bar maximum is NumberOfRecords - 1 to match the GenericRowCount
                    ' - 1 updates in the loop; for 10 records the maximum is 9 and the updates run
                    ' from 0 to 9.
                    StatusReporter.DisplayProgressBarValues(BtrievePayType.NumberOfRecords - 1)
                End If
            End If

            ' The Else branch is reached only when the first step returned a status that is
            ' neither OK nor end of file.
            If result = BtrieveStatusCodes.OK Then
                Do While result = BtrieveStatusCodes.OK

                    If NoRecords = True Then
                        MyRow = MySource.NewPayTypesRow
                    End If

                    With MirroredPayType
                        MyRow.RecordNumber = .RecordNumber
                        MyRow.PayType_Name = .Name
                        MyRow.AccountRecordNumber = .AccountRecordNumber
                        MyRow.WageType = .WageType
                        MyRow.RateNumber = .RateNumber
                        MyRow.RateOrderNumber = .RateOrderNumber
                    End With

                    If NoRecords = True Then
                        MySource.Rows.Add(MyRow)
                    End If

                    GenericRowCount += 1

                    ' For statements other than "GetFirst", forcing EndOfFile ends the loop after
                    ' one pass.
                    If NextStatement = "GetFirst" Then
                        StatusReporter.UpdateProgressBar(GenericRowCount - 1)
                        result = BtrievePayType.btStepNext(0)
                    Else
                        result = BtrieveStatusCodes.EndOfFile
                    End If
                Loop
                ' The loop stops on any status that is not OK, and only end of file counts as
                ' normal completion.
                If result <> BtrieveStatusCodes.EndOfFile Then
                    ReturnMessage = "STATUS: Btrieve Looping and Writing Section Ended with a Status of: " & result.ToString
                    result = BtrievePayType.btClose()
                    Throw New Exception(ReturnMessage)
                End If
            Else
                ReturnMessage = "ERROR: Btrieve File Open Failed with Return Code: " & result.ToString
                result = BtrievePayType.btClose()
                Throw New Exception(ReturnMessage)
            End If

            ' Release the File:
            result = BtrievePayType.btClose()

            If NextStatement = "GetFirst" Then

                StatusReporter.ResetLocalCounter_CreatePayTypesTable()
                StatusReporter.SetGeneralPurposeCode("Bulk Loading the PAYROLL_PayTypes Table with Data For the First Time...")

                Dim sc As New SqlConnection(Globals.SQLServerConnectionString)
                sc.Open()

                Dim bulkCopy As New SqlBulkCopy(sc)
                Try
                bulkCopy.DestinationTableName = "PAYROLL_PayTypes"
                Dim bulkCopy_columnname As String
                ' Each DataTable column is mapped to a destination column of the same name, so
                ' PAYROLL_PayTypes must use matching column names.
                For Each dc As DataColumn In MySource.Columns
                    bulkCopy_columnname = dc.ColumnName
                    bulkCopy.ColumnMappings.Add(bulkCopy_columnname, bulkCopy_columnname)
                Next

                'Then you can do the bulk copy operation like below.

                bulkCopy.WriteToServer(MySource)

                If result <> BtrieveStatusCodes.EndOfFile Then MySource.Clear()

                Finally
                ' Runs even if WriteToServer throws; that exception then reaches the outer Catch.
                bulkCopy.Close()

                sc.Close()
                End Try

            End If


            result = BtrievePayType.btClose()
            StatusReporter.SetGeneralPurposeCode(String.Empty)

        Catch ex As Exception
            AppFunctions.AddLineToLog("EXCEPTION: " & ex.Message)
            ' The error is recorded twice: a short line in the log, then a notification that
            ' carries the full exception text.
            LogWriter.WriteLogAndNotify(ProcessName, ex.Message, SettingsAccess.AppSettings.bDisplayMessages, String.Empty, ex.ToString)
            result = BtrievePayType.btClose()

        Finally
            BtrievePayType = Nothing
            MirroredPayType = Nothing

            ' Closes the connection of the adapter last assigned, whether that came from this
            ' method or from ClearPayTypesTable.
            PayTypesTableAdapter.Connection.Close()
            PayTypesTableAdapter = Nothing
        End Try
    End Sub


End Class
