' Mirrors inventory line items from a Btrieve file into SQL tables: one main LineItems row per
' item, plus attribute, component, history and price-level child rows. ReadLineItemData drives
' each pass. It reads the file through a LineItems record object, turns each record into a
' LineItemsRow with LoadLineItemRow, and fills the child DataTables through the overloads that
' take a process-group string. Those rows are then written in one of two ways: by bulk copy after
' ClearLineItems has emptied all five tables, or per item through the overloads that take a
' Boolean, which replace one item's mirror rows with copies of its in-memory rows. The
' module-level clearFailed flag is set by ClearLineItems and read by ReadLineItemData straight
' afterwards, so the clear must come before any bulk write. History rows also read the
' InventoryCost and general files to total received, adjusted and assembled units per period.
Option Explicit On
Option Strict On

Imports DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters
Imports DataMirrorForPt_Demo.MirroredDataDataSet

Module Routines_for_LineItems

    ''' <summary>
    ''' Holds the status codes that every Btrieve return value in this module is compared against,
    ''' OK and EndOfFile.
    ''' </summary>
    Dim bts As PublicDefinitions.BtrieveStatus = New PublicDefinitions.BtrieveStatus()
    ''' <summary>
    ''' Shared between ClearLineItems, which resets it on each call and sets it after the last
    ''' failed attempt, and ReadLineItemData, which checks it before starting the bulk load.
    ''' </summary>
    Private clearFailed As Boolean
    ''' <summary>
    ''' Empties the five mirror tables through their adapters' clear queries and retries the whole
    ''' set on any exception. Every adapter connection is closed afterwards, whether or not the
    ''' clear succeeded.
    ''' </summary>
    Public Sub ClearLineItems()

        Dim taLineItems As New LineItemsTableAdapter
        Dim taLineItemAttributes As LineItemAttributesTableAdapter
        Dim taLineItemComponents As LineItemComponentsTableAdapter
        Dim taLineItemHistory As LineItemHistoryTableAdapter
        Dim taLineItemPriceLevels As LineItemPriceLevelsTableAdapter

        Dim ErrCount As Integer

        taLineItems.Connection.ConnectionString = GC_CONN_STRING

        ' This first clear runs outside the retry block. An exception from it leaves
        ' ClearLineItems at once and reaches the caller, and clearFailed is left untouched.
        taLineItems.ClearLineItems()

        taLineItemAttributes = New LineItemAttributesTableAdapter()
        taLineItemAttributes.Connection.ConnectionString = GC_CONN_STRING

        taLineItemComponents = New LineItemComponentsTableAdapter()
        taLineItemComponents.Connection.ConnectionString = GC_CONN_STRING

        taLineItemHistory = New LineItemHistoryTableAdapter()
        taLineItemHistory.Connection.ConnectionString = GC_CONN_STRING

        taLineItemPriceLevels = New LineItemPriceLevelsTableAdapter
        taLineItemPriceLevels.Connection.ConnectionString = GC_CONN_STRING

        ' Both are reset on every call, so a failure in an earlier run does not block this one.
        ErrCount = 0
        clearFailed = False

        StatusReporter.DoWork("LineItems")

        ' A failure restarts from the first table, so tables already cleared are cleared again.
        ' There are at most five attempts; the fifth failure is logged and sets clearFailed, so
        ' ReadLineItemData writes no rows over the uncleared tables.
        RetryLoop:

        Try

            taLineItems.ClearLineItems()
            taLineItemAttributes.ClearLineItemAttributes()
            taLineItemComponents.ClearLineItemComponents()
            taLineItemHistory.ClearLineItemHistory()
            taLineItemPriceLevels.ClearLineItemPriceLevels()

        Catch ex As Exception

            ErrCount = ErrCount + 1

            ' ErrCount values 1 to 4 lead to a retry, so the status line shows try 1 to try 4
            ' before the fifth exception ends the retries.
            If ErrCount > 4 Then
                AddLineToLog("ERROR: Exception error clearing LineItems data - " & ex.Message)
                clearFailed = True
            Else
                StatusReporter.DoWork("LineItems  -(try " & ErrCount)

                GoTo RetryLoop
            End If

        End Try

        ' Reached after a successful clear and after the fifth failure alike, so the connections
        ' are closed in both cases.
        taLineItems.Connection.Close()

        taLineItemAttributes.Connection.Close()
        taLineItemComponents.Connection.Close()
        taLineItemHistory.Connection.Close()
        taLineItemPriceLevels.Connection.Close()

        taLineItems = Nothing
        taLineItemAttributes = Nothing
        taLineItemComponents = Nothing
        taLineItemHistory = Nothing
        taLineItemPriceLevels = Nothing

        StatusReporter.DoWork(String.Empty)

    End Sub

    ''' <summary>
    ''' Returns the ItemID of the record whose index equals ItemIndex. The result is an empty string
    ''' when UpdateMirroredFile returns False, when the file does not open, or when no record
    ''' matches; only the last case is logged.
    ''' </summary>
    Public Function GetItemIDForIndex(ByVal ItemIndex As Integer) As String

        Dim iRet As Short
        Dim oBtrv As New Btrieve
        Dim oLineItems As New LineItems

        iRet = 0

        Dim sItemID As String = String.Empty
        Dim sFullFilename As String = String.Empty

        Dim sTable As String = "LineItems"

        If UpdateMirroredFile(sTable) = False Then Return String.Empty

        sFullFilename = BuildFullFilename(sTable)

        iRet = oBtrv.btOpen(sFullFilename, -2)

        If iRet = bts.OK Then

            ' Initialize ties oLineItems to this handle's ThreadIndex. Its ItemID is read only
            ' after btGetEqual has returned OK.
            oLineItems.Initialize(oBtrv.ThreadIndex)

            oBtrv.SetKeyInt32(ItemIndex, 0)

            iRet = oBtrv.btGetEqual(2, 0)

            If iRet = bts.OK Then

                sItemID = oLineItems.ItemID

            Else
                AddLineToLog("Error reading Item index #" & ItemIndex)
            End If

        End If

        iRet = oBtrv.btClose()

        oBtrv = Nothing

        oLineItems = Nothing

        Return sItemID

    End Function
    ''' <summary>
    ''' ItemID "ALL" reloads every item: the tables are cleared and the rows are bulk copied in
    ''' batches of 1000 items. "NEW" compares the file with the mirror: items gone from the file are
    ''' deleted, and new items or items with another LastUpdateCounter are written with their child
    ''' rows. Any other value reloads that one item.
    ''' </summary>
    Public Sub ReadLineItemData(ByVal ItemID As String)

        Dim oBtrv As New Btrieve
        Dim oLineItems As New LineItems
        Dim taLineItems As New LineItemsTableAdapter
        Dim taLineItemAttributes As New LineItemAttributesTableAdapter
        Dim taLineItemComponents As New LineItemComponentsTableAdapter
        Dim taLineItemHistory As New LineItemHistoryTableAdapter
        Dim taLineItemPriceLevels As New LineItemPriceLevelsTableAdapter
        Dim dtLineItems As New LineItemsDataTable
        Dim dtLineItemAttributes As New LineItemAttributesDataTable
        Dim dtLineItemComponents As New LineItemComponentsDataTable
        Dim dtLineItemHistory As New LineItemHistoryDataTable
        Dim dtLineItemPriceLevels As New LineItemPriceLevelsDataTable
        Dim drLineItems As LineItemsRow
        Dim bLineItemExists As Boolean
        Dim bNewRecord As Boolean
        Dim sProcGroup As String
        Dim iRet As Short
        Dim iCounter As Integer = 0
        Dim sTable As String = New PublicDefinitions.PeachtreeTableNames().LineItem

        taLineItems.Connection.ConnectionString = GC_CONN_STRING
        taLineItemAttributes.Connection.ConnectionString = GC_CONN_STRING
        taLineItemComponents.Connection.ConnectionString = GC_CONN_STRING
        taLineItemHistory.Connection.ConnectionString = GC_CONN_STRING
        taLineItemPriceLevels.Connection.ConnectionString = GC_CONN_STRING

        ' In every mode, a False result here leaves the mirror tables untouched and the file
        ' unopened.
        If UpdateMirroredFile(sTable) = False Then Exit Sub

        iRet = oBtrv.btOpen(BuildFullFilename(sTable), -2)

        If iRet <> bts.OK Then
            AddLineToLog("Error opening LineItems file. Error: " & iRet)
            Exit Sub
        End If

        ' Bound once to the handle. The code reads oLineItems right after each successful step or
        ' get, so LoadLineItemRow and the child routines see the record just reached.
        oLineItems.Initialize(oBtrv.ThreadIndex)

        Try

            Select Case ItemID

                Case "ALL", "NEW"

                    ' Records arrive in key 0 order. In "ALL" mode an empty or unreadable file
                    ' skips the clear entirely, so the mirror keeps its previous rows.
                    iRet = oBtrv.btStepFirst(0)

                    If ItemID = "ALL" AndAlso iRet = bts.OK Then
                        ClearLineItems()
                        ' After five failed clears the load is abandoned. Exit Try still reaches
                        ' the btClose and the connection closes below.
                        If clearFailed Then Exit Try
                        AddLineToLog("Reading " & oBtrv.NumberOfRecords & " LineItems records. ")
                        StatusReporter.sbSetInfo("Reading " & oBtrv.NumberOfRecords & " LineItems records. ")
                        ' The maximum is NumberOfRecords - 1 because the value passed for the nth
                        ' record below is n - 1, so the first record reports 0 and the last
                        ' reports NumberOfRecords - 1.
                        StatusReporter.sbSetProgressBarMax(oBtrv.NumberOfRecords - 1)
                    End If

                    ' The UNCHANGED group fills the child tables in memory only; the rows are
                    ' written by the bulk copy ("ALL") or per changed item ("NEW").
                    Do While iRet = bts.OK

                        ' Each record becomes a LineItemsRow in dtLineItems. In "NEW" mode the
                        ' table keeps every item for the comparison below; in "ALL" mode it is
                        ' emptied after each bulk write.
                        drLineItems = dtLineItems.NewLineItemsRow()
                        LoadLineItemRow(drLineItems, oLineItems)
                        dtLineItems.Rows.Add(drLineItems)

                        ' With the UNCHANGED group, the attribute and component routines also set
                        ' bLineItemExists to True when the record has rows of that kind.
                        UpdateDatabaseLineItemAttributes(RECORD_TITLE_UNCHANGED, oLineItems, dtLineItemAttributes, taLineItemAttributes, bLineItemExists)
                        UpdateDatabaseLineItemComponents(RECORD_TITLE_UNCHANGED, oLineItems, dtLineItemComponents, taLineItemComponents, bLineItemExists)
                        UpdateDatabaseLineItemHistory(RECORD_TITLE_UNCHANGED, oLineItems, dtLineItemHistory, taLineItemHistory)
                        UpdateDatabaseLineItemPriceLevels(RECORD_TITLE_UNCHANGED, oLineItems, dtLineItemPriceLevels, taLineItemPriceLevels)

                        ' iCounter counts the records read so far and drives both the progress bar
                        ' and the batch size.
                        iCounter += 1

                        iRet = oBtrv.btStepNext(0)

                        If ItemID = "ALL" Then
                            StatusReporter.sbIncrementProgressBar(iCounter - 1)
                            ' A flush happens when the step fails (end of file or an error) or
                            ' after every 1000th record. Example: with 2500 records, flushes come
                            ' after records 1000, 2000 and 2500, and the last batch holds 500
                            ' items.
                            If iRet <> bts.OK Or iCounter Mod 1000 = 0 Then
                                ' The main table is written first, then the four child tables.
                                ' Each call empties its DataTable, so the next batch starts empty.
                                BulkWriteLineItemTable(dtLineItems)
                                BulkWriteLineItemTable(dtLineItemAttributes)
                                BulkWriteLineItemTable(dtLineItemComponents)
                                BulkWriteLineItemTable(dtLineItemHistory)
                                BulkWriteLineItemTable(dtLineItemPriceLevels)
                            End If
                        End If

                    Loop

                    ' Any ending other than EndOfFile is only logged, and processing continues
                    ' with the rows already read.
                    If iRet <> bts.EndOfFile Then AddLineToLog("Error Reading LineItems Records: " & iRet)

                    If ItemID = "NEW" Then

                        ' The mirror's current LineItems rows are loaded once and matched by
                        ' ItemIndex against the rows just read from the file.
                        Dim dtMirror As LineItemsDataTable = taLineItems.GetLineItems()

                        For Each drMirror As LineItemsRow In dtMirror
                            ' A mirror item with no file row of the same ItemIndex is removed
                            ' together with its child rows. The main row is deleted by ItemID and
                            ' the child rows by index.
                            If dtLineItems.Select("ItemIndex = " & drMirror.ItemIndex).Length = 0 Then
                                AddLineToLog(RECORD_TITLE_DELETED & "LineItems record for ItemID: " & drMirror.ItemID)
                                taLineItems.DeleteLineItemByID(drMirror.ItemID)
                                taLineItemAttributes.DeleteLineItemAttributesByIndex(drMirror.ItemIndex)
                                taLineItemComponents.DeleteLineItemComponentsByIndex(drMirror.ItemIndex)
                                taLineItemHistory.DeleteLineItemHistoryByIndex(drMirror.ItemIndex)
                                taLineItemPriceLevels.DeleteLineItemPriceLevelsByIndex(drMirror.ItemIndex)
                            End If
                        Next

                        For Each drFile As LineItemsRow In dtLineItems
                            Dim drFound() As DataRow = dtMirror.Select("ItemIndex = " & drFile.ItemIndex)
                            bNewRecord = drFound.Length = 0
                            ' Example: mirror item 7 with LastUpdateCounter 3 and file item 7 with
                            ' 4 is rewritten as an update. File item 9, absent from the mirror, is
                            ' added. Item 7 with 3 on both sides is left alone.
                            If bNewRecord OrElse Not drFound(0)("LastUpdateCounter").Equals(drFile("LastUpdateCounter")) Then
                                ' The Boolean overloads used here delete the item's mirror child
                                ' rows and insert copies of the rows built in memory during the
                                ' scan.
                                UpdateDatabaseLineItems(bNewRecord, drFile, taLineItems)
                                UpdateDatabaseLineItemAttributes(bNewRecord, drFile, dtLineItemAttributes, taLineItemAttributes)
                                UpdateDatabaseLineItemComponents(bNewRecord, drFile, dtLineItemComponents, taLineItemComponents)
                                UpdateDatabaseLineItemHistory(bNewRecord, drFile, dtLineItemHistory, taLineItemHistory)
                                UpdateDatabaseLineItemPriceLevels(bNewRecord, drFile, dtLineItemPriceLevels, taLineItemPriceLevels)
                            End If
                        Next

                    End If

                    If ItemID = "ALL" Then
                        StatusReporter.sbClearProgressBar()
                        StatusReporter.sbSetInfo("Reading " & iCounter & " LineItems records.")
                    End If

                Case Else

                    ' Any ItemID other than "ALL" or "NEW" is treated as a single item's ID and
                    ' looked up through key 0.
                    oBtrv.SetKeyString(ItemID, CShort(ItemID.Length + 1), 0)
                    iRet = oBtrv.btGetEqual(0, 0)

                    If iRet <> bts.OK Then
                        AddLineToLog("Unable to find ItemID : " & ItemID & ".")
                    Else
                        AddLineToLog("Reloading ItemID: " & ItemID)

                        ' Whether the mirror already holds the ItemID decides between ADDED and
                        ' UPDATED, for the main row and for the child tables.
                        bNewRecord = taLineItems.GetLineItemByID(ItemID).Rows.Count = 0
                        If bNewRecord Then
                            sProcGroup = RECORD_TITLE_ADDED
                        Else
                            sProcGroup = RECORD_TITLE_UPDATED
                        End If

                        drLineItems = dtLineItems.NewLineItemsRow()
                        LoadLineItemRow(drLineItems, oLineItems)
                        dtLineItems.Rows.Add(drLineItems)

                        UpdateDatabaseLineItems(bNewRecord, drLineItems, taLineItems)
                        ' Passing ADDED or UPDATED makes each child routine delete the item's
                        ' mirror rows, rebuild them from the file record and save them at once,
                        ' instead of only filling memory.
                        UpdateDatabaseLineItemAttributes(sProcGroup, oLineItems, dtLineItemAttributes, taLineItemAttributes, bLineItemExists)
                        UpdateDatabaseLineItemComponents(sProcGroup, oLineItems, dtLineItemComponents, taLineItemComponents, bLineItemExists)
                        UpdateDatabaseLineItemHistory(sProcGroup, oLineItems, dtLineItemHistory, taLineItemHistory)
                        UpdateDatabaseLineItemPriceLevels(sProcGroup, oLineItems, dtLineItemPriceLevels, taLineItemPriceLevels)
                    End If

            End Select

        Catch ex As Exception
            ' The handler logs and falls through, so the file and all five connections are closed
            ' below even after an exception, including one thrown by a bulk copy.
            AddLineToLog("Error Reading LineItems Records: " & ex.Message)
        End Try

        oBtrv.btClose()

        taLineItems.Connection.Close()
        taLineItemAttributes.Connection.Close()
        taLineItemComponents.Connection.Close()
        taLineItemHistory.Connection.Close()
        taLineItemPriceLevels.Connection.Close()

    End Sub
    ''' <summary>
    ''' Bulk copies the rows to the SQL table of the same name, columns mapped by name, and empties
    ''' the DataTable for the next batch.
    ''' </summary>
    Private Sub BulkWriteLineItemTable(ByVal dt As DataTable)

        ' Each call opens its own connection from GC_CONN_STRING, separate from the adapters'
        ' connections.
        Using bcLineItems As New SqlClient.SqlBulkCopy(GC_CONN_STRING)
            bcLineItems.DestinationTableName = dt.TableName
            For Each col As DataColumn In dt.Columns
                ' Mapping by name lets the DataTable's column order differ from the SQL table's,
                ' but every DataTable column must exist in the destination table.
                bcLineItems.ColumnMappings.Add(col.ColumnName, col.ColumnName)
            Next col
            ' The timeout is in seconds per call. A batch of up to 1000 items can carry many more
            ' child rows, for example 42 history rows per item.
            bcLineItems.BulkCopyTimeout = 120
            bcLineItems.WriteToServer(dt)
        End Using

        ' Clear runs only after WriteToServer returns. If the copy throws, the rows stay in the
        ' table and the exception goes to the caller.
        dt.Clear()

    End Sub
    ''' <summary>
    ''' Copies each field of the current file record into the row one to one, with the five custom
    ''' fields spread over CustomField1 to CustomField5. It only fills the row and never adds it to
    ''' a table.
    ''' </summary>
    Public Sub LoadLineItemRow(ByVal dr As LineItemsRow, ByVal oLineItems As LineItems)

        With oLineItems

            dr.ItemIndex = .Index
            dr.BuyerIndex = .BuyerIndex
            dr.Cost = .Cost
            dr.CostingMethod = .CostingMethod
            dr.CustomField1 = .CustomField(1)
            dr.CustomField2 = .CustomField(2)
            dr.CustomField3 = .CustomField(3)
            dr.CustomField4 = .CustomField(4)
            dr.CustomField5 = .CustomField(5)
            dr.DefaultForPurchasing = .DefaultForPurchasing
            dr.DefaultForSales = .DefaultForSales
            dr.DescriptionForPurchases = .DescriptionForPurchases
            dr.DescriptionForSales = .DescriptionForSales
            dr.GLCOGSAccountIndex = .GLCOGSAccountIndex
            dr.GLInventoryAccountIndex = .GLInventoryAccountIndex
            dr.GLSalesAccountIndex = .GLSalesAccountIndex
            dr.GUID = .GUID
            dr.Inactive = .Inactive
            dr.ItemClass = .ItemClass
            dr.ItemDescription = .ItemDescription
            dr.ItemID = .ItemID
            dr.ItemNote = .ItemNote
            dr.ItemTaxType = .ItemTaxType
            dr.ItemType = .ItemType
            ' This is the value the "NEW" pass compares to decide whether an item has changed.
            dr.LastUpdateCounter = .LastUpdateCounter
            dr.Location = .Location
            dr.MasterItemID = .MasterItemID
            dr.MasterItemIndex = .MasterItemIndex
            dr.MinimumStock = .MinimumStock
            dr.NotStockItem = .NotStockItem
            dr.NPrimaryAttributes = .NPrimaryAttributes
            dr.NSecondaryAttributes = .NSecondaryAttributes
            dr.NumberOfComponents = .NumberOfComponents
            dr.PartNumber = .PartNumber
            dr.PrintComponents = .PrintComponents
            dr.PurchasingGUID = .PurchasingGUID
            dr.PurchasingUPC_SCC = .PurchasingUPC_SCC
            dr.PurchasingWeight = .PurchasingWeight
            dr.QtyDiscGUID = .QtyDiscGUID
            dr.ReorderQuantity = .ReorderQuantity
            dr.SalesGUID = .SalesGUID
            dr.SalesUPC_SCC = .SalesUPC_SCC
            dr.SalesWeight = .SalesWeight
            dr.SubjectToCommission = .SubjectToCommission
            dr.SubStockPrimaryAttributeDesc = .SubstockPrimaryAttributeDesc
            dr.SubStockPrimaryAttributeID = .SubstockPrimaryAttributeID
            dr.SubStockSecondaryAttributeDesc = .SubstockSecondaryAttributeDesc
            dr.SubStockSecondaryAttributeID = .SubstockSecondaryAttributeID
            dr.UnitOfMeasure = .UnitOfMeasure
            dr.UPC_SKU = .UPC_SKU
            dr.UseMultiPacks = .UseMultiPacks
            dr.VendorIndex = .VendorIndex
            dr.WarrantyPeriod = .WarrantyPeriod
            dr.WarrantySpan = .WarrantySpan
            dr.Weight = .Weight

        End With

    End Sub
    ''' <summary>
    ''' Writes one main row to the mirror. A new row is inserted; an existing one is fetched by
    ''' ItemID and overwritten column by column. The adapter's Update then sends the change.
    ''' </summary>
    Private Sub UpdateDatabaseLineItems(ByVal bNewRecord As Boolean, ByRef oLineItems As LineItemsRow, ByRef taLineItems As LineItemsTableAdapter)

        Dim dtLineItems As New LineItemsDataTable
        Dim drLineItems As LineItemsRow

        Try

            Dim sTitle As String

            If bNewRecord = True Then
                sTitle = RECORD_TITLE_ADDED
                drLineItems = dtLineItems.NewLineItemsRow()
            Else
                sTitle = RECORD_TITLE_UPDATED
                ' When bNewRecord is False, a mirror row for this ItemID must exist, because
                ' Rows(0) is read without a check.
                dtLineItems = taLineItems.GetLineItemByID(oLineItems.ItemID)
                drLineItems = CType(dtLineItems.Rows(0), LineItemsRow)

            End If

            AddLineToLog(sTitle & "LineItems record for ItemID: " & oLineItems.ItemID)

            Try

                ' The same copy serves both cases. For a fetched row it leaves the row modified,
                ' so Update issues an update rather than an insert.
                UpdateRecord(drLineItems, oLineItems)

            Catch ex As Exception
                AddLineToLog("ERROR: Exception updating LineItems record for ItemID:" & oLineItems.ItemID & " - " & ex.Message)

                ' Number 1000 marks an error that has already been logged, so the filtered catch
                ' at the end swallows it without showing a message box.
                Err.Raise(1000)

            End Try

            Try

                If bNewRecord = True Then
                    ' Only a new row needs adding, because the fetched row already belongs to
                    ' dtLineItems. Adding the filled row makes Update insert it.
                    dtLineItems.Rows.Add(drLineItems)

                End If

            Catch ex As Exception
                AddLineToLog("ERROR: Exception adding LineItems record to datatable - " & ex.Message)

                Err.Raise(1000)

            End Try

            Try

                taLineItems.Update(dtLineItems)

            Catch ex As Exception
                AddLineToLog("ERROR: Exception Updating LineItems table" & ex.Message)

                Err.Raise(1000)

            End Try

        Catch ex As Exception When Err.Number = 1000

        Catch ex As Exception

            ' Only errors not raised as 1000, such as one from the fetch above, reach this message
            ' box.
            MessageBox.Show(ex.Message, "Error updating LineItems")

        End Try

    End Sub

    ''' <summary>
    ''' Copies every LineItemsDataTable column from dr2 into dr1, addressing columns by Caption. A
    ''' fresh table is built only to list the columns, so both rows must have a column for each
    ''' Caption.
    ''' </summary>
    Private Sub UpdateRecord(ByRef dr1 As LineItemsRow, ByRef dr2 As LineItemsRow)

        Dim oDt As LineItemsDataTable = New LineItemsDataTable()
        Dim oCol As DataColumn

        For Each oCol In oDt.Columns

            dr1(oCol.Caption) = dr2(oCol.Caption)

        Next

    End Sub

    ''' <summary>
    ''' Builds the attribute rows for the current file record: primary attributes numbered 1 to
    ''' NPrimaryAttributes, then secondary attributes 1 to NSecondaryAttributes. Example: 2 primary
    ''' and 3 secondary give five rows with AttributeIndex 1, 2, 1, 2, 3. For DELETED or UNCHANGED
    ''' the rows are only appended to dtLineItemAttributes. Any other group first deletes the item's
    ''' mirror rows, reloads the table for that index and saves the new rows. Nothing happens when
    ''' GetLineItemAttributes is False.
    ''' </summary>
    Private Sub UpdateDatabaseLineItemAttributes(ByVal sProcGroup As String, ByRef oLineItems As LineItems, _
                                    ByRef dtLineItemAttributes As LineItemAttributesDataTable, _
                                    ByRef taLineItemAttributes As LineItemAttributesTableAdapter, _
                                    ByRef bLineItemExists As Boolean _
                                    )

        Try

            If GetLineItemAttributes = True Then

                With oLineItems

                    Select Case sProcGroup
                        Case RECORD_TITLE_DELETED, RECORD_TITLE_UNCHANGED
                            '  Do nothing . . .
                        Case Else

                            ' The fetch below replaces the caller's table, since the parameter is
                            ' ByRef, with one read for this item's index, so Update does not
                            ' resend rows of other items.
                            taLineItemAttributes.DeleteLineItemAttributesByIndex(.Index)

                            dtLineItemAttributes = taLineItemAttributes.GetLineItemAttributesByIndex(.Index)

                    End Select

                    ' With no attributes of either kind no rows are added. For ADDED or UPDATED
                    ' the item is then left with its mirror rows already deleted.
                    If .NPrimaryAttributes > 0 Or .NSecondaryAttributes > 0 Then

                        bLineItemExists = True

                        Dim drNewRow As LineItemAttributesRow

                        If .NPrimaryAttributes > 0 Then

                            For x As Short = 1 To CShort(.NPrimaryAttributes)
                                drNewRow = dtLineItemAttributes.NewLineItemAttributesRow

                                drNewRow.ItemIndex = .Index
                                drNewRow.Type = ATTRIBUTE_TYPE_PRIMARY
                                drNewRow.AttributeIndex = x

                                drNewRow.ID = .PrimaryAttributeID(x)
                                drNewRow.Name = CType(.PrimaryAttributeName(x), String)
                                drNewRow.Description = .PrimaryAttributeDesc(x)

                                dtLineItemAttributes.Rows.Add(drNewRow)

                            Next

                        End If

                        If .NSecondaryAttributes > 0 Then

                            For x As Short = 1 To CShort(.NSecondaryAttributes)
                                drNewRow = dtLineItemAttributes.NewLineItemAttributesRow

                                drNewRow.ItemIndex = .Index
                                drNewRow.Type = ATTRIBUTE_TYPE_SECONDARY
                                drNewRow.AttributeIndex = x

                                drNewRow.ID = .SecondaryAttributeID(x)
                                drNewRow.Name = CType(.SecondaryAttributeName(x), String)
                                drNewRow.Description = .SecondaryAttributeDesc(x)

                                dtLineItemAttributes.Rows.Add(drNewRow)

                            Next

                        End If

                        Select Case sProcGroup
                            Case RECORD_TITLE_DELETED, RECORD_TITLE_UNCHANGED
                                '  Do nothing. . . 
                            Case Else

                                Try
                                    taLineItemAttributes.Update(dtLineItemAttributes)

                                Catch ex As Exception
                                    AddLineToLog("ERROR: Exception Updating LineItemAttributes table" & ex.Message)

                                End Try

                        End Select


                    End If

                End With

            End If

        Catch ex As Exception
            ' An exception while deleting, fetching or building rows lands here and is logged with
            ' the ItemID; the row loop stops at the failing attribute.
            AddLineToLog("Exception error updating LineItemAttributes for ItemID:" & oLineItems.ItemID & " - " & ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Replaces one item's mirror attribute rows with the rows built in memory during the scan. The
    ''' mirror rows for its ItemIndex are deleted, the in-memory rows with that ItemIndex are copied
    ''' column by column into a fresh table, and only that table goes to the adapter. The copy keeps
    ''' Update from inserting the rows of every other item held in dtLineItemAttributes. With no
    ''' in-memory rows the item ends with none in the mirror. Exceptions are not caught here; they
    ''' reach ReadLineItemData's handler, which ends the rest of the "NEW" pass.
    ''' </summary>
    Private Sub UpdateDatabaseLineItemAttributes(ByVal bNewRecord As Boolean, ByRef oLineItems As LineItemsRow, ByRef dtLineItemAttributes As LineItemAttributesDataTable, ByRef taLineItemAttributes As LineItemAttributesTableAdapter)


        Dim dtLineItemAttributes1 As New LineItemAttributesDataTable

        Dim sTitle As String

        If bNewRecord = True Then
            sTitle = RECORD_TITLE_ADDED
        Else
            sTitle = RECORD_TITLE_UPDATED
        End If

        taLineItemAttributes.DeleteLineItemAttributesByIndex(oLineItems.ItemIndex)

        AddLineToLog(sTitle & "LineItemAttributes for ItemID: " & oLineItems.ItemID)

        ' In "NEW" mode the table searched here holds the rows of every item read in the scan, so
        ' the filter picks out this item's rows.
        Dim drLineItemAttributes() As LineItemAttributesRow = CType(dtLineItemAttributes.Select("ItemIndex = " & oLineItems.ItemIndex), LineItemAttributesRow())

        If drLineItemAttributes.GetUpperBound(0) >= 0 Then

            Dim dr As LineItemAttributesRow
            Dim dc As DataColumn

            For x As Integer = 0 To CType(drLineItemAttributes.GetUpperBound(0), Integer)

                dr = dtLineItemAttributes1.NewLineItemAttributesRow()

                For Each dc In dtLineItemAttributes1.Columns
                    dr(dc.Caption) = drLineItemAttributes(x).Item(dc.Caption)
                Next

                dtLineItemAttributes1.Rows.Add(dr)

            Next

            taLineItemAttributes.Update(dtLineItemAttributes1)

        End If

    End Sub
    ''' <summary>
    ''' Builds one row per component, with Line numbered 1 to NumberOfComponents. Group handling and
    ''' the GetComponents switch work as in the attribute routine that takes a group string. A row
    ''' that fails to build or add is logged and skipped, and the remaining components continue.
    ''' </summary>
    Private Sub UpdateDatabaseLineItemComponents(ByVal sProcGroup As String, ByRef oLineItems As LineItems, _
                                        ByRef dtLineItemComponents As LineItemComponentsDataTable, _
                                        ByRef taLineItemComponents As LineItemComponentsTableAdapter, _
                                        ByRef bLineItemExists As Boolean)

        Try

            If GetComponents = True Then

                With oLineItems

                    Select Case sProcGroup
                        Case RECORD_TITLE_DELETED, RECORD_TITLE_UNCHANGED
                            '  Do nothing . . .
                        Case Else

                            Try
                                taLineItemComponents.DeleteLineItemComponentsByIndex(.Index)

                                dtLineItemComponents = taLineItemComponents.GetLineItemComponentsByIndex(.Index)

                            Catch ex As Exception
                                AddLineToLog("Exception error deleting LineItemComponents for ItemID:" & oLineItems.ItemID & " - " & ex.Message)
                            End Try

                    End Select

                    If .NumberOfComponents > 0 Then

                        bLineItemExists = True

                        Dim drNewRow As LineItemComponentsRow

                        For x As Short = 1 To .NumberOfComponents
                            Try

                                drNewRow = dtLineItemComponents.NewLineItemComponentsRow()

                                drNewRow.ItemIndex = .Index
                                drNewRow.Line = x

                                drNewRow.ComponentIndex = CShort(.ComponentIndex(x))
                                drNewRow.ComponentQuantity = .ComponentQuantity(x)

                                dtLineItemComponents.Rows.Add(drNewRow)

                            Catch ex As Exception
                                AddLineToLog("Exception error adding LineItemComponents for Component #" & x & " ItemID:" & oLineItems.Index & " - " & ex.Message)

                            End Try

                        Next

                        Select Case sProcGroup
                            Case RECORD_TITLE_DELETED, RECORD_TITLE_UNCHANGED
                                '  Do nothing. . . 
                            Case Else

                                Try
                                    taLineItemComponents.Update(dtLineItemComponents)

                                Catch ex As Exception
                                    AddLineToLog("ERROR: Exception Updating LineItemComponents table" & ex.Message)

                                End Try

                        End Select


                    End If
                End With

            End If


        Catch ex As Exception
            AddLineToLog("ERROR: Exception error deleting LineItemComponents for ItemID:" & oLineItems.ItemID & " - " & ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Same replace-and-copy steps as the Boolean attribute overload, applied to component rows.
    ''' Exceptions go to the caller.
    ''' </summary>
    Private Sub UpdateDatabaseLineItemComponents(ByVal bNewRecord As Boolean, ByRef oLineItems As LineItemsRow, ByRef dtLineItemComponents As LineItemComponentsDataTable, ByRef taLineItemComponents As LineItemComponentsTableAdapter)

        Dim dtLineItemComponents1 As New LineItemComponentsDataTable

        Dim sTitle As String

        If bNewRecord = True Then
            sTitle = RECORD_TITLE_ADDED
        Else
            sTitle = RECORD_TITLE_UPDATED
        End If

        taLineItemComponents.DeleteLineItemComponentsByIndex(oLineItems.ItemIndex)

        AddLineToLog(sTitle & "LineItemComponents for ItemID: " & oLineItems.ItemID)

        Dim drLineItemComponents() As LineItemComponentsRow = CType(dtLineItemComponents.Select("ItemIndex = " & oLineItems.ItemIndex), LineItemComponentsRow())

        If drLineItemComponents.GetUpperBound(0) >= 0 Then

            Dim dr As LineItemComponentsRow
            Dim dc As DataColumn

            For x As Integer = 0 To CType(drLineItemComponents.GetUpperBound(0), Integer)

                dr = dtLineItemComponents1.NewLineItemComponentsRow()

                For Each dc In dtLineItemComponents1.Columns
                    dr(dc.Caption) = drLineItemComponents(x).Item(dc.Caption)
                Next

                dtLineItemComponents1.Rows.Add(dr)

            Next

            taLineItemComponents.Update(dtLineItemComponents1)

        End If

    End Sub

    ''' <summary>
    ''' Builds 42 history rows, periods 0 to 41, for one item. Sales and UnitsSold come straight
    ''' from the item record. UnitsReceived, Costs, AdjustmentUnits and AssemblyUnits are totals of
    ''' the item's InventoryCost entries, each placed in the period whose start and end dates hold
    ''' its EntryDate. Group handling and the GetHistory switch work as in the attribute routine.
    ''' </summary>
    Private Sub UpdateDatabaseLineItemHistory(ByVal sProcGroup As String, ByRef oLineItems As LineItems, _
                                                         ByRef dtLineItemHistory As LineItemHistoryDataTable, _
                                                         ByRef taLineItemHistory As LineItemHistoryTableAdapter)

        ' Index 0 collects entries dated before the start of period 1. Index 41 also takes entries
        ' that match no valid period.
        Dim dYears(41) As Double
        Dim dCosts(41) As Double
        Dim dAdjustUnits(41) As Double
        Dim dAssemblyUnits(41) As Double

        Dim nUnitYears As Short = 0
        Dim dtMonth(41) As Date
        Dim dtNextMonth(41) As Date
        Dim nYear As Short = 0

        Try


            If GetHistory = True Then

                With oLineItems

                    Select Case sProcGroup
                        Case RECORD_TITLE_DELETED, RECORD_TITLE_UNCHANGED
                            '  Do nothing . . .
                        Case Else

                            Try
                                taLineItemHistory.DeleteLineItemHistoryByIndex(.Index)

                                dtLineItemHistory = taLineItemHistory.GetLineItemHistoryByIndex(.Index)

                            Catch ex As Exception
                                AddLineToLog("Exception error deleting LineItemHistory - " & ex.Message)
                            End Try

                    End Select

                    Dim ta As New MirroredDataDataSetTableAdapters.InventoryCostTableAdapter
                    ta.Connection.ConnectionString = GC_CONN_STRING

                    Dim oBtrv As New Btrieve

                    Dim oCost As New InventoryCost

                    Dim nRet As Short = 0

                    nRet = oBtrv.btOpen(BuildFullFilename("InventoryCost"), -2)

                    ' If InventoryCost does not open, the totals keep the arrays' initial zeros.
                    ' The 42 rows are still built, with only Sales and UnitsSold taken from the
                    ' record.
                    If nRet = bts.OK Then

                        oCost.Initialize(oBtrv.ThreadIndex)

                        For z As Integer = 0 To 41
                            dYears(z) = 0
                            dCosts(z) = 0
                            dAdjustUnits(z) = 0
                            dAssemblyUnits(z) = 0
                        Next

                        ' The period dates and the number of periods come from the general record, key
                        ' 4, as ImportGeneralData reads it. Unread, every entry counts in period 41.
                        Dim oGenBtrv As New Btrieve
                        Dim oGeneral As New GeneralData
                        If oGenBtrv.btOpen(BuildFullFilename(New PublicDefinitions.PeachtreeTableNames().General), -2) = bts.OK Then
                            oGeneral.Initialize(oGenBtrv.ThreadIndex)
                            oGenBtrv.SetKeyInt32(4, 0)
                            If oGenBtrv.btGetEqual(0, 0) = bts.OK Then
                                nUnitYears = oGeneral.NumberOfPeriods
                                For z As Short = 0 To 41
                                    dtMonth(z) = oGeneral.PeriodStartDate(z)
                                    dtNextMonth(z) = oGeneral.PeriodEndDate(z)
                                Next
                            End If
                            oGenBtrv.btClose()
                        End If

                        ' The key begins with the item index, followed by a 1900 date and zero
                        ' fields, so the greater-or-equal get lands on this item's first cost
                        ' entry if it has one.
                        oBtrv.SetKeyInt32(.Index, 0)
                        oBtrv.SetKeyBTDate(#1/1/1900#, 4)
                        oBtrv.SetKeyByte(0, 8)
                        oBtrv.SetKeyInt32(0, 9)

                        nRet = oBtrv.btGetGreaterThanOrEqual(0, 0)

                        ' The get can land on another item's entry. A different Index is treated
                        ' as end of file, so nothing is tallied for this item.
                        If oCost.Index = (.Index) Then

                        Else
                            nRet = bts.EndOfFile
                        End If

                        Do While nRet = bts.OK

                            Dim nRecordCode As Short
                            nRecordCode = oCost.RecordCode

                            ' Entries with record code 15 are skipped. Of the rest, only codes 2,
                            ' 4, 7 and 8 add to a total.
                            If nRecordCode <> 15 Then

                                Dim dtEntryDate As Date
                                Dim dQty As Double
                                Dim dDollars As Double

                                dtEntryDate = oCost.EntryDate
                                dQty = oCost.Quantity1
                                dDollars = oCost.Cost1

                                '  determine if this is in/out and which period
                                nYear = 0

                                If dtEntryDate >= dtMonth(1) Then

                                    nYear = 1

                                    ' A period counts only when it lies in one of three bands and
                                    ' EntryDate falls between its start and end dates. The bands
                                    ' are 1 to n, 15 to 14 + n and 29 to 28 + n, where n is
                                    ' nUnitYears. Example: with 12 periods the bands are 1 to 12,
                                    ' 15 to 26 and 29 to 40. An entry inside period 16's dates
                                    ' gets nYear 16 after periods 1 to 15 are passed over.
                                    Do While Not (nYear <= nUnitYears Or (nYear >= 15 And nYear <= 14 + nUnitYears) Or (nYear >= 29 And nYear <= 28 + nUnitYears)) OrElse Not (dtEntryDate >= dtMonth(nYear) And dtEntryDate <= dtNextMonth(nYear))
                                        nYear = CType(nYear + 1, Short)
                                        If nYear > 41 Then Exit Do
                                    Loop
                                End If

                                ' Reaching 42 means no band matched, so the entry falls into
                                ' period 41.
                                If nYear > 41 Then nYear = 41

                                ' Codes 2 and 4 add both quantity and cost, code 7 adds only
                                ' adjustment units, and code 8 adds only assembly units.
                                If nRecordCode = 2 Or nRecordCode = 4 Then

                                    dYears(nYear) = dYears(nYear) + dQty
                                    dCosts(nYear) = dCosts(nYear) + dDollars
                                ElseIf nRecordCode = 7 Then

                                    dAdjustUnits(nYear) = dAdjustUnits(nYear) + dQty

                                ElseIf nRecordCode = 8 Then

                                    dAssemblyUnits(nYear) = dAssemblyUnits(nYear) + dQty
                                End If

                            End If

                            nRet = oBtrv.btGetNext(0, 0)

                            ' The walk ends at the first entry whose Index differs from this
                            ' item's.
                            If oCost.Index <> .Index Then
                                nRet = bts.EndOfFile
                            End If

                        Loop
                    End If

                    oBtrv.btClose()
                    oBtrv = Nothing

                    oCost = Nothing

                    ' One row per period is built whether or not the period had activity, so each
                    ' call adds exactly 42 history rows.
                    For z As Short = 0 To 41

                        Dim dr As LineItemHistoryRow = dtLineItemHistory.NewLineItemHistoryRow()

                        dr.ItemIndex = .Index
                        dr.Period = z

                        dr.Sales = .Sales(z)
                        dr.UnitsSold = .UnitsSold(z)

                        dr.UnitsReceived = dYears(z)
                        dr.Costs = dCosts(z)

                        dr.AdjustmentUnits = dAdjustUnits(z)
                        dr.AssemblyUnits = dAssemblyUnits(z)

                        dtLineItemHistory.Rows.Add(dr)

                    Next

                    Select Case sProcGroup
                        Case RECORD_TITLE_DELETED, RECORD_TITLE_UNCHANGED
                            '  Do nothing. . .

                        Case Else

                            Try

                                taLineItemHistory.Update(dtLineItemHistory)

                            Catch ex As Exception
                                AddLineToLog("ERROR: Exception Updating LineItemHistory table" & ex.Message)
                            End Try

                    End Select

                End With

            End If

        Catch ex As Exception
            AddLineToLog("ERROR: Exception error updating LineItemHistory for ItemID:" & oLineItems.ItemID & " - " & ex.Message)

        End Try

        Exit Sub

    End Sub

    ''' <summary>
    ''' Same replace-and-copy steps as the Boolean attribute overload, applied to the 42 history
    ''' rows each item got during the scan. Exceptions go to the caller.
    ''' </summary>
    Private Sub UpdateDatabaseLineItemHistory(ByVal bNewRecord As Boolean, ByRef oLineItems As LineItemsRow, ByRef dtLineItemHistory As LineItemHistoryDataTable, ByRef taLineItemHistory As LineItemHistoryTableAdapter)

        Dim dtLineItemHistory1 As New LineItemHistoryDataTable

        Dim sTitle As String

        If bNewRecord = True Then
            sTitle = RECORD_TITLE_ADDED
        Else
            sTitle = RECORD_TITLE_UPDATED
        End If

        taLineItemHistory.DeleteLineItemHistoryByIndex(oLineItems.ItemIndex)

        AddLineToLog(sTitle & "LineItemHistory for ItemID: " & oLineItems.ItemID)

        Dim drLineItemHistory() As LineItemHistoryRow = CType(dtLineItemHistory.Select("ItemIndex = " & oLineItems.ItemIndex), LineItemHistoryRow())

        If drLineItemHistory.GetUpperBound(0) >= 0 Then

            Dim dr As LineItemHistoryRow
            Dim dc As DataColumn

            For x As Integer = 0 To CType(drLineItemHistory.GetUpperBound(0), Integer)

                dr = dtLineItemHistory1.NewLineItemHistoryRow()

                For Each dc In dtLineItemHistory1.Columns
                    dr(dc.Caption) = drLineItemHistory(x).Item(dc.Caption)
                Next

                dtLineItemHistory1.Rows.Add(dr)

            Next

            taLineItemHistory.Update(dtLineItemHistory1)

        End If

    End Sub
    ''' <summary>
    ''' Builds the item's price-level rows. When SystemVersion is 9 or more it builds ten detailed
    ''' levels; otherwise it builds five levels carrying only an index, the level and SalesPrice.
    ''' Group handling and the GetPriceLevels switch work as in the attribute routine.
    ''' </summary>
    Private Sub UpdateDatabaseLineItemPriceLevels(ByVal sProcGroup As String, ByRef oLineItems As LineItems, _
                                                         ByRef dtLineItemPriceLevels As LineItemPriceLevelsDataTable, _
                                                         ByRef taLineItemPriceLevels As LineItemPriceLevelsTableAdapter)


        Try

            If GetPriceLevels = True Then

                With oLineItems

                    Select Case sProcGroup
                        Case RECORD_TITLE_DELETED, RECORD_TITLE_UNCHANGED
                            '  Do nothing . . .
                        Case Else
                            Try
                                taLineItemPriceLevels.DeleteLineItemPriceLevelsByIndex(.Index)

                                dtLineItemPriceLevels = taLineItemPriceLevels.GetLineItemPriceLevelsByIndex(.Index)


                            Catch ex As Exception
                                AddLineToLog("Exception error deleting LineItemPriceLevels - " & ex.Message)
                            End Try

                    End Select

                    If SystemVersion >= 9 Then

                        Dim drNewPriceLevels As LineItemPriceLevelsRow

                        For x As Short = 1 To 10
                            drNewPriceLevels = dtLineItemPriceLevels.NewLineItemPriceLevelsRow()

                            drNewPriceLevels.ItemIndex = .Index
                            drNewPriceLevels.Level = x

                            ' A stored index of 0 or 1 is replaced by the level number. Example:
                            ' level 3 stored as 0 or 1 becomes 3, while level 3 stored as 7 stays
                            ' 7.
                            If (.PriceLevelIndex(x) = 1) Or (.PriceLevelIndex(x) = 0) Then
                                drNewPriceLevels.PriceLevelIndex = x
                            Else
                                drNewPriceLevels.PriceLevelIndex = .PriceLevelIndex(x)
                            End If

                            drNewPriceLevels.Name = .PriceLevelName(x)

                            drNewPriceLevels.Use = .PriceLevelUse(x)

                            drNewPriceLevels.Method = .PriceLevelMethod(x)
                            drNewPriceLevels.Rounding = .PriceLevelRounding(x)

                            drNewPriceLevels.MethodAmount = .PriceLevelMethodAmount(x)
                            drNewPriceLevels.SpecificCent = .PriceLevelSpecificCent(x)

                            drNewPriceLevels.Price = .PriceLevelPrice(x)
                            drNewPriceLevels.Level1Value = .PriceLevel1Value(x)

                            ' A level that fails to add is logged, and the remaining levels are
                            ' still added.
                            Try
                                dtLineItemPriceLevels.Rows.Add(drNewPriceLevels)

                            Catch ex As Exception
                                AddLineToLog("Exception error adding LineItemPriceLevels for ItemID:" & oLineItems.Index & ", Level:" & x & " - " & ex.Message)
                            End Try
                        Next

                    Else

                        Dim drNewPriceLevels As LineItemPriceLevelsRow

                        ' Here a failed add has no inner handler, so it ends the whole routine
                        ' through the outer catch.
                        For x As Short = 1 To 5
                            drNewPriceLevels = dtLineItemPriceLevels.NewLineItemPriceLevelsRow()

                            drNewPriceLevels.PriceLevelIndex = x

                            drNewPriceLevels.ItemIndex = .Index
                            drNewPriceLevels.Level = x

                            drNewPriceLevels.Price = .SalesPrice(x)

                            dtLineItemPriceLevels.Rows.Add(drNewPriceLevels)

                        Next

                    End If

                    Select Case sProcGroup
                        Case RECORD_TITLE_DELETED, RECORD_TITLE_UNCHANGED
                            '  Do nothing. . .

                        Case Else

                            Try
                                taLineItemPriceLevels.Update(dtLineItemPriceLevels)

                            Catch ex As Exception
                                AddLineToLog("ERROR: Exception Updating LineItemPriceLevels table" & ex.Message)

                            End Try

                    End Select

                End With

            End If

        Catch ex As Exception
            AddLineToLog("ERROR: Exception error updating LineItemPriceLevels for ItemID:" & oLineItems.ItemID & " - " & ex.Message)

        End Try

        Exit Sub


    End Sub
    ''' <summary>
    ''' Same replace-and-copy steps as the Boolean attribute overload, applied to price-level rows.
    ''' Exceptions go to the caller.
    ''' </summary>
    Private Sub UpdateDatabaseLineItemPriceLevels(ByVal bNewRecord As Boolean, ByRef oLineItems As LineItemsRow, ByRef dtLineItemPriceLevels As LineItemPriceLevelsDataTable, ByRef taLineItemPriceLevels As LineItemPriceLevelsTableAdapter)

        Dim dtLineItemPriceLevels1 As New LineItemPriceLevelsDataTable

        Dim sTitle As String

        If bNewRecord = True Then
            sTitle = RECORD_TITLE_ADDED
        Else
            sTitle = RECORD_TITLE_UPDATED
        End If

        taLineItemPriceLevels.DeleteLineItemPriceLevelsByIndex(oLineItems.ItemIndex)

        AddLineToLog(sTitle & "LineItemPriceLevels for ItemID: " & oLineItems.ItemID)

        Dim drLineItemPriceLevels() As LineItemPriceLevelsRow = CType(dtLineItemPriceLevels.Select("ItemIndex = " & oLineItems.ItemIndex), LineItemPriceLevelsRow())

        If drLineItemPriceLevels.GetUpperBound(0) >= 0 Then

            Dim dr As LineItemPriceLevelsRow
            Dim dc As DataColumn

            For x As Integer = 0 To CType(drLineItemPriceLevels.GetUpperBound(0), Integer)

                dr = dtLineItemPriceLevels1.NewLineItemPriceLevelsRow()

                For Each dc In dtLineItemPriceLevels1.Columns
                    dr(dc.Caption) = drLineItemPriceLevels(x).Item(dc.Caption)
                Next

                dtLineItemPriceLevels1.Rows.Add(dr)

            Next

            taLineItemPriceLevels.Update(dtLineItemPriceLevels1)

        End If


    End Sub

End Module
