' Copies change order detail records from a Btrieve file into the SQL Change_Order_Detail table,
' either all of them or only those of one change order. With coIndex 0 the table is cleared and
' every file record is stepped through in physical order into a DataTable. That table is then
' written with SqlBulkCopy. Otherwise the SQL rows of that change order are deleted, its file
' records are read in key-2 order, and they are inserted through the table adapter. Errors are
' logged and notified, and the Finally block closes the file and the adapter connection on every
' path.
Imports System.Data.SqlClient

Friend Class ChangeOrderDetailImporter

    Private tadC As Ds_ChangeOrdersTableAdapters.Change_Order_DetailTableAdapter

    Friend Sub ImportChangeOrderDetails(ByVal coIndex As Integer)

        Dim procName As String = "ImportChangeOrderDetails"
        Dim btrCODtl As Btrieve = New Btrieve
        Dim coDtadr As ChangeOrderDetail = New ChangeOrderDetail
        Dim rstCODtl As Ds_ChangeOrders.Change_Order_DetailDataTable
        Dim newCODtlRow As Ds_ChangeOrders.Change_Order_DetailRow
        Dim bt As PublicDefinitions.BtrieveStatus = New PublicDefinitions.BtrieveStatus
        Dim fNames As PublicDefinitions.PeachtreeTableNames = New PublicDefinitions.PeachtreeTableNames
        Dim errMsg As String = String.Empty
        Dim stat As Short = 0
        Dim fn As String
        Dim updRcdCt As Integer
        Dim rcdNbr As Integer
        Try
            tadC = New Ds_ChangeOrdersTableAdapters.Change_Order_DetailTableAdapter
            tadC.Connection.ConnectionString = Globals.msSqlConnString
            Dim fullFN As String = String.Empty
            updRcdCt = 0
            fn = fNames.ChangeOrderDetail
            ' When AppFunctions.UpdateMirroredFile returns False nothing is read or written, but
            ' the Finally block still runs.
            If AppFunctions.UpdateMirroredFile(fn) = False Then Exit Sub
            If Globals.gbIsTest = True Then
                fullFN = Globals.gsCompanyDataPath & "\" & fn

            Else
                fullFN = Globals.gsLocalCompanyDirectory & "\" & fn

            End If

            ' A failed open becomes an exception. The handle is set to Nothing first so the
            ' Finally block does not call btClose on a file that never opened.
            stat = btrCODtl.btOpen(fullFN, -2)
            If stat <> bt.OK Then
                btrCODtl = Nothing
                errMsg = "ChangeOrderDetail File Open Error " & fn & " " & CStr(stat)
                Throw New Exception(errMsg)
            End If

            ' Binds the record object to this handle's thread index. The loop reads each record's
            ' fields from coDtadr right after each Btrieve call, with no other transfer step.
            coDtadr.Initialize(btrCODtl.ThreadIndex)
            rstCODtl = New Ds_ChangeOrders.Change_Order_DetailDataTable
            If coIndex = 0 Then
                ' An empty file leaves the SQL table untouched: Exit Try skips the clear and goes
                ' to Finally.
                stat = btrCODtl.btStepFirst(0)
                If stat = bt.EndOfFile Then
                    stat = btrCODtl.btClose
                    Exit Try
                End If

                tadC.ClearChangeOrderDTL()
                AppFunctions.AddLineToLog("Cleared ChangeOrderDetail Files " & btrCODtl.NumberOfRecords & " Recs")
                StatusReporter.SetMDFStatusLabel("Cleared ChangeOrderDetail Files " & btrCODtl.NumberOfRecords & " Recs")
                tadC.FillChangeOrderDTL(rstCODtl)
                ' Progress runs from 0 to NumberOfRecords - 1. With 250 records the maximum is
                ' 249, and the loop reports updRcdCt - 1, which reaches 249 on the last record.
                ' The jump skips the per-change-order delete, which the full clear already
                ' covered.
                StatusReporter.SetProgressBarMaximum(btrCODtl.NumberOfRecords - 1)
                GoTo GetDTLRcd1

            Else
                With btrCODtl
                    ' Fills the key buffer with coIndex followed by two zero Int32 values at
                    ' offsets 0, 4 and 8. The greater-or-equal search on key 2 then lands on the
                    ' lowest detail of that change order, or on a later change order's record if
                    ' it has none.
                    .SetKeyInt32(coIndex, 0)
                    .SetKeyInt32(0, 4)
                    .SetKeyInt32(0, 8)
                    stat = .btGetGreaterThanOrEqual(2, 0)
                    Select Case stat
                        Case bt.OK
                            ' A hit on another change order means this one has no details. Forcing
                            ' EndOfFile skips the loop, but the delete below still removes its old
                            ' SQL rows.
                            If coDtadr.CORecordNumber <> coIndex Then stat = bt.EndOfFile
                            rcdNbr = btrCODtl.NumberOfRecords
                        Case bt.EndOfFile

                            Exit Try
                        Case Else
                            tadC.Connection.Close()
                            errMsg = "ChangeOrderDetail GetGTEQ ChangeOrder" & CStr(coIndex) & " " & CStr(stat)
                            Throw New Exception(errMsg)
                    End Select
                End With
            End If

            AppFunctions.AddLineToLog("Deleting rows for ChangeOrderDetail" & coIndex)
            ' The old rows of the change order are removed first, so the later Update only has
            ' inserts to make.
            tadC.DeleteChangeOrderDTLByCORecNo(coIndex)
            AppFunctions.AddLineToLog("Deleted rows for ChangeOrderDetail " & coIndex)
            StatusReporter.SetMDFStatusLabel("Deleted rows for ChangeOrderDetail " & coIndex)

