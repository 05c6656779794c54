''' <summary>
''' Mirrors the TAXCODE Btrieve file into SQL, either as a full reload or as an update of one tax
''' code. With "*", ImportTaxCodes checks that the file has a first record and calls ClearTaxCodes,
''' which records a failure in the shared clearTaxCodesFailed flag instead of throwing. It then
''' copies every record into an in-memory table and sends it by SqlBulkCopy to tarSalesTax. With a
''' specific code, it finds the record by exact key, reuses the matching SQL row if the adapter
''' returns one, and saves through the adapter's Update. The last update time is stored whenever the
''' import reaches its end.
''' </summary>
Module TaxCodeSync

    ''' <summary>
    ''' Reset at the start of each ClearTaxCodes call and checked by ImportTaxCodes right after it.
    ''' A failed clear ends a full import before any rows are sent.
    ''' </summary>
    Private clearTaxCodesFailed As Boolean

    ''' <summary>
    ''' Clear out all the TaxCode data
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearTaxCodes()
        Dim taxcodeTA As New MirroredDataDataSetTableAdapters.TaxCodesTableAdapter
        taxcodeTA.Connection.ConnectionString = Globals.sqlServerConnectionString
        StatusReporter.PrintToMainStatusLine("Updating Tax Codes table...")
        clearTaxCodesFailed = False
        Try
            ' Errors are logged, not raised, so callers learn of them only through
            ' clearTaxCodesFailed.
            taxcodeTA.ClearTaxCodes()
        Catch ex As Exception
            clearTaxCodesFailed = True
            AppFunctions.AddLineToLog("Error Clearing Tax Codes Table: " & ex.Message)
        End Try
        taxcodeTA.Connection.Close()
        taxcodeTA = Nothing
        StatusReporter.PrintToMainStatusLine(String.Empty)
    End Sub

    ''' <summary>
    ''' Sync TaxCodes from Point to SQL
    ''' </summary>
    ''' <param name="specificTaxCodeToSync">Either set this to "*" to update the entire file, or set it to a specific Tax Code for a partial</param>
    ''' <remarks></remarks>
    Public Sub ImportTaxCodes(ByVal specificTaxCodeToSync As String)
        Dim taxcodeTA As New MirroredDataDataSetTableAdapters.TaxCodesTableAdapter
        taxcodeTA.Connection.ConnectionString = Globals.sqlServerConnectionString
        Dim btr As New Btrieve
        Dim rv As Short
        Dim taxCodeTable As MirroredDataDataSet.TaxCodesDataTable
        Dim taxCodeRow As MirroredDataDataSet.TaxCodesRow
        Dim mc As New SalesTaxCodeRecord
        Dim bts As New PublicDefinitions.BtrieveStatus
        Dim Status As Short = 0
        Dim FullFilename As String = String.Empty
        Dim LineCount As Integer = 0
        Dim TableFilename As String = "TAXCODE"
        ' A False result from UpdateMirroredFile ends the import before the file is opened.
        If AppFunctions.UpdateMirroredFile(TableFilename) = False Then
            Exit Sub
        End If
        If Globals.isSQLTest = True Then
            FullFilename = Globals.pervasiveTestLocation & "\" & TableFilename
        Else
            FullFilename = Globals.pervasiveLocation & "\" & TableFilename
        End If
        rv = btr.btOpen(FullFilename, -2)
        If rv <> bts.OK Then
            btr = Nothing
            AppFunctions.AddLineToLog("Error opening file " & TableFilename & ": " & rv)
            Exit Sub
        End If
        ' mc's properties are read after each Btrieve call below, so it is bound to this handle's
        ' thread index before the first read.
        mc.Initialize(btr.ThreadIndex)
        taxCodeTable = New MirroredDataDataSet.TaxCodesDataTable
        taxCodeRow = taxCodeTable.NewTaxCodesRow()
        Dim bb As Boolean
        If specificTaxCodeToSync = "*" Then
            ' The first record is read before SQL is cleared, so an empty file leaves the existing
            ' tax codes untouched.
            rv = btr.btStepFirst(0)
            If rv = bts.EndOfFile Then
                rv = btr.btClose()
                btr = Nothing
                mc = Nothing
                taxcodeTA.Connection.Close()
                Exit Sub
            End If
            ClearTaxCodes()
            If clearTaxCodesFailed Then
                rv = btr.btClose()
                btr = Nothing
                mc = Nothing
                taxcodeTA.Connection.Close()
                Exit Sub
            End If
            AppFunctions.AddLineToLog("Adding " & btr.NumberOfRecords & " records.")
            StatusReporter.PrintToMainStatusLine("Adding " & btr.NumberOfRecords & " records.")
            taxcodeTA.FillTaxCodes(taxCodeTable)
            bb = True

            ' Progress steps count from zero: 20 records give 19 steps, and the loop advances the
            ' bar to 0 through 19.
            StatusReporter.SetTotalProgressBarSteps(btr.NumberOfRecords - 1)
        Else
            ' Key 0 is the code followed by a null byte, with the length counting that byte. "ABC"
            ' gives a 4-byte key, which btGetEqual must match exactly.
            btr.SetKeyString(specificTaxCodeToSync & Chr(0), Len(specificTaxCodeToSync) + 1, 0)
            rv = btr.btGetEqual(0, 0)
            If rv <> bts.OK Then 'unable to find specified tax code
                btr.btClose()
                btr = Nothing
                mc = Nothing
                taxcodeTA.Connection.Close()
                AppFunctions.AddLineToLog("Didn't find tax code: " & specificTaxCodeToSync & ".")
                Exit Sub
            End If
            StatusReporter.PrintToMainStatusLine("Adding Tax Code: " & specificTaxCodeToSync)
            AppFunctions.AddLineToLog("Adding Tax Code: " & specificTaxCodeToSync)
            bb = True
            Try
                ' If SQL already holds this code, taxCodeRow points at that row and bb is False. The
                ' loop then overwrites the row in place and Update sends it as a change. Otherwise
                ' a new row is added and inserted.
                taxCodeTable = taxcodeTA.GetTaxCodeByID(specificTaxCodeToSync)
                For Each mr As MirroredDataDataSet.TaxCodesRow In taxCodeTable
                    taxCodeRow = mr
                    bb = False
                    Exit For
                Next
            Catch ex As Exception
                ' When the lookup fails, taxCodeTable is still the empty table created above, so the record
                ' is added as a new row.
                bb = True
                AppFunctions.AddLineToLog("Error getting Tax Code " & specificTaxCodeToSync & ": " & ex.Message)
            End Try
        End If
        ' In full mode, rv is something other than OK here only if the first step failed with a
        ' status other than end of file. The Else below logs that status.
        If rv = bts.OK Then
            While (rv = bts.OK)
                If bb = True Then
                    taxCodeRow = taxCodeTable.NewTaxCodesRow()
                End If
                With mc
                    taxCodeRow.SalesTaxCode = .SalesTaxCode
                    taxCodeRow.Description = .Description
                    ' Authority is indexed from 1, and its first five entries fill the five
                    ' numbered columns.
                    taxCodeRow.Authority1 = .Authority(1)
                    taxCodeRow.Authority2 = .Authority(2)
                    taxCodeRow.Authority3 = .Authority(3)
                    taxCodeRow.Authority4 = .Authority(4)
                    taxCodeRow.Authority5 = .Authority(5)
                    ' The Boolean flag is stored as 1 or 0.
                    taxCodeRow.TaxFreight = IIf(.TaxFreight = True, 1, 0)
                    taxCodeRow.GUID = .GUID
                    taxCodeRow.LastUpdateCounter = .LastUpdateCounter
                End With
                If bb = True Then
                    taxCodeTable.Rows.Add(taxCodeRow)
                End If
                LineCount = LineCount + 1
                ' Single-item mode runs the loop body once, because the status is set to end of
                ' file instead of reading on.
                If specificTaxCodeToSync = "*" Then
                    StatusReporter.AdvanceTotalProgressBar(LineCount - 1)
                    rv = btr.btStepNext(0)
                Else
                    rv = bts.EndOfFile
                End If

            End While
            If rv <> bts.EndOfFile Then
                AppFunctions.AddLineToLog("Error fetching Tax Codes: " & rv.ToString)
            End If
        Else
            AppFunctions.AddLineToLog("Error fetching first Tax Code: " & rv.ToString)
        End If

        If specificTaxCodeToSync = "*" Then
            StatusReporter.ClearTotalProgressBar()
            StatusReporter.PrintToMainStatusLine("Updating SQL...")
        End If
        If specificTaxCodeToSync = "*" Then
            Dim sourceConnection As New Data.SqlClient.SqlConnection(Globals.sqlServerConnectionString)
            sourceConnection.Open()
            ' The bulk copy runs on the open sourceConnection. Columns are mapped by identical
            ' name, so the typed table's column names must match tarSalesTax.
            Dim bulkCopy As New Data.SqlClient.SqlBulkCopy(sourceConnection)
            Try
                bulkCopy.DestinationTableName = "tarSalesTax"
                For Each cCol As Data.DataColumn In taxCodeTable.Columns
                    Dim col As String = cCol.ColumnName
                    bulkCopy.ColumnMappings.Add(col, col)
                Next
                bulkCopy.WriteToServer(taxCodeTable)
                ' At end of file the table is left as it is. After a read error its rows are
                ' dropped once written.
                If rv <> bts.EndOfFile Then
                    taxCodeTable.Clear()
                End If
            Catch
                ' A bulk copy failure closes the Btrieve file and adapter connection and rethrows,
                ' so the last update time is not stored. Finally still closes the bulk copy and
                ' its connection.
                btr.btClose()
                taxcodeTA.Connection.Close()
                Throw
            Finally
                bulkCopy.Close()
                sourceConnection.Close()
            End Try
        Else
            ' Update inserts a new row, or writes back changes to the existing row found by
            ' GetTaxCodeByID.
            taxcodeTA.Update(taxCodeTable)
        End If

        rv = btr.btClose()
        btr = Nothing
        mc = Nothing
        taxcodeTA.Connection.Close()
        StatusReporter.PrintToMainStatusLine(String.Empty)
        ' Runs after both modes, including when a read error was logged above, because only an
        ' exception stops the sub before this point.
        AppFunctions.SetLastUpdateTime(TableFilename)
    End Sub

End Module
