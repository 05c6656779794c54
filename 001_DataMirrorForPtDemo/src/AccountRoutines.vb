Imports System.Data.SqlClient

''' <summary>
''' Mirrors the contact file (the phone, fax and e-mail contacts of customer accounts) into the
''' Contacts table: every record, or the contacts of one customer.
''' </summary>
Public Module AccountRoutines

    Dim oPublicDef As New PublicDefinitions.BtrieveStatus
    Private clearFailed As Boolean

    ''' <summary>
    ''' Errors are only logged; SyncAccounts checks clearFailed and stops before writing rows.
    ''' </summary>
    Public Sub ClearAccounts()
        Dim taContacts As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.ContactsTableAdapter
        taContacts.Connection.ConnectionString = Globals.gConnectionString
        clearFailed = False
        Try
            taContacts.ClearContacts()
        Catch ex As Exception
            clearFailed = True
            AddLineToLog("Error clearing contact table. Error: " & ex.Message)
        End Try
        taContacts.Connection.Close()
    End Sub

    Public Sub DeleteAllCustomerPhonesForCustomer(ByVal CustomerIndex As Integer)
        Dim taContacts As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.ContactsTableAdapter
        taContacts.Connection.ConnectionString = Globals.gConnectionString
        taContacts.DeleteContactsByCustomerIDX(CustomerIndex)
        taContacts.Connection.Close()
    End Sub

    ''' <summary>
    ''' Adds the contacts of one customer; the caller deletes the old ones first.
    ''' </summary>
    Public Sub ReadCustomerPhoneForCustomerID(ByVal CustomerIndex As Integer, ByVal CustomerID As String)
        AddLineToLog("Reloading contacts for Customer: " & CustomerID)
        SyncAccounts(CustomerIndex)
    End Sub

    ''' <summary>
    ''' CustomerIndex 0 reloads the whole table: it is cleared, every record is read and the rows are
    ''' bulk copied. Any other value adds the contacts whose CustomerRecord is that index.
    ''' </summary>
    Public Sub SyncAccounts(ByVal CustomerIndex As Integer)

        Dim oBtrv As New Btrieve
        Dim oContacts As New Contacts
        Dim ptNames As New PublicDefinitions.PeachtreeTableNames
        Dim tContacts As New MirroredDataDataSet.ContactsDataTable
        Dim rContacts As MirroredDataDataSet.ContactsRow
        Dim sFilename As String = ptNames.Contact
        Dim iStat As Short
        Dim iCtr As Integer = 0

        If Not (UpdateMirroredFile(sFilename)) Then Exit Sub

        iStat = oBtrv.btOpen(BuildFullFilename(sFilename), -2)

        If iStat <> oPublicDef.OK Then
            Call AddLineToLog("Error opening contact file: " & sFilename & " Error: " & iStat.ToString)
            Exit Sub
        End If

        oContacts.Initialize(oBtrv.ThreadIndex)

        iStat = oBtrv.btStepFirst(0)

        If CustomerIndex = 0 Then
            ' A first read that fails, or a failed clear, ends the reload and leaves the rows
            ' already mirrored.
            If iStat <> oPublicDef.OK AndAlso iStat <> oPublicDef.EndOfFile Then
                Call AddLineToLog("Error Reading Contact Records: " & iStat.ToString)
                oBtrv.btClose()
                Exit Sub
            End If
            ClearAccounts()
            If clearFailed Then
                oBtrv.btClose()
                Exit Sub
            End If
            Call StatusReporter.sbSetInfo("Reading " & oBtrv.NumberOfRecords & " Contact records. ")
            Call StatusReporter.sbSetProgressBarMax(oBtrv.NumberOfRecords - 1)
        End If

        While iStat = oPublicDef.OK

            If CustomerIndex = 0 OrElse oContacts.CustomerRecord = CustomerIndex Then

                rContacts = tContacts.NewContactsRow

                With oContacts
                    rContacts.RecordNumber = .RecordNumber
                    rContacts.LastName = .LastName
                    rContacts.FirstName = .FirstName
                    rContacts.MiddleInitial = .MiddleInitial
                    rContacts.Prefix = .Prefix
                    rContacts.Suffix = .Suffix
                    rContacts.Gender = .Gender
                    rContacts.CompanyName = .CompanyName
                    rContacts.Title = .Title
                    rContacts.Telephone1 = .Telephone1
                    rContacts.Telephone2 = .Telephone2
                    rContacts.Fax = .Fax
                    rContacts.Email = .Email
                    rContacts.AddressRecordNumber = .AddressRecordNumber
                    rContacts.CustomerRecord = .CustomerRecord
                    rContacts.GUID = .GUID
                    rContacts.IsDefaultShipTo = .IsDefaultShipTo
                    rContacts.IsPrimaryContact = .IsPrimaryContact
                    rContacts.LastUpdateCounter = .LastUpdateCounter
                    rContacts.Notes = .Notes
                    rContacts.NameToUseOnForms = .NameToUseOnForms
                End With

                tContacts.Rows.Add(rContacts)

            End If

            If CustomerIndex = 0 Then Call StatusReporter.sbIncrementProgressBar(iCtr)
            iCtr += 1

            iStat = oBtrv.btStepNext(0)

        End While

        If iStat <> oPublicDef.EndOfFile Then Call AddLineToLog("Error Reading Contact Records: " & iStat.ToString)

        oBtrv.btClose()

        Try
            If CustomerIndex = 0 Then

                Using bcContacts As New SqlBulkCopy(Globals.gConnectionString)
                    bcContacts.DestinationTableName = tContacts.TableName
                    For Each col As DataColumn In tContacts.Columns
                        bcContacts.ColumnMappings.Add(col.ColumnName, col.ColumnName)
                    Next col
                    bcContacts.BulkCopyTimeout = 120
                    bcContacts.WriteToServer(tContacts)
                End Using

                Call StatusReporter.sbClearProgressBar()
                Call StatusReporter.sbSetInfo(String.Empty)

            Else
                Dim taContacts As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.ContactsTableAdapter
                taContacts.Connection.ConnectionString = Globals.gConnectionString
                taContacts.Update(tContacts)
                taContacts.Connection.Close()
            End If
        Catch ex As Exception
            Call AddLineToLog("Error saving contacts: " & ex.Message)
        End Try

    End Sub

End Module
