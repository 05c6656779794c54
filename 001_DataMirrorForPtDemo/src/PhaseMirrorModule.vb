''' <summary>
''' Copies Phase records from a Btrieve file into the SQL Server Phase table, either all of them or
''' a single phase. ImportPhases opens the file and reads each record through a Phase object tied to
''' the Btrieve handle. It copies the record's fields into a typed DataTable. A full import confirms
''' the file has a first record, then calls ClearPhaseTable, which reports failure only through the
''' module-level clearFailed flag, and then bulk-copies the rows. A single-phase import updates the
''' matching SQL row or inserts a new one through the table adapter. The file's last update time is
''' recorded only when reading ended at end of file.
''' </summary>
Module PhaseMirrorModule

    Private clearFailed As Boolean

    Public Sub ClearPhaseTable()

        Dim m_Adapter As MirroredDataDataSetTableAdapters.PhaseTableAdapter
        m_Adapter = New MirroredDataDataSetTableAdapters.PhaseTableAdapter
        m_Adapter.Connection.ConnectionString = Globals.ConnectionString

        Call StatusReporter.WriteProgressText("Clearing Phase Table")
        ' The flag is reset on every call so that a failure from an earlier run cannot block a
        ' later import.
        clearFailed = False
        Try
            m_Adapter.ClearPhase()
        Catch ex As Exception
            ' A failed clear is logged but not rethrown; ImportPhases checks clearFailed and stops
            ' before the bulk copy.
            clearFailed = True
            Call AppFunctions.AddLineToLog("ClearPhase Error : " & ex.Message)
        End Try

        ' The connection is closed whether or not the clear succeeded.
        m_Adapter.Connection.Close()
        m_Adapter = Nothing

        Call StatusReporter.WriteProgressText(String.Empty)

    End Sub


    ''' <summary>
    ''' An empty PhaseID rebuilds the whole table. Any other value mirrors only the record whose key
    ''' 0 matches it.
    ''' </summary>
    Public Sub ImportPhases(ByVal PhaseID As String)

        Dim Status As Short
        Dim OKToInsert As Boolean
        Dim RowCount As Integer
        Dim BtiFileName As String
        Dim FileName As String
        Dim dt As MirroredDataDataSet.PhaseDataTable
        Dim dr As MirroredDataDataSet.PhaseRow
        Dim adp As MirroredDataDataSetTableAdapters.PhaseTableAdapter
        Dim cn As SqlClient.SqlConnection
        Dim bulkCopy As SqlClient.SqlBulkCopy
        Dim column As DataColumn
        Dim strColumn As String
        Dim np As Phase
        Dim BT As Btrieve
        Dim PubDef As PublicDefinitions.BtrieveStatus

        adp = New MirroredDataDataSetTableAdapters.PhaseTableAdapter
        adp.Connection.ConnectionString = Globals.ConnectionString
        BT = New Btrieve
        np = New Phase
        PubDef = New PublicDefinitions.BtrieveStatus

        Status = 0
        BtiFileName = String.Empty
        RowCount = 0

        FileName = "Phase.bti"

        ' When UpdateMirroredFile returns False, nothing is opened, read or written, and the last
        ' update time is left alone.
        If AppFunctions.UpdateMirroredFile(FileName) Then

            ' Open the Btrieve-File
            If Globals.UseLocalPTDB Then
                BtiFileName = Globals.LocalPTDBEnginePath & "\" & FileName
            Else
                BtiFileName = Globals.ServerPTDBEnginePath & "\" & FileName
            End If
            Status = BT.btOpen(BtiFileName, -2)
            If Status <> PubDef.OK Then
                BT = Nothing
                ' Status 51 returns without a log entry, while other open failures are logged.
                ' Both paths leave the SQL table untouched.
                If Status = 51 Then
                    Return
                Else
                    AddLineToLog("Fehler beim Oeffnen der Datei: " & FileName & "  " & Status)
                    Return
                End If
            End If

            ' np is initialized with the handle's thread index. After each positioning call its
            ' properties are read to fill the row.
            np.Initialize(BT.ThreadIndex)

            dt = New MirroredDataDataSet.PhaseDataTable
            dr = dt.NewPhaseRow

            If PhaseID = String.Empty Then

                ' The first step runs before the SQL table is cleared, so an empty or unreadable
                ' file returns with the existing rows intact. EndOfFile here means an empty file
                ' and is not logged.
                Status = BT.btStepFirst(0)
                If Status <> PubDef.OK Then
                    If Status <> PubDef.EndOfFile Then Call AppFunctions.AddLineToLog("Error Getting Phase Table: " & Status.ToString)
                    Status = BT.btClose
                    BT = Nothing
                    np = Nothing
                    adp.Connection.Close()
                    Return
                End If

                ClearPhaseTable()
                If clearFailed Then
                    Status = BT.btClose
                    BT = Nothing
                    np = Nothing
                    adp.Connection.Close()
                    Return
                End If

                Call StatusReporter.WriteProgressText("Phase Records: " & BT.NumberOfRecords & StringLookup.GetString(676686013))
                Call AppFunctions.AddLineToLog("Phase Records: " & BT.NumberOfRecords & StringLookup.GetString(676686013))

                adp.FillPhase(dt)

                OKToInsert = True

                ' For example, 500 records give a range of 0 to 499, which is matched by RowCount
                ' - 1 in the loop.
                Call StatusReporter.ResetProgressBar(BT.NumberOfRecords - 1)

            Else

                ' The key buffer holds the id plus a terminating null character, so "P1" passes
                ' three bytes for key 0.
                Call BT.SetKeyString(PhaseID & Chr(0), Len(PhaseID) + 1, 0)

                Status = BT.btGetEqual(0, 0)
                If Status <> PubDef.OK Then
                    Call BT.btClose()
                    BT = Nothing
                    np = Nothing
                    adp.Connection.Close()
                    Call StatusReporter.WriteProgressText(String.Empty)
                    Call AppFunctions.AddLineToLog("Error getting record: " & PhaseID & StringLookup.GetString(676529450))
                    Return
                End If

                Call StatusReporter.WriteProgressText("Update Phase " & PhaseID)
                Call AppFunctions.AddLineToLog("Update Phase " & PhaseID)

                ' The lookup uses np.Index from the Btrieve record, not the PhaseID string. If a
                ' row comes back, For Each leaves dr pointing at it and OKToInsert becomes False,
                ' so the loop overwrites that row instead of adding one. A failed lookup falls
                ' back to inserting a new row.
                OKToInsert = True
                Try
                    dt = adp.GetPhaseByIDX(np.Index)
                    For Each dr In dt
                        OKToInsert = False
                        Exit For
                    Next
                Catch Ex As Exception
                    Call AppFunctions.AddLineToLog("Error feching Phase: " & PhaseID & " : " & Ex.Message)
                    OKToInsert = True
                End Try
            End If

            ' In full mode this is always OK here, because any other status on the first step
            ' already returned.
            If Status = PubDef.OK Then
                Do While Status = PubDef.OK
                    If OKToInsert Then
                        ' In update mode dr is the existing row. Assigning its fields marks it
                        ' Modified, so adp.Update issues an update rather than an insert.
                        dr = dt.NewPhaseRow
                    End If
                    With np
                        dr.PhaseID = .PhaseID
                        dr.CostType = .CostType
                        dr.Description = .Description
                        dr.GUID = .GUID
                        dr.Inactive = .Inactive
                        dr.Index = .Index
                        dr.LastUpdateCounter = .LastUpdateCounter
                        dr.UseCostCodes = .UseCostCodes
                    End With
                    If OKToInsert Then
                        dt.Rows.Add(dr)
                    End If
                    RowCount += 1
                    If PhaseID = String.Empty Then
                        Call StatusReporter.UpdateProgressBar(RowCount - 1)
                        Status = BT.btStepNext(0)
                    Else
                        ' Forcing EndOfFile ends the loop after the one record. It also lets
                        ' SetLastUpdateTime run after a single-phase update.
                        Status = PubDef.EndOfFile
                    End If
                Loop

                If Status <> PubDef.EndOfFile Then
                    Call AppFunctions.AddLineToLog("Error Stepping Phase Table: " & Status.ToString)
                End If
            Else
                Call AppFunctions.AddLineToLog("Error Getting Phase Table: " & Status.ToString)
            End If

            cn = Nothing
            bulkCopy = Nothing
            Try
                If PhaseID = String.Empty Then

                    Call StatusReporter.ClearProgressBar()
                    Call StatusReporter.WriteProgressText("Saving Phase Table")

                    cn = New SqlClient.SqlConnection(Globals.ConnectionString)
                    cn.Open()

                    bulkCopy = New SqlClient.SqlBulkCopy(cn)

                    bulkCopy.DestinationTableName = "Phase"
                    ' Columns are mapped by name because SqlBulkCopy otherwise matches source and
                    ' destination columns by ordinal position.
                    For Each column In dt.Columns
                        strColumn = column.ColumnName
                        bulkCopy.ColumnMappings.Add(strColumn, strColumn)
                    Next

                    bulkCopy.WriteToServer(dt)

                    If Status <> PubDef.EndOfFile Then
                        ' The rows have already been sent at this point. Clearing only discards
                        ' the in-memory copy after a read that stopped on an error.
                        dt.Clear()
                    End If
                Else
                    ' Update writes the new row as an insert, or the Modified row from the lookup
                    ' as an update.
                    adp.Update(dt)
                End If
            Finally
                ' The Finally block runs even if the bulk copy or Update throws. The exception
                ' then propagates, so the SetLastUpdateTime call below is skipped.
                If bulkCopy IsNot Nothing Then bulkCopy.Close()
                If cn IsNot Nothing Then cn.Close()

                Call BT.btClose()
                BT = Nothing
                np = Nothing
                adp.Connection.Close()

                Call StatusReporter.WriteProgressText(String.Empty)
            End Try
            ' A read that stopped before end of file leaves the last update time unchanged.
            If Status = PubDef.EndOfFile Then Call AppFunctions.SetLastUpdateTime(FileName)

        End If
    End Sub

End Module
