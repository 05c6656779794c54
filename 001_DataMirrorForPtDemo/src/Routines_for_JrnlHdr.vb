' Mirrors journal header records from a file read through the Btrieve class into the SQL tables
' JrnlHdr and JrnlHdrDirectDeposit. ReadJrnlHdr is the entry point: a positive record number
' mirrors one record, -1 clears both tables and bulk-loads every journal flagged Mirror, other
' negative values run ReadSingleJrnlHdr once per mirrored journal (-2 reconciles recent rows), and
' 0 does nothing. ReadSingleJrnlHdr positions the file, then copies fields through
' UpdateJrnlFromDataClass and, for journal 0 when bJournalDocumentImages is set, four
' direct-deposit rows through UpdateDirectDepositArray. Module fields carry state between calls:
' ClearJrnlHdr sets bClearFailed for ReadJrnlHdr, and ReadSingleJrnlHdr sets bTaskCompleted on
' end-of-file so ReadJrnlHdr can choose its log message.
Option Explicit On
Option Strict On
Imports System.Data.SqlClient

Public Module Routines_for_JrnlHdr
    ''' <summary>
    ''' These three fields are assigned only in the -2 branch of ReadSingleJrnlHdr. There they hold
    ''' the mirror rows already stored for one journal while the source file is compared against
    ''' them.
    ''' </summary>
    Private dsJrnl As JrnlDataSet
    Private taJrnlHdr As JrnlDataSetTableAdapters.JrnlHdrTableAdapter
    Private dtJrnlHdr As JrnlDataSet.JrnlHdrDataTable
    Private iCurrentRecNum As Integer
    ''' <summary>
    ''' Reset to False at the start of every ReadSingleJrnlHdr call and set to True only when a
    ''' positioning read returns EndOfFile. ReadJrnlHdr reads it to log a failed journal as
    ''' "missing" rather than as an error.
    ''' </summary>
    Private bTaskCompleted As Boolean
    ''' <summary>
    ''' Set by ClearJrnlHdr only after every retry has failed. ReadJrnlHdr checks it right after
    ''' clearing so that a full reload never bulk-inserts on top of rows that were not removed.
    ''' </summary>
    Private bClearFailed As Boolean

    ''' <summary>
    ''' Empties the JrnlHdr and direct-deposit mirror tables with the adapters' clear queries and
    ''' retries when an exception occurs. Failure is reported only through bClearFailed and the log,
    ''' never by throwing.
    ''' </summary>
    Public Sub ClearJrnlHdr()
        'use Friend routines instead of Public methods in TableAdapater becuause
        'those resulted in odd generated Global Admin filter definitions resulting in errors when running in 
        '23.2

        Dim aldTAHdr As New JrnlDataSetTableAdapters.JrnlHdrTableAdapter
        Dim aldDDAdpt As New JrnlDataSetTableAdapters.JrnlHdrDirectDepositDataTableAdapter
        ' Both adapters are pointed at the mirror database before any query runs.
        aldTAHdr.Connection.ConnectionString = MirrorDBConnectString
        aldDDAdpt.Connection.ConnectionString = MirrorDBConnectString
        Dim iError As Integer = 0

        StatusReporter.AddLineToGUI("Clear Jrnl Hdr Files")
        ' This allows up to nine attempts. Attempts 1–8 report a deadlock to the screen, and the
        ' ninth failure is logged and abandoned with no exception; the -1 load then stops.
        bClearFailed = False
        ' iError grows only in the Catch block, so only exceptions advance the loop toward its
        ' limit. A pass that succeeds leaves through Exit Do.
        Do Until iError > 8
            Try
                ' The header clear runs before the direct-deposit clear. If the second one throws,
                ' the retry runs both again, and the header clear then finds an already empty
                ' table.
                aldTAHdr.ClearJrnlHdr()
                aldDDAdpt.ClearJrnlhdrDirectDepositData()
            Catch exError As Exception
                iError += 1
                If iError > 8 Then
                    bClearFailed = True
                    AppFunctions.AddLineToLog("Error clearing data from JrnlHdr Tables: " & exError.Message)
                Else
                    StatusReporter.AddLineToGUI("deadlock running aldTA.ClearJrnlHdr() iteration: " & iError)
                End If
                ' Continue Do skips the Exit Do below, so a failed pass loops back for another
                ' attempt.
                Continue Do
            End Try
            Exit Do
        Loop
        ' The connections are closed whether the clear succeeded or was abandoned.
        aldTAHdr.Connection.Close()
        aldDDAdpt.Connection.Close()
        aldTAHdr = Nothing
        aldDDAdpt = Nothing
        StatusReporter.AddLineToGUI(String.Empty)
    End Sub

    ''' <summary>
    ''' Deletes the mirrored header for one record number, calls
    ''' MirrorOperations.ReloadJournalEntries for it, and then deletes the mirrored journal rows, in
    ''' that order. There is no exception handling here, so any failure goes to the caller.
    ''' </summary>
    Public Sub DeleteJrnlByNRecord(ByVal NRecord As Integer)
        'use Friend routines instead of Public methods in TableAdapater becuause
        'those resulted in odd generated Global Admin filter definitions resulting in errors when running in 
        '23.2
        Dim aldTAHdr As New JrnlDataSetTableAdapters.JrnlHdrTableAdapter
        Dim aldTARow As New JrnlDataSetTableAdapters.JrnlRowTableAdapter
        aldTAHdr.Connection.ConnectionString = MirrorDBConnectString
        aldTARow.Connection.ConnectionString = MirrorDBConnectString

        aldTAHdr.DeleteJrnlHdrByNRecord(NRecord)
        Call MirrorOperations.ReloadJournalEntries(NRecord)
        aldTARow.DeleteJrnlRowByNRecord(NRecord)
    End Sub

    ''' <summary>
    ''' Returns True when every requested journal mirrored without error, and also when NRecord is
    ''' 0. With -1 and three journals flagged Mirror where one fails, the failure is logged, the
    ''' other two still run, and the result is False.
    ''' </summary>
    Public Function ReadJrnlHdr(ByVal NRecord As Integer, Optional ByVal bDelete As Boolean = False) As Boolean
        Dim bRV As Boolean = True

        Dim aldTA As New JrnlDataSetTableAdapters.DataToMirrorJournalsTableAdapter
        aldTA.Connection.ConnectionString = MirrorDBConnectString
        ' These are the per-journal options. Only rows whose Mirror flag is set are processed in
        ' the negative-number path.
        Dim dt As JrnlDataSet.DataToMirrorJournalsDataTable = aldTA.GetJournalOptions
        If NRecord <> 0 Then
            If NRecord > 0 Then
                If Not ReadSingleJrnlHdr(NRecord, 0, bDelete) Then
                    bRV = False
                End If
            Else
                If NRecord = -1 Then
                    ClearJrnlHdr()
                    ' Stops before any loading when the clear gave up. Otherwise the bulk insert
                    ' would add rows on top of the old contents.
                    If bClearFailed Then Return False
                End If
                For Each dr As JrnlDataSet.DataToMirrorJournalsRow In dt.Rows
                    If dr.Mirror Then
                        ' The negative NRecord passes through unchanged so that ReadSingleJrnlHdr
                        ' picks its mode, and the journal ID goes in as sJrnl. CShort throws if a
                        ' JournalID falls outside the Short range.
                        If Not ReadSingleJrnlHdr(NRecord, CShort(dr.JournalID), bDelete) Then
                            ' bTaskCompleted is True here only when ReadSingleJrnlHdr found no
                            ' record at or after the journal's starting key.
                            If bTaskCompleted Then
                                AppFunctions.AddLineToLog("Error processing missing journal number: " & dr.JournalName)
                            Else
                                AppFunctions.AddLineToLog("Error processing journal number: " & dr.JournalName)
                            End If
                            bRV = False
                        End If
                    End If
                Next
            End If
        End If
        Return bRV
    End Function

    ''' <summary>
    ''' Returns True only after its mode finishes and SetLastUpdateTime has run. It returns False
    ''' when the table is not set to be mirrored, when no matching record exists, when the record's
    ''' journal is not mirrored, or when any exception is caught. Exceptions are logged and notified
    ''' here rather than rethrown, and the Finally block releases the file handle and both adapters.
    ''' </summary>
    Private Function ReadSingleJrnlHdr(ByVal iRecNum As Integer,
                                 Optional ByVal sJrnl As Short = 0,
                                Optional ByVal bDelete As Boolean = False _
                                       ) As Boolean
        Dim sProcName As String = "Mirror Journal Data"
        Dim sStatus As String
        Dim iGetStatus As Short
        Dim iRowStatus As Short

        Dim aldTAHdr As New JrnlDataSetTableAdapters.JrnlHdrTableAdapter
        aldTAHdr.Connection.ConnectionString = MirrorDBConnectString
        Dim aldTADD As New JrnlDataSetTableAdapters.JrnlHdrDirectDepositDataTableAdapter
        aldTADD.Connection.ConnectionString = MirrorDBConnectString

        Dim aldbtf As New Btrieve
        Dim aldJH As New JrnlHdr
        Dim aldbts As New PublicDefinitions.BtrieveStatus

        Dim aldRow As JrnlDataSet.JrnlHdrRow

        Dim dt As JrnlDataSet.JrnlHdrDataTable

        Dim aStatus As Short = 0
        Dim sFN As String = String.Empty
        Dim iUpdateCount As Integer = 0
        Dim iBatchCount As Integer = 0
        Dim sTableName As String = AppTableName.msJrnlHdr
        Dim iKeyNum As Short = 0
        Dim iRetryCount As Integer = 0
        Dim i As Integer = 0

        Dim sIndexName As String = String.Empty
        Dim iFuturePeriod As Short

        iCurrentRecNum = iRecNum
        ' Cleared on every call so that a True left over from an earlier journal is not read by
        ' ReadJrnlHdr as this journal's result.
        bTaskCompleted = False

        ' This check runs before the Try block, so when it returns False no file has been opened
        ' and the Finally block does not run.
        If Not AppFunctions.UpdateMirroredFile(sTableName) Then Return False

        sFN = AppFunctions.BuildFullFilename(sTableName)

        Try

            ' A failed open sets aldbtf to Nothing before throwing. The Finally block then skips
            ' btClose, and the outer Catch turns the exception into a False result.
            aStatus = aldbtf.btOpen(sFN, -2)
            If aStatus <> aldbts.OK Then
                aldbtf = Nothing
                AppFunctions.AddLineToLog("Unable to open database file: " & sTableName & " Error: " & aStatus)
                Throw New Exception("Unable to open database file: " & sTableName & " Error: " & aStatus)
            End If
            ' aldJH is tied to the handle's ThreadIndex. From then on its fields (JournalID,
            ' TrxDate, NRecord and so on) are read after each btGet call without any separate
            ' transfer, so they reflect the record the handle last fetched.
            aldJH.Initialize(aldbtf.ThreadIndex)

            'journal zero is all journals

            If iRecNum = -1 Then
                ' For the full load, the key is built from the journal number, App_DataStart and a
                ' null-character segment. The greater-or-equal read on key 7 then positions on the
                ' first record at or after that key, which the -1 case below starts from.
                aldbtf.SetKeyInt32(sJrnl, 0)
                aldbtf.SetKeyInt16(App_DataStart, 2)  'data start
                aldbtf.SetKeyString(App_Null_Character, 1, 4)
                aStatus = aldbtf.btGetGreaterThanOrEqual(7, 0)
                ' EndOfFile means nothing lies at or beyond the key, so this journal has no
                ' records to load. The Finally block still runs after this Return.
                If aStatus = aldbts.EndOfFile Then
                    bTaskCompleted = True
                    aStatus = aldbtf.btClose()
                    aldJH = Nothing
                    Return False
                Else
                    If aStatus <> aldbts.OK Then
                        AppFunctions.AddLineToLog("Unable to read first transaction of JrnlHdr error: " & aStatus)
                        Throw New Exception("Unable to read first transaction of JrnlHdr error: " & aStatus)
                    End If
                End If

            ElseIf iRecNum <> -2 Then

                If iRecNum = 0 Then
                    Return False
                Else
                    aldbtf.SetKeyInt32(iRecNum, 0)
                    ' The lookup key number depends on App_DatVersionNumber: version 13.0 or later
                    ' uses key 1 and older versions use key 5. Both are searched with the Int32
                    ' record number set at offset 0.
                    If App_DatVersionNumber >= 13.0 Then
                        iKeyNum = 1
                    Else
                        iKeyNum = 5
                    End If

                    AppFunctions.AddLineToLog("Reading journal with a record number of " & iRecNum)
                    Dim iTryCount As Integer = 1
                    ' Only KeyValueNotFound repeats the lookup. Each repeat waits two seconds and
                    ' then reopens the file, rebinds aldJH and resets the key. When the record
                    ' never appears, iTryCount runs from 1 to 10: nine lookups and nine sleeps
                    ' (about 18 seconds), and the last status is still KeyValueNotFound, so the
                    ' check after the loop throws.
                    Do While iTryCount < 10
                        iGetStatus = aldbtf.btGetEqual(iKeyNum, 0)
                        If iGetStatus <> aldbts.KeyValueNotFound Then
                            Exit Do
                        End If
                        iTryCount += 1
                        AppFunctions.AddLineToLog("Repeating attempt to read journal with a record number of nRecord: " & iRecNum & " Try number: " & iTryCount)
                        System.Threading.Thread.Sleep(2000)
                        aStatus = aldbtf.btClose()
                        aldbtf = Nothing
                        aldJH = Nothing
                        aldbtf = New Btrieve
                        aldJH = New JrnlHdr

                        aStatus = aldbtf.btOpen(sFN, -2)
                        If aStatus <> aldbts.OK Then
                            aldbtf = Nothing
                            AppFunctions.AddLineToLog("Unable to open database file: " & sTableName & " Error: " & aStatus)
                            Throw New Exception("Unable to open database file: " & sTableName & " Error: " & aStatus)
                        End If
                        aldJH.Initialize(aldbtf.ThreadIndex)
                        aldbtf.SetKeyInt32(iRecNum, 0)
                    Loop

                    ' Any status other than OK, including an error that ended the retry loop
                    ' early, becomes an exception and produces a False result.
                    If iGetStatus <> aldbts.OK Then
                        AppFunctions.AddLineToLog("Error Getting jrnlHdr for nRecord: " & iRecNum & " btError: " & iGetStatus)
                        Throw New Exception("Error getting data for nRecord: " & iRecNum & " btError: " & iGetStatus)
                    End If
                    ' Confirms that the record's own journal is flagged Mirror before anything is
                    ' written. A record from an unmirrored journal is logged and skipped with a
                    ' False result.
                    Dim aldDTJrnl As New JrnlDataSetTableAdapters.DataToMirrorJournalsTableAdapter
                    aldDTJrnl.Connection.ConnectionString = MirrorDBConnectString
                    Dim dtJrnl As JrnlDataSet.DataToMirrorJournalsDataTable = aldDTJrnl.GetJournalOptions
                    Dim bMissing As Boolean = True
                    For Each rowJournal As JrnlDataSet.DataToMirrorJournalsRow In dtJrnl.Rows
                        If (aldJH.JournalID = CShort(rowJournal.JournalID)) And (rowJournal.Mirror) Then
                            bMissing = False
                            Exit For
                        End If
                    Next
                    If bMissing Then
                        AppFunctions.AddLineToLog("Journal Number : " & aldJH.JournalID & " is not part of current mirror job.")
                        Return False
                    End If
                End If
            End If
            ' A fresh DataTable is made for every call, so rows never carry over between journals.
            dt = New JrnlDataSet.JrnlHdrDataTable
            Dim dtDD As New JrnlDataSet.JrnlHdrDirectDepositDataDataTable

            Select Case iRecNum
                Case -2
                    ' The module fields are rebuilt here. The table is filled with the mirror rows
                    ' that FillByJHdr_JID_nCDateM30 returns for journal sJrnl and today's date,
                    ' and these rows are the reference set for the comparison below.
                    dsJrnl = New JrnlDataSet
                    taJrnlHdr = New JrnlDataSetTableAdapters.JrnlHdrTableAdapter
                    taJrnlHdr.Connection.ConnectionString = MirrorDBConnectString
                    dtJrnlHdr = dsJrnl.JrnlHdr
                    taJrnlHdr.FillByJHdr_JID_nCDateM30(dtJrnlHdr, sJrnl, Today)

                    If AppSettings.App_Debug_On Then
                        AppFunctions.AddLineToLog("TA Filled ")
                    End If
                    If AppSettings.App_Debug_On Then
                        AppFunctions.AddLineToLog("adpt.JHdr_JID_nCDateM30(" & sJrnl.ToString & ") DataTable Row Count: " & dtJrnlHdr.Rows.Count.ToString)
                    End If
                    ' ok at this point I have a data table of rows that have a current date and has journal equal sJrnl
                    'with this table - loop for each row they have in JrnlHdr file
                    'determine if row exist - if not - delete rows
                    'if it exist - if date is newer than rows in table - then add to update table.
                    Dim aldTARow As New JrnlDataSetTableAdapters.JrnlRowTableAdapter
                    aldTARow.Connection.ConnectionString = MirrorDBConnectString

                    StatusReporter.AddLineToGUI("Mirror Journal Rows for journal number: " & CShort(sJrnl))
                    Application.DoEvents()
                    ' Each stored mirror row is looked up in the source file by NRecord.
                    ' KeyValueNotFound deletes its header, direct-deposit and journal-row mirrors.
                    ' OK updates the row only when the source LastUpdateCounter is higher and
                    ' TrxDate is not before gdtMirrorCCYSDate; for example, stored 5 against
                    ' source 7 is updated, while 7 against 7 is left alone. Any other status is
                    ' ignored.
                    For Each aldRowT As JrnlDataSet.JrnlHdrRow In dtJrnlHdr.Rows
                        ' DoEvents keeps the window responsive during what can be a long loop.
                        Application.DoEvents()
                        aldbtf.SetKeyInt32(aldRowT.NRecord, 0)
                        If App_DatVersionNumber >= 13.0 Then
                            iKeyNum = 1
                        Else
                            iKeyNum = 5
                        End If
                        iRowStatus = aldbtf.btGetEqual(iKeyNum, 0)

                        Select Case iRowStatus
                            Case aldbts.KeyValueNotFound
                                AppFunctions.AddLineToLog("deleting missing row nRecord: " & aldRowT.NRecord)
                                taJrnlHdr.DeleteJrnlHdrByNRecord(aldRowT.NRecord)
                                aldTADD.DeleteJrnlHdrDirDepByNRecord(aldRowT.NRecord)
                                aldTARow.DeleteJrnlRowByNRecord(aldRowT.NRecord)
                            Case aldbts.OK
                                If aldRowT.LastUpdateCounter < aldJH.LastUpdateCounter Then
                                    If aldJH.TrxDate >= AppSettings.gdtMirrorCCYSDate Then
                                        Call UpdateJrnl(False, aldJH, taJrnlHdr)
                                        Call UpdateDD(False, aldJH, dtDD)
                                        Call JournalMirror.MirrorJournal(aldRowT.NRecord)
                                    End If
                                End If
                        End Select
                    Next

                    ' When bDelete is True, only the deletions and updates above run, and the scan
                    ' for records missing from the mirror is skipped.
                    If Not bDelete Then
                        ' now loop through journal file - and add anything that's not exist at all or is newer than CCYS date into this table
                        Dim aldAdptPeriods As New ds_4MirroredData2TableAdapters.PeriodsTableAdapter
                        aldAdptPeriods.Connection.ConnectionString = MirrorDBConnectString
                        ' The scan starts one period before the period containing today, but never
                        ' earlier than App_DataStart. If GetPeriod returned 20 it would start at
                        ' 19, and if that result fell below App_DataStart the start would be
                        ' raised to App_DataStart. CShort throws if GetPeriod's result does not
                        ' fit a Short.
                        iFuturePeriod = CShort(CShort(aldAdptPeriods.GetPeriod(Today)) - 1)
                        If iFuturePeriod < App_DataStart Then iFuturePeriod = App_DataStart
                        aldbtf.SetKeyInt32(sJrnl, 0)  'Journal number
                        aldbtf.SetKeyInt16(iFuturePeriod, 2) 'period
                        aldbtf.SetKeyString(App_Null_Character, 1, 4)
                        aStatus = aldbtf.btGetGreaterThanOrEqual(7, 0)

                        ' EndOfFile at this point returns False and skips SetLastUpdateTime, even
                        ' though the deletions and updates above have already been written.
                        If aStatus = aldbts.EndOfFile Then
                            bTaskCompleted = True
                            aStatus = aldbtf.btClose()
                            aldJH = Nothing
                            Return False
                        Else
                            If aStatus <> aldbts.OK Then
                                AppFunctions.AddLineToLog("Unable to read first transaction of JrnlHdr error: " & aStatus)
                                Throw New Exception("Unable to read first transaction of JrnlHdr error: " & aStatus)
                            End If
                        End If

                        Dim iNewCount As Integer = 0
                        ' The scan continues until any status other than OK. A record is inserted
                        ' only when it belongs to sJrnl, its TrxDate is after today minus 30 days
                        ' and not before gdtMirrorCCYSDate, and its NRecord is not in the stored
                        ' set. iNewCount counts every record that passes the date tests, including
                        ' those already present, so it can exceed the number inserted.
                        Do While aStatus = aldbts.OK
                            If aldJH.JournalID = sJrnl Then  'only add this journal in this case
                                If aldJH.TrxDate > Today.AddDays(-30) Then
                                    If aldJH.TrxDate >= AppSettings.gdtMirrorCCYSDate Then
                                        iNewCount += 1
                                        Dim foundRows() As JrnlDataSet.JrnlHdrRow
                                        ' Select searches the in-memory table filled above, not
                                        ' the database, so rows inserted during this scan are not
                                        ' found by it.
                                        foundRows = CType(dtJrnlHdr.Select("NRecord = " & aldJH.NRecord), JrnlDataSet.JrnlHdrRow())
                                        If foundRows.GetLength(0) = 0 Then
                                            Call UpdateJrnl(True, aldJH, taJrnlHdr)
                                            Call UpdateDD(True, aldJH, dtDD)
                                            Call JournalMirror.MirrorJournal(aldJH.NRecord)
                                        End If
                                    End If
                                End If
                            End If
                            aStatus = aldbtf.btGetNext(7, 0)
                        Loop

                        If AppSettings.App_Debug_On Then
                            AppFunctions.AddLineToLog("TA Filled ")
                        End If
                        If AppSettings.App_Debug_On Then
                            AppFunctions.AddLineToLog("Checking for rows newer than CCYSDate for: " & sJrnl.ToString & " Added: " & iNewCount.ToString)
                        End If
                    End If
                    ' The shared adapter is closed and released at the end of the -2 branch.
                    taJrnlHdr.Connection.Close()
                    taJrnlHdr = Nothing
                ' The file is already positioned by the read at the top of the method. Matching
                ' records are collected in dt and written with SqlBulkCopy every 1000 rows and at
                ' end-of-file.
                Case -1
                    'This case loops through the jrnlHdr file for the current jrnl and adds them to the update array
                    Try

                        StatusReporter.AddLineToGUI("Mirror Journal Header")
                        StatusReporter.AddLineToGUI("Mirror Journal Rows for journal number: " & CShort(sJrnl))
                        Application.DoEvents()
                        ' i counts rows in blocks of 100, and each full block advances the bar
                        ' value in iRetryCount, which wraps from 100 back to 1. After 250 rows the
                        ' bar shows 2; after 9,900 it shows 99, and the next 100 rows bring it
                        ' back to 1.
                        StatusReporter.SetProgress(100)
                        Do While aStatus = aldbts.OK
                            Application.DoEvents()
                            If aldJH.JournalID = sJrnl Then
                                If aldJH.TrxDate >= AppSettings.gdtMirrorCCYSDate Then
                                    'check for the number of this journal that are in jrnlHdr file
                                    aldRow = dt.NewJrnlHdrRow
                                    ' String.Empty is passed, so Timestamp_AT is left empty for
                                    ' bulk-loaded rows.
                                    UpdateJrnlFromDataClass(aldRow, aldJH, String.Empty)
                                    dt.Rows.Add(aldRow)
                                    iUpdateCount += 1
                                    iBatchCount += 1
                                    i += 1
                                    If i >= 100 Then
                                        i = 0
                                        iRetryCount += 1
                                        If iRetryCount >= 100 Then
                                            iRetryCount = 1
                                        End If
                                        StatusReporter.SetProgressBarValue(iRetryCount)
                                    End If
                                    ' Direct-deposit rows are collected only for journal 0 when
                                    ' bJournalDocumentImages is set, four rows for each header.
                                    If bJournalDocumentImages Then
                                        If sJrnl = 0 Then
                                            UpdateDirectDepositArray(dtDD, aldJH)
                                        End If
                                    End If
                                End If
                            End If
                            'end check for the number of this journal that are in jrnlHdr file

                            aStatus = aldbtf.btGetNext(7, 0)
                            ' The flush test runs after btGetNext, so aStatus already describes
                            ' the next record. With 2,500 matching records, flushes happen at 1000
                            ' and 2000 rows and the last 500 are written at end-of-file. If the
                            ' read returns an error below the batch size, the loop ends without a
                            ' flush and the pending rows are not written.
                            If aStatus = aldbts.EndOfFile Or iBatchCount >= 1000 Then
                                StatusReporter.AddLineToGUI("Updating JrnlHdr Table ")
                                iBatchCount = 0
                                Dim conn As SqlConnection
                                conn = New SqlConnection(MirrorDBConnectString)
                                conn.Open()
                                Dim bulkCopy As New SqlBulkCopy(conn)

                                ' Columns are mapped by name, so every column of the DataTable
                                ' must exist with the same name in dbo.JrnlHdr. SqlBulkCopy
                                ' rejects a mapping that matches no destination column.
                                bulkCopy.DestinationTableName = "dbo.JrnlHdr"
                                For Each dc As System.Data.DataColumn In dt.Columns
                                    sIndexName = dc.ColumnName
                                    bulkCopy.ColumnMappings.Add(sIndexName, sIndexName)
                                Next
                                ' BatchSize makes each WriteToServer call send its rows in groups
                                ' of 500, and the timeout is 120 seconds.
                                bulkCopy.BatchSize = 500
                                bulkCopy.BulkCopyTimeout = 120

                                Try
                                    ' A header write failure closes the copy and the connection
                                    ' and then throws. The exception is rethrown at the end of the
                                    ' branch and becomes False in the outer Catch, while rows from
                                    ' earlier flushes stay in the table.
                                    bulkCopy.WriteToServer(dt)
                                Catch ex As Exception
                                    sStatus = "Table Update Error on: " & dt.Count & " Error: " & ex.Message
                                    AppFunctions.AddLineToLog(App_MirrorFileAccessError & sStatus)
                                    bulkCopy.Close()
                                    conn.Close()
                                    Throw New Exception(sStatus)
                                End Try
                                ' Close the connection.
                                If aStatus <> aldbts.EndOfFile Then dt.Clear()
                                bulkCopy.Close()

                                ' A new copy object is used for the direct-deposit table on the
                                ' same open connection, with its own mappings.
                                bulkCopy = New SqlBulkCopy(conn)

                                If bJournalDocumentImages Then
                                    If sJrnl = 0 Then

                                        bulkCopy.ColumnMappings.Clear()
                                        bulkCopy.DestinationTableName = "dbo.JrnlHdrDirectDeposit"
                                        For Each dc As System.Data.DataColumn In dtDD.Columns
                                            sIndexName = dc.ColumnName
                                            bulkCopy.ColumnMappings.Add(sIndexName, sIndexName)
                                        Next
                                        bulkCopy.BatchSize = 1000
                                        Try
                                            ' Unlike a header failure, a direct-deposit failure is
                                            ' logged and notified but does not stop the load.
                                            bulkCopy.WriteToServer(dtDD)
                                        Catch ex As Exception
                                            Dim sStack As String
                                            sStack = "Table Update for Jrnl DD Error: " & ex.Message
                                            AppFunctions.AddLineToLog(App_MirrorFileAccessError & sStack)
                                            LogWriter.WriteLogAndNotify(sProcName, "error writing to jrnlHdrDirect Deposit Data table Message: " & ex.Message, False, String.Empty, "jrnlHdrDirectDepositData")
                                        End Try

                                    End If
                                End If
                                ' dtDD is cleared together with dt, so each flush writes only the
                                ' direct-deposit rows that belong to the headers in the same
                                ' batch.
                                If aStatus <> aldbts.EndOfFile Then dtDD.Clear()
                                bulkCopy.Close()
                                conn.Close()
                                StatusReporter.AddLineToGUI("Mirror Journal Rows for journal number: " & CShort(sJrnl))
                            End If
                        Loop
                        ' Every status other than OK ends the loop. Only EndOfFile is a normal
                        ' finish, and any other status is raised as an error.
                        If aStatus <> aldbts.EndOfFile Then
                            Throw New Exception("Unable to read next transaction of JrnlHdr error: " & aStatus)
                        End If
                    Catch e As Exception
                        AppFunctions.AddLineToLog("Mirror Journal Header - error updating table for journal: " & sJrnl & " Error: " & e.Message)
                        Throw New Exception("Mirror Journal Header - error updating table for journal: " & sJrnl & " Error: " & e.Message)
                    End Try
                    'journal counts on all journals is recorded in table
                    aldTAHdr.SetLastAT_TS4NRecs()
                    AppFunctions.AddLineToLog("Journal Header File: " & iUpdateCount & " journal rows for journal number: " & sJrnl)
                    StatusReporter.ClearProgressBar()
                ' At this point aldJH holds the record found by the equal-key lookup above, and it
                ' is upserted into the mirror.
                Case Else
                    'iRecNum was not 0, -1, or -2.

                    Try

                        ' If this call throws, dt is still the empty table created above, so the
                        ' Catch can still make a new row for it.
                        dt = aldTAHdr.GetJrnlHdrByNRecord(aldJH.NRecord)
                        If dt.Rows.Count = 0 Then 'record did not exist
                            aldRow = dt.NewJrnlHdrRow
                        Else
                            aldRow = CType(dt.Rows(0), JrnlDataSet.JrnlHdrRow)
                        End If
                    Catch e As Exception
                        AppFunctions.AddLineToLog("Error setting up aldRow in JrnlHdr.vb, error: " & e.Message)
                        aldRow = dt.NewJrnlHdrRow
                    End Try

                    Try
                        'populate with data from data class
                        UpdateJrnlFromDataClass(aldRow, aldJH, CStr(AuditTrailSync.LastLoggedAt))
                    Catch e As Exception
                        AppFunctions.AddLineToLog("The aldjh.nRecord: " & aldJH.NRecord & " line: " & e.Message)
                    End Try

                    Try
                        ' Only a new row is added. An existing row was changed in place, so the
                        ' adapter's Update issues an UPDATE for it and an INSERT for an added row.
                        If dt.Rows.Count = 0 Then dt.Rows.Add(aldRow)
                    Catch e As Exception
                        AppFunctions.AddLineToLog("Error setting up dt.Rows.Count in Routines_JournalLog.vb, error: " & e.Message)
                        Throw New Exception("error in dt.rows.count " & e.Message)
                    End Try

                    'update table
                    Try
                        aldTAHdr.Update(dt)
                    Catch e As Exception
                        AppFunctions.AddLineToLog("Error in Update in Routines_JournalLog.vb, error: " & e.Message)
                        Throw New Exception("error in Update " & e.Message)
                    End Try

                    If bJournalDocumentImages Then
                        'save off DD in file JrnlHdrDirectDepositData
                        If (aldJH.JournalID = 0) Then  'only insert for Jrnl from 0 stack
                            Try
                                ' Direct-deposit rows are replaced, not merged: the old rows for
                                ' this record are deleted and the four slots are inserted again.
                                aldTADD.DeleteJrnlHdrDirDepByNRecord(iRecNum)
                                Call UpdateDirectDepositArray(dtDD, aldJH)
                                aldTADD.Update(dtDD)
                            Catch e As Exception
                                AppFunctions.AddLineToLog("Error in Updating DD in Routines_JournalLog.vb, error: " & iRecNum & " Error: " & e.Message)
                                Throw New Exception("Error in Updating DD in Routines_JournalLog.vb, error: " & iRecNum & " Error: " & e.Message)
                            End Try
                        End If
                    End If
            End Select

            ' The last update time for the table is recorded only on the success path.
            AppFunctions.SetLastUpdateTime(sTableName)
            Return True
        Catch ex As Exception
            ' Every exception from the branches above ends here, so callers see only True or
            ' False.
            LogWriter.WriteLogAndNotify(sProcName, "Error mirroring journal header: " & ex.Message, False, String.Empty, ex.ToString())
            Return False
        Finally

            ' aldbtf is Nothing after a failed open, so btClose is called only on a handle that
            ' was opened.
            If aldbtf IsNot Nothing Then
                aStatus = aldbtf.btClose()
            End If
            aldbtf = Nothing
            aldJH = Nothing
            aldTAHdr.Connection.Close()
            aldTAHdr = Nothing
            aldTADD.Connection.Close()
            aldTADD = Nothing
            ' A garbage collection is forced after each record or journal pass.
            GC.Collect()
            StatusReporter.AddLineToGUI(String.Empty)
        End Try
    End Function

    ''' <summary>
    ''' Appends four rows, Index 1 to 4, one for each direct-deposit slot of the header. The table
    ''' is not cleared first, so rows build up across calls. After an adapter Update, saved rows
    ''' become unchanged and are not inserted again.
    ''' </summary>
    Private Sub UpdateDirectDepositArray(ByVal aldJHDD As JrnlDataSet.JrnlHdrDirectDepositDataDataTable,
                                               ByVal aldDC As JrnlHdr)
        Dim aldDD As JrnlDataSet.JrnlHdrDirectDepositDataRow
        Dim j As Short = 1
        ' The loop tests its condition at the bottom, so the body runs for j = 1, 2, 3 and 4 and
        ' stops when j becomes 5.
        Do
            aldDD = aldJHDD.NewJrnlHdrDirectDepositDataRow
            aldDD.NRecord = aldDC.NRecord
            aldDD.Index = j
            aldDD.AccountNumber = aldDC.DirDepAccountNumber(j)
            aldDD.AllocationMethod = aldDC.DirDepAllocationMethod(j)
            aldDD.Amount = aldDC.DirDepAmount(j)
            aldDD.AmtPctToDistribute = aldDC.DirDepAmtPctToDistribute(j)
            aldDD.GUID = aldDC.DirDepGUID(j)
            aldDD.IsLocked = aldDC.DirDepIsLocked(j)
            aldDD.RoutingNumber = aldDC.DirDepRoutingNumber(j)
            aldDD.TransactionCode = aldDC.DirDepTransactionCode(j)
            aldJHDD.Rows.Add(aldDD)
            j += 1S
        Loop While j <= 4
    End Sub

    ''' <summary>
    ''' With bNew True this inserts a new mirror header. With bNew False it loads the stored row by
    ''' NRecord and updates it. When no row is stored, Rows(0) throws outside the Try blocks, and
    ''' the exception reaches the caller's handler. Errors in copying, adding or saving are only
    ''' logged, so the caller goes on to UpdateDD and MirrorJournal even when the header was not
    ''' saved.
    ''' </summary>
    Private Sub UpdateJrnl(ByVal bNew As Boolean,
                        ByRef aldJH As JrnlHdr,
                       ByRef aldTABalH As JrnlDataSetTableAdapters.JrnlHdrTableAdapter)

        'typical entry point
        Dim dt As New JrnlDataSet.JrnlHdrDataTable
        Dim aldRow As JrnlDataSet.JrnlHdrRow
        ' The format string writes the current time as hour:minute_second_month:day:year into
        ' Timestamp_AT.
        Dim sNow As String = "HH:mm_ss_MM:dd:yyyy"
        Dim sTS As String
        Dim msg As String
        Dim sNow1 As Date = Now
        sTS = sNow1.ToString(sNow)
        If bNew Then
            msg = "Mirror header, inserting new"
            aldRow = dt.NewJrnlHdrRow
        Else
            msg = "Mirror header, updating existing"
            dt = aldTABalH.GetJrnlHdrByNRecord(aldJH.NRecord)
            aldRow = CType(dt.Rows(0), JrnlDataSet.JrnlHdrRow)
        End If

        AppFunctions.AddLineToLog(msg & " Journal record: " & aldJH.NRecord)

        Try
            UpdateJrnlFromDataClass(aldRow, aldJH, sTS)
        Catch e As Exception
            AppFunctions.AddLineToLog("The aldjh.nRecord: " & aldJH.NRecord & " line: " & e.Message)
        End Try
        Try
            If bNew Then dt.Rows.Add(aldRow)
        Catch e As Exception
            AppFunctions.AddLineToLog("Error creating dt.rows.add in Mirror Journal Header error: " & e.Message)
        End Try
        Try
            aldTABalH.Update(dt)
        Catch e As Exception
            AppFunctions.AddLineToLog("Error Updating dataTable adapter in Mirror Journal Header error: " & e.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when bJournalDocumentImages is set and the header belongs to journal 0. It deletes
    ''' the stored direct-deposit rows for the record and writes the rows UpdateDirectDepositArray
    ''' appends, and bNew changes only the log text. Exceptions are not caught here.
    ''' </summary>
    Private Sub UpdateDD(ByVal bNew As Boolean,
                        ByRef aldJH As JrnlHdr,
                       ByRef dtDD As JrnlDataSet.JrnlHdrDirectDepositDataDataTable)
        'typical entry point
        If bJournalDocumentImages And aldJH.JournalID = 0 Then
            Dim aldTADD As New JrnlDataSetTableAdapters.JrnlHdrDirectDepositDataTableAdapter
            aldTADD.Connection.ConnectionString = MirrorDBConnectString
            Dim msg As String
            If bNew Then
                msg = "Mirror header, inserting new"
            Else
                msg = "Mirror header, updating existing"
            End If
            AppFunctions.AddLineToLog(msg & " jrnlHdrDirectDeposit Record: " & aldJH.NRecord)
            aldTADD.DeleteJrnlHdrDirDepByNRecord(aldJH.NRecord)
            UpdateDirectDepositArray(dtDD, aldJH)
            aldTADD.Update(dtDD)
            aldTADD.Connection.Close()
            aldTADD = Nothing
            GC.Collect()
        End If
    End Sub

    ''' <summary>
    ''' Copies each header field from aldDC into the row. sTS goes to Timestamp_AT and defaults to
    ''' an empty string.
    ''' </summary>
    Private Sub UpdateJrnlFromDataClass(ByVal aldR As JrnlDataSet.JrnlHdrRow, ByVal aldDC As JrnlHdr, Optional ByVal sTS As String = "")
        With aldDC
            aldR.AccountDescription = .AccountDescription
            aldR.Address1 = .Address1
            aldR.Address2 = .Address2
            aldR.Amount = .Amount
            aldR.AmountPaid = .AmountPaid
            aldR.AppName = .AppName
            aldR.BeginningBalance = .BeginningBalance
            aldR.CCAddress1 = .CCAddress1
            aldR.CCAddress2 = .CCAddress2
            aldR.CCAmountAuthorized = .CCAmountAuthorized
            aldR.AppName = .AppName
            aldR.CCAuthorization = .CCAuthorization
            aldR.CCAuthStatus = .CCAuthStatus
            aldR.CCCity = .CCCity
            aldR.CCComment = .CCComment
            aldR.CCCountry = .CCCountry
            aldR.CCEncryptedCard = .CCEncryptedCard
            aldR.CCExpirationDate = .CCExpirationDate
            aldR.CCState = .CCState
            aldR.CcStoredAcctRef = .CcStoredAcctRef
            aldR.CCZipcode = .CCZipcode
            aldR.CCName = .CCName
            aldR.City = .City
            aldR.CloseOrder = .CloseOrder
            aldR.Country = .Country
            aldR.CreditCardMaskedNbr = .CreditCardMaskedNbr
            aldR.CustomerInvoiceNo = .CustomerInvoiceNo
            aldR.CustomerSONo = .CustomerSONo
            aldR.DateCleared = .DateCleared
            aldR.DateDue = .DateDue
            aldR.DateSent = .DateSent
            aldR.DepositDate = .DepositDate
            aldR.DepositTicketId = .DepositTicketID
            aldR.Description = .Description
            aldR.DirDepCmpnyAcctNumb = .DirDepCmpnyAcctNumb
            aldR.DirDepCmpnyRtngNumb = .DirDepCmpnyRtngNumb
            aldR.DirectDepositCheck = .DirectDepositCheck
            aldR.DiscountAmount = .DiscountAmount
            aldR.DiscountDate = .DiscountDate
            ' CByte narrows these values into byte columns and raises an OverflowException for a
            ' value outside 0–255.
            aldR.DropShip = CByte(.DropShip)
            aldR.ECApprovalType = .ECApprovalType
            aldR.ECommerceSale = .ECommerceSale
            aldR.ElectronicID = .ElectronicID
            aldR.Electronicpayment = .ElectronicPayment
            aldR.FromRegister = .FromRegister
            aldR.GoodThruDate = .GoodThruDate
            aldR.GUID = .GUID
            aldR.HasPartner = .HasPartner
            aldR.IDNumber = .IDNumber
            aldR.IsManualPayrollCheck = CByte(.IsManualPayrollCheck)
            aldR.InternalNote = .InternalNote
            aldR.JournalCode = .JournalCode
            aldR.JournalEx = .JournalEx
            aldR.JournalID = .JournalID
            aldR.JrnlTypeEx = .JrnlTypeEx
            aldR.LastUpdateCounter = .LastUpdateCounter
            aldR.MainAccountindex = .MainAccountIndex
            aldR.MemorizedID = .MemorizedID
            aldR.MemorizedRemitToIdx = .MemorizedRemitToIdx
            aldR.MemorizedShipToIdx = .MemorizedShipToIdx
            aldR.Memo = .Memo
            aldR.Name = .Name
            aldR.Note = .Note
            aldR.NotePrintsAfterItem = .NotePrintsAfterItems
            aldR.NRecord = .NRecord
            aldR.NumOrderLines = .NumOrderLines
            aldR.OrderNumber = .OrderNumber
            aldR.OtherIndex = .OtherIndex
            aldR.OtherReceipt = .OtherReceipt
            aldR.PaidOnInvoice = .PaidOnInvoice
            ' The PayLevel slots 1 to 20 map one-to-one onto twenty separate columns.
            aldR.PayLevel1 = .PayLevel(1)
            aldR.PayLevel2 = .PayLevel(2)
            aldR.PayLevel3 = .PayLevel(3)
            aldR.PayLevel4 = .PayLevel(4)
            aldR.PayLevel5 = .PayLevel(5)
            aldR.PayLevel6 = .PayLevel(6)
            aldR.PayLevel7 = .PayLevel(7)
            aldR.PayLevel8 = .PayLevel(8)
            aldR.PayLevel9 = .PayLevel(9)
            aldR.PayLevel10 = .PayLevel(10)
            aldR.PayLevel11 = .PayLevel(11)
            aldR.PayLevel12 = .PayLevel(12)
            aldR.PayLevel13 = .PayLevel(13)
            aldR.PayLevel14 = .PayLevel(14)
            aldR.PayLevel15 = .PayLevel(15)
            aldR.PayLevel16 = .PayLevel(16)
            aldR.PayLevel17 = .PayLevel(17)
            aldR.PayLevel18 = .PayLevel(18)
            aldR.PayLevel19 = .PayLevel(19)
            aldR.PayLevel20 = .PayLevel(20)
            aldR.PaymentDate = .PaymentDate
            aldR.PaymentMethod = .PaymentMethod
            aldR.PayMethod = .PayMethod
            aldR.PayPeriodEnd = .PayPeriodEnd
            aldR.Period = .Period
            aldR.Posted = .Posted
            aldR.Prepayment = .Prepayment
            aldR.PrintBeforeInvoiceReference = .PrintBeforeInvoiceReference
            aldR.PrintCheck = .PrintCheck
            aldR.ProposalAccepted = .ProposalAccepted
            aldR.PurchaseOrderNumber = .PurchaseOrderNumber
            aldR.QuoteNumber = .QuoteNumber
            aldR.ReceiptDate = .ReceiptDate
            aldR.ReceiptNum = .ReceiptNum
            aldR.RecurrenceIndex = .RecurrenceIndex
            aldR.RecurrenceRate = .RecurrenceRate
            aldR.Reference = .Reference
            aldR.ReturnAuthorization = .ReturnAuthorization
            aldR.Reversed = .Reversed
            aldR.SalesRepIndex = .SalesRepIndex
            aldR.SalesTaxCode = .SalesTaxCode
            aldR.ShipByDate = .ShipByDate
            aldR.ShipDate = .ShipDate
            aldR.ShipIndex = .ShipIndex
            aldR.ShipToAddress1 = .ShipToAddress1
            aldR.ShipToAddress2 = .ShipToAddress2
            aldR.ShipToCity = .ShipToCity
            aldR.ShipToCountry = .ShipToCountry
            aldR.ShipToState = .ShipToState
            aldR.ShipToZipcode = .ShipToZipcode
            aldR.ShipToName = .ShipToName
            aldR.ShipVia = .ShipVia
            aldR.State = .State
            aldR.StatementNote = .StatementNote
            aldR.Subindex1 = .Subindex1
            aldR.Subindex2 = .Subindex2
            aldR.SuperRecordNumber = .SuperRecordNumber
            aldR.TC_AccountNumber = .TC_AccountNbr
            aldR.TC_BankRoutingNbr = .TC_BankRoutingNbr
            aldR.TC_CheckNbr = .TC_CheckNbr
            aldR.TC_CheckType = .TC_CheckType
            aldR.TC_DLNumber = .TC_DLNumber
            aldR.TC_DLState = .TC_DLState
            aldR.TC_Email = .TC_Email
            aldR.TC_Phone = .TC_Phone
            aldR.Terms = .Terms
            aldR.Timestamp = .Timestamp
            aldR.Timestamp_AT = sTS
            aldR.TrxDate = .TrxDate
            aldR.TrxIsReadOnly = .TrxIsReadOnly
            aldR.TrxNumber = .TrxNumber
            aldR.TrxVoidedBy = .TrxVoidedBy
            aldR.UPSShipmentrecNum = .UPSShipmentRecNum
            aldR.WaitingOnBill = .WaitingOnBill
            aldR.WeeksInPayPeriod = .WeeksInPayPeriod
            aldR.Zipcode = .Zipcode
            'new fields
            If App_DatVersionNumber >= 21.0 Then
                aldR.PayMethodRecNum = .PayMethodRecNum
            End If
            If App_DatVersionNumber >= 23.0 Then
                aldR.CCRelatedTrx = .CCRelatedTrx
                aldR.CC_VANReference = .CC_VANReference
            End If
        End With
    End Sub

End Module
