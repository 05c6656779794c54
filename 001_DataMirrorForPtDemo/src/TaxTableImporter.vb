Imports System.Data.Sql
Imports System.Data.SqlClient

Module TaxTableImporter

    Private blnTaxTablesCleared As Boolean

    '============================================================================================================================
    Public Sub ClearTaxTables()

        '========================================================================================================================
        ' Delete all data from the Tax Table
        '========================================================================================================================


        Dim daTaxTable As New MirroredDataDataSetTableAdapters.TaxTableTableAdapter
        daTaxTable.Connection.ConnectionString = DBConnectionString

        Dim daTaxTableDetail As New MirroredDataDataSetTableAdapters.TaxTableDetailTableAdapter
        daTaxTableDetail.Connection.ConnectionString = DBConnectionString

        StatusReporter.SetStatus("Deleting data from the Tax Tables...")

        blnTaxTablesCleared = False

        Try

            daTaxTable.ClearTaxTable()
            ' Both deletes share one Try. If the header delete throws, the detail delete is
            ' skipped and a single log entry covers both.
            daTaxTableDetail.ClearTaxTableDetail()
            blnTaxTablesCleared = True

        Catch ex As Exception

            AddLineToLog("    Error deleting records in Tax: " & ex.Message)

        End Try

        daTaxTable.Connection.Close()
        daTaxTableDetail.Connection.Close()

        daTaxTable = Nothing
        daTaxTableDetail = Nothing

        StatusReporter.SetStatus(String.Empty)

    End Sub

    ''============================================================================================================================
    Public Sub ImportTaxTables(ByVal strInd As String)

        '========================================================================================================================
        ' Fill the PT Tax Table table in the database with 1) the specific Tax Table Heading and Detail records
        ' (sent to this subroutine when the FileSystemWatcher finds it has changed) OR 2) the entire PT Tax Table Headings
        ' and Detail data files (sent to this subroutine when the mirror database is to be rebuilt, so the user clicked 
        ' BulkCopy2MirroredDataButton).
        '========================================================================================================================
        Dim dbTaxTable As New MirroredDataDataSetTableAdapters.TaxTableTableAdapter
        Dim dbTaxTableDetail As New MirroredDataDataSetTableAdapters.TaxTableDetailTableAdapter
        dbTaxTable.Connection.ConnectionString = DBConnectionString
        dbTaxTableDetail.Connection.ConnectionString = DBConnectionString

        '   First, read and process each row in the Tax_Table.DAT file.
        Dim pvData As New Btrieve
        Dim ptTax As New TaxTable
        Dim bts As New PublicDefinitions.BtrieveStatus
        Dim ReturnFromPvdata As Short = 0
        Dim strPath As String = String.Empty       '   Create a string to hold the full path to the file.
        Dim mptTaxDetail As MirroredDataDataSet.TaxTableDetailRow
        Dim strDataFile As String
        Dim mptTaxTable As MirroredDataDataSet.TaxTableDataTable
        Dim mptTaxTableRecord As MirroredDataDataSet.TaxTableRow
        Dim blnNewRecord As Boolean
        Dim intCountHeader As Integer = 0
        Dim intCount As Integer = 0
        Dim s As Short
        Dim ptTaxTableDetail As MirroredDataDataSet.TaxTableDetailDataTable

        '==========================================================================================================================
        '==========================================================================================================================

        Dim Connection As SqlClient.SqlConnection = Nothing

        Dim theBulkCopy As SqlClient.SqlBulkCopy = Nothing

        Dim colName As String

        Dim Column As DataColumn

        '==========================================================================================================================
        '==========================================================================================================================

        strDataFile = "Tax_Table"

        If Not UpdateMirroredFile(strDataFile) Then

            Exit Sub

        End If

        If UseTestData Then

            strPath = TestDataFilesPath & PVFolder & _
                                   FolderDelimiter & strDataFile

        Else

            strPath = DataFilesPath & PVFolder & _
                                   FolderDelimiter & strDataFile

        End If

        ReturnFromPvdata = pvData.btOpen(strPath, -2)

        ' Unlike the Cost import, every open failure, status 51 included, is logged here.
        If Not ReturnFromPvdata = bts.OK Then

            pvData = Nothing

            'Log any error retrieved when attempting to open data file.

            AddLineToLog("Btrieve Error " & strDataFile & " " & ReturnFromPvdata)

            Exit Sub

        End If

        'Initialize the PT Tax structure now that the Tax_Table file is open.

        ptTax.Initialize(pvData.ThreadIndex)

        'Create blank mptTaxTableDataTable and Row

        mptTaxTable = New MirroredDataDataSet.TaxTableDataTable
        mptTaxTableRecord = mptTaxTable.NewTaxTableRow

        ' The detail table is obtained before the mode branch. In "All" mode every header adds its
        ' 15 bracket rows to this one table, which only the bulk copy writes. In single mode it is
        ' refetched for the header being updated.
        ptTaxTableDetail = dbTaxTableDetail.GetTaxTableDetailByID(String.Empty)

        If strInd = "All" Then

            'GET FIRST RECORD IN BTRIEVE FILE

            ReturnFromPvdata = pvData.btStepFirst(0)

            If Not ReturnFromPvdata = bts.OK Then

                'The data file is empty or unreadable. Close the Tax_Table file, set Btrieve structure to nothing,
                'and exit the procedure.

                If Not ReturnFromPvdata = bts.EndOfFile Then AddLineToLog("Btrieve Error " & strDataFile & " " & ReturnFromPvdata)

                ReturnFromPvdata = pvData.btClose()
                pvData = Nothing
                ptTax = Nothing
                dbTaxTable.Connection.Close()

                Exit Sub

            Else

                'The Tax_Table file does contain data. The btStepFirst call also retrieved the first record
                'into the Tax Btrieve structure (ptTax).

                ClearTaxTables()

                If Not blnTaxTablesCleared Then
                    ReturnFromPvdata = pvData.btClose()
                    pvData = Nothing
                    ptTax = Nothing
                    dbTaxTable.Connection.Close()
                    Exit Sub
                End If

                StatusReporter.SetStatus("Total records in the Btrieve file: " & pvData.NumberOfRecords & " ... reading data")
                AddLineToLog("Total records in the Btrieve file: " & pvData.NumberOfRecords & " ... reading data")

                'Fill mptTaxTable

                dbTaxTable.FillTaxTable(mptTaxTable)

                blnNewRecord = True

                ' Each header reports intCountHeader - 1, so with 20 headers the bar runs 0 to 19.
                StatusReporter.SetProgressMaximum(pvData.NumberOfRecords - 1)

            End If

        Else

            'GET RECORD MATCHING STRIND

            pvData.SetKeyString(strInd & "!", Len(strInd) + 1, 0)

            'GET EQUAL RECORD

            ReturnFromPvdata = pvData.btGetEqual(0, 0)

            If Not ReturnFromPvdata = bts.OK Then

                'Close the Tax_Table data file, set btrieve structure to nothing
                'and exit procedure.

                pvData.btClose()

                pvData = Nothing
                ptTax = Nothing
                dbTaxTable.Connection.Close()

                AddLineToLog("Tax Header Record " & strInd & " not found.")

                Exit Sub

            Else

                StatusReporter.SetStatus("Update Tax Table Header: " & strInd)
                AddLineToLog("Update Tax Table Header: " & strInd)

                blnNewRecord = True

                Try

                    ' The single-record lookup is keyed by strInd. Only the first row is used, no
                    ' match leads to an insert, and an exception ends the import.
                    mptTaxTable = dbTaxTable.GetTaxTableByID(strInd)

                    For Each xRecord In mptTaxTable

                        mptTaxTableRecord = xRecord

                        blnNewRecord = False

                        Exit For

                    Next

                Catch ex As Exception

                    AddLineToLog("  Error reading Tax Table " & strInd & ": " & ex.Message)

                    pvData.btClose()
                    pvData = Nothing
                    ptTax = Nothing
                    dbTaxTable.Connection.Close()
                    StatusReporter.SetStatus(String.Empty)

                    Exit Sub

                End Try

            End If

        End If


        'Loop to read data and fill table.

        If ReturnFromPvdata = bts.OK Then

            ' Runs once in single mode, because EndOfFile is forced after the first pass.
            Do While ReturnFromPvdata = bts.OK

                If blnNewRecord Then

                    mptTaxTableRecord = mptTaxTable.NewTaxTableRow

                End If

                With ptTax

                    mptTaxTableRecord.CodeID = .CodeID
                    mptTaxTableRecord.Description = .Description
                    mptTaxTableRecord.GUID = .GUID
                    mptTaxTableRecord.Government = .Government
                    mptTaxTableRecord.FilingStatus = .FilingStatus
                    mptTaxTableRecord.Appears = .Appears
                    mptTaxTableRecord.Formula = .Formula
                    ' Keeps at most the first two characters, and a shorter name is copied whole.
                    mptTaxTableRecord.StateName = Strings.Left(.StateName, 2)
                    mptTaxTableRecord.LocalName = .LocalName
                    ' V9Flag positions 1 and 2 go to two separate columns.
                    mptTaxTableRecord.V9Flag1 = .V9Flag(1)
                    mptTaxTableRecord.V9Flag2 = .V9Flag(2)

                End With

                If blnNewRecord Then

                    mptTaxTable.Rows.Add(mptTaxTableRecord)

                End If

                'If Modify, first delete old detail records. We will generate new ones from PT data.

                With ptTax

                    'We need to replace the detail rows for an existing tax table in the mirrored db.
                    'This detail loop will process detail data whether or not this is a new record.

                    If Not strInd = "All" Then

                        ' The SQL detail rows for this code are deleted first and the table is
                        ' then refetched. The 15 rows built below replace the old brackets instead
                        ' of being added beside them, so this must stay ahead of the loop.
                        dbTaxTableDetail.DeleteTaxTableDetailByID(.CodeID)

                        ptTaxTableDetail = dbTaxTableDetail.GetTaxTableDetailByID(.CodeID)

                    End If

                    ' Brackets are read from positions 1 to 15 of the Btrieve record, and Index
                    ' keeps the same number. Each header yields 15 detail rows, so 40 headers
                    ' leave intCount at 600.
                    For s = 1 To 15

                        mptTaxDetail = ptTaxTableDetail.NewTaxTableDetailRow

                        mptTaxDetail.CodeID = .CodeID
                        mptTaxDetail.Index = s
                        mptTaxDetail.GrossMoreThan = .GrossMoreThan(s)
                        mptTaxDetail.Withhold = .Withhold(s)
                        mptTaxDetail.Plus = .Plus(s)

                        ptTaxTableDetail.Rows.Add(mptTaxDetail)
                        intCount += 1

                    Next

                    If Not strInd = "All" Then

                        ' In single mode the detail rows are written here, before the header row
                        ' is updated after the loop.
                        dbTaxTableDetail.Update(ptTaxTableDetail)

                    End If

                End With

                intCountHeader += 1
                If strInd = "All" Then
                    StatusReporter.SetProgressValue(intCountHeader - 1)
                    ReturnFromPvdata = pvData.btStepNext(0)
                Else
                    ReturnFromPvdata = bts.EndOfFile
                End If

            Loop

            If Not ReturnFromPvdata = bts.EndOfFile Then

                AddLineToLog("Btrieve Loop Error after reading Tax_Table records: " & ReturnFromPvdata.ToString)

                pvData.btClose()
                pvData = Nothing
                ptTax = Nothing
                dbTaxTable.Connection.Close()
                StatusReporter.SetStatus(String.Empty)

                Exit Sub

            End If

        Else

            AddLineToLog("Btrieve Error" & ReturnFromPvdata.ToString)

        End If

        If strInd = "All" Then
            StatusReporter.IncrementProgress()
            StatusReporter.SetStatus("Writing Data to Database...")
        End If

        Try

        If strInd = "All" Then

            Connection = New SqlConnection(DBConnectionString)
            Connection.Open()

            theBulkCopy = New SqlBulkCopy(Connection)

            theBulkCopy.DestinationTableName = "TaxTable"

            For Each Column In mptTaxTable.Columns

                colName = Column.ColumnName

                theBulkCopy.ColumnMappings.Add(colName, colName)

            Next

            theBulkCopy.WriteToServer(mptTaxTable)

            If Not ReturnFromPvdata = bts.EndOfFile Then

                mptTaxTable.Clear()

            End If

            ' In "All" mode detail rows reach SQL only when BulkCopyTaxTableDetail is True.
            ' ClearTaxTables has already emptied TaxTableDetail in either case.
            If BulkCopyTaxTableDetail Then

                ' The header mappings are removed before retargeting; otherwise they would still
                ' apply to the detail copy.
                theBulkCopy.ColumnMappings.Clear()

                theBulkCopy.DestinationTableName = "TaxTableDetail"

                For Each Column In ptTaxTableDetail.Columns

                    colName = Column.ColumnName

                    theBulkCopy.ColumnMappings.Add(colName, colName)

                Next

                theBulkCopy.WriteToServer(ptTaxTableDetail)

            End If

            If Not ReturnFromPvdata = bts.EndOfFile Then

                ptTaxTableDetail.Clear()

            End If

            theBulkCopy.Close()
            Connection.Close()

        Else

            ' Added rows become inserts and the fetched row, once modified, becomes an update.
            dbTaxTable.Update(mptTaxTable)

        End If

        Finally

        If theBulkCopy IsNot Nothing Then theBulkCopy.Close()
        If Connection IsNot Nothing Then Connection.Close()

        ReturnFromPvdata = pvData.btClose()

        pvData = Nothing
        ptTax = Nothing

        dbTaxTable.Connection.Close()
        dbTaxTableDetail.Connection.Close()

        End Try

        StatusReporter.SetStatus(String.Empty)

        ' Reached only after a complete pass, and early exits leave the last update time
        ' unchanged.
        SetLastUpdateTime(strDataFile)

    End Sub

End Module