GetDTLRcd1:
            Do While stat = bt.OK
                newCODtlRow = rstCODtl.NewChange_Order_DetailRow

                With coDtadr
                    newCODtlRow.RecordNumber = .RecordNumber
                    newCODtlRow.CORecordNumber = .CORecordNumber
                    newCODtlRow.PhaseRecordNumber = .PhaseRecordNumber
                    newCODtlRow.CostRecordNumber = .CostRecordNumber
                    newCODtlRow.ChangeDescription = .ChangeDescription
                    newCODtlRow.ChangeToUnits = .ChangeToUnits
                    newCODtlRow.ChangeToEstExpenses = .ChangeToEstExpenses
                    newCODtlRow.ChangeToEstRevenues = .ChangeToEstRevenues
                    newCODtlRow.GUID = .GUID
                    newCODtlRow.LastUpdateCounter = .LastUpdateCounter

                End With

                rstCODtl.Rows.Add(newCODtlRow)

                updRcdCt += 1
                If coIndex = 0 Then
                    StatusReporter.UpdateProgressBar(updRcdCt - 1)
                    stat = btrCODtl.btStepNext(0)
                Else
                    ' Records come in key-2 order, so the first one with a different
                    ' CORecordNumber ends the loop without being added. A non-OK status ends it
                    ' through the loop test.
                    stat = btrCODtl.btGetNext(2, 0)
                    If coDtadr.CORecordNumber <> coIndex Then Exit Do
                End If
            Loop
            stat = btrCODtl.btClose

            If coIndex = 0 Then
                StatusReporter.ClearProgressBar()
                StatusReporter.SetMDFStatusLabel("Updating ChangeOrderDetail Rows")


                Dim sourceConnectionString As String = Globals.msSqlConnString
                Using connection As SqlConnection = New SqlConnection(sourceConnectionString)
                connection.Open()
                ' Given the opened connection, SqlBulkCopy writes through it.
                Using bulkCopy As SqlBulkCopy = New SqlBulkCopy(connection)
                bulkCopy.DestinationTableName = "Change_Order_Detail"

                ' Columns are mapped by name, so the SQL table needs a column named like each
                ' DataTable column.
                For Each column As DataColumn In rstCODtl.Columns

                    Dim colName As String = column.ColumnName
                    bulkCopy.ColumnMappings.Add(colName, colName)
                Next

                bulkCopy.WriteToServer(rstCODtl)
                If stat <> bt.EndOfFile Then
                    rstCODtl.Clear()
                End If
                bulkCopy.Close()
                connection.Close()
                End Using
                End Using
            Else
                ' The rows added in the loop are in the Added state, so Update inserts them.
                tadC.Update(rstCODtl)
            End If

        Catch ex As Exception
            AppFunctions.AddLineToLog("ChangeOrderDetail Update Error " & ex.Message)
            LogWriter.WriteLogAndNotify(procName, ex.Message, SettingsAccess.AppSettings.bDisplayMessages, String.Empty, ex.ToString())
        Finally
            ' Runs on every path, including the Exit Try branches; btClose can run here on a
            ' handle already closed above.
            tadC.Connection.Close()
            If btrCODtl IsNot Nothing Then
                stat = btrCODtl.btClose
            End If
            btrCODtl = Nothing
            coDtadr = Nothing
            StatusReporter.SetMDFStatusLabel(String.Empty)
        End Try

    End Sub

End Class
