''' <summary>
''' Runs per-file import, export and sync routines for the files listed in the mirrored-data
''' DataToMirror table. SyncMirroredFiles runs every listed file's routine inside its own error
''' handler, records a last update time per file, and leaves the loaded rows in the shared
''' FilesToMirror. RefreshMirroredReaders later walks FilesToMirror to re-run three readers, so it
''' needs SyncMirroredFiles to have run first. MirrorModifiedFiles queries the rows again, runs a
''' routine only when BuildTimestampKey shows a file modified since its last update, and saves the
''' advanced times through the table adapter. The first two routines set g_blnUpdateInProgress and
''' force g_intUpdateSpeed to 3 while running, then restore the saved speed; several routines are
''' bracketed by SqlTableHelper.SetStatusFlag calls that raise flags before and lower them after.
''' </summary>
Friend Module MirrorSyncModule

	''' <summary>
	''' Each row from GetFilesToMirror is matched by its normalized file name to one routine. On
	''' success the routine's g_blnUpdate flag, where it has one, is cleared, and SetLastUpdateTime
	''' records the file's key. Rows are processed in the order the adapter returns them, so a
	''' routine that depends on another file's data sees it only if that file came earlier in the
	''' list.
	''' </summary>
	Friend Sub SyncMirroredFiles()

		'Updates the database for every record in every mirrored file regardless of WriteDate

		Dim strProcedure As String = StringLookup.GetString(676684727)
		' Despite its global-style name this is a local. It captures the speed at entry so the
		' outer Catch restores a real value even when the failure happens before the reassignment
		' below.
		Dim g_intPrevUpdateSpeed As Int16 = g_intUpdateSpeed

		Try

			Dim DataMirrorDA As New MirroredDataDataSetTableAdapters.DataToMirrorTableAdapter
			' The adapter must point at the mirrored-data database before GetFilesToMirror runs,
			' because the default connection string from the dataset designer is replaced here.
			DataMirrorDA.Connection.ConnectionString = g_MirroredDataDBConnStr

			' The in-progress flag and update speed are restored at the end of the Try block, or in
			' the Catch block when a step outside the per-file handlers fails.
			g_blnUpdateInProgress = True

			g_intPrevUpdateSpeed = g_intUpdateSpeed
			g_intUpdateSpeed = 3
			' Lets queued window messages be processed before the long loop begins, so the
			' application stays responsive after the flag and speed change.
			Application.DoEvents()

			' Assigned to the shared FilesToMirror rather than a local, so RefreshMirroredReaders
			' can walk these same rows later without querying again.
			FilesToMirror = DataMirrorDA.GetFilesToMirror

			For Each Filerow In FilesToMirror

				' The name is upper-cased and only trailing whitespace is removed, so a stored
				' 'abc  ' matches a case label of 'ABC'. Every case label therefore has to be in
				' upper-case form, and leading spaces still prevent a match.
				Dim strFileName As String = Filerow.FileName.ToUpper.TrimEnd()

				' The name test is an alternative to the Mirror flag, so the file handled by the
				' AuditTrailSync branch is processed even when its Mirror flag is off. Because Or
				' does not short-circuit, both sides are always evaluated.
				If Filerow.Mirror = True Or
							strFileName = StringLookup.GetString(676564359) Then

					' There is no Case Else, so a name that matches no label is skipped with no
					' log line and no last update time.
					Select Case strFileName
						Case StringLookup.GetString(676470056)
							' Each file has its own handler, so a failure is logged and the loop
							' goes on to the next file. On an exception the remaining steps are
							' skipped: the handler clears the busy flags the file sets, and the last
							' update time is not recorded.
							Try

								Dim strSBMsg As String

								strSBMsg = StringLookup.GetString(676567966)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)

								' Argument 0 is the same value MirrorModifiedFiles passes to
								' SyncAddressRecord for this file.
								AddressSync.SyncAddressRecord(0)

								SqlTableHelper.SetStatusFlag(False, strSBMsg)

								g_blnUpdateAddresses = False

								' The key written here is a different looked-up string from the
								' case label. The adjustments, attachments, budgets and cash book
								' branches reuse their own label string as the key instead.
								SetLastUpdateTime(StringLookup.GetString(676670193))

							Catch ex As Exception

								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676567966))
								AddLineToLog(StringLookup.GetString(676684894) & ex.Message)

							End Try

						Case StringLookup.GetString(676564359)
							Try

								' This is the only routine in the module called with True.
								' MirrorModifiedFiles has no branch for this file.
								AuditTrailSync.SyncAuditTrail(True)

								g_blnUpdateAuditTrail = False

								SetLastUpdateTime(StringLookup.GetString(676670227))

							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676684906) & ex.Message)

							End Try

						Case StringLookup.GetString(676470234)
							Try
								AdjustmentPoster.PostAdjustments()

								g_blnUpdateAdjustments = False

								SetLastUpdateTime(StringLookup.GetString(676470234))

							Catch ex As Exception

								AddLineToLog(StringLookup.GetString(676684858) & ex.Message)

							End Try

						Case StringLookup.GetString(676470221)
							Try
								AttachmentSync.ImportAttachments()

								g_blnUpdateAttachments = False

								SetLastUpdateTime(StringLookup.GetString(676470221))

							Catch ex As Exception

								AddLineToLog(StringLookup.GetString(676684993) & ex.Message)

							End Try

						Case StringLookup.GetString(676470256)
							Try
								BomHistorySync.ImportBomHistory()

								g_blnUpdateBomHistory = False

								SetLastUpdateTime(StringLookup.GetString(676684945))

							Catch ex As Exception

								AddLineToLog(StringLookup.GetString(676684931) & ex.Message)

							End Try

						Case StringLookup.GetString(676470242)
							Try
								BomItemsExporter.ExportBomItems()

								g_blnUpdateBomItems = False

								SetLastUpdateTime(StringLookup.GetString(676685139))

							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676685126) & ex.Message)

							End Try

						Case StringLookup.GetString(676470165)
							Try
								BudgetSync.ExportBudgetsToServer()

								g_blnUpdateBudgets = False

								SetLastUpdateTime(StringLookup.GetString(676470165))

							Catch ex As Exception

								AddLineToLog(StringLookup.GetString(676685076) & ex.Message)

							End Try

						Case StringLookup.GetString(676470150)
							Try
								CashBookRoutines.SyncCashBook()

								g_blnUpdateCashBook = False

								SetLastUpdateTime(StringLookup.GetString(676470150))

							Catch ex As Exception

								AddLineToLog(StringLookup.GetString(676685088) & ex.Message)

							End Try

						Case StringLookup.GetString(676470185)
							Try
								Dim strSBMsg As String

								' Two flags are raised in a fixed order and lowered in the same
								' order, both here and in the Catch. Adding a flag means changing
								' all three places, or a failure will leave it raised.
								strSBMsg = StringLookup.GetString(676568185)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)
								strSBMsg = StringLookup.GetString(676463007)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)

								ChartExporter.ExportCharts(StringLookup.GetString(676564958))

								strSBMsg = StringLookup.GetString(676568185)
								SqlTableHelper.SetStatusFlag(False, strSBMsg)
								strSBMsg = StringLookup.GetString(676463007)
								SqlTableHelper.SetStatusFlag(False, strSBMsg)

								SetLastUpdateTime(StringLookup.GetString(676593162))

							Catch ex As Exception

								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676568185))
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676463007))
								AddLineToLog(StringLookup.GetString(676685298) & ex.Message)

							End Try

						Case StringLookup.GetString(676470648)
							Try
								' The company, customer, employee, journal, chart, line item and
								' vendor branches clear no g_blnUpdate flag; they only record the
								' last update time.
								CompanyExporter.ExportCompanyInformation()

								SetLastUpdateTime(StringLookup.GetString(676589662))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676685196) & ex.Message)
							End Try

						Case StringLookup.GetString(676470361)
							Try

								AccountRoutines.SyncAccounts(0)

								g_blnUpdateAccounts = False
								SetLastUpdateTime(StringLookup.GetString(676670391))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676685407) & ex.Message)

							End Try

						Case StringLookup.GetString(676470348)
							Try

								CostImporter.ImportCosts(StringLookup.GetString(676564958))

								g_blnUpdateCosts = False
								SetLastUpdateTime(StringLookup.GetString(676590689))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676685419) & ex.Message)

							End Try

						Case StringLookup.GetString(676470395)
							Try
								Dim strSBMsg As String

								strSBMsg = StringLookup.GetString(676568695)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)

								ReadCustomerData(StringLookup.GetString(676564958))

								SqlTableHelper.SetStatusFlag(False, strSBMsg)

								SetLastUpdateTime(StringLookup.GetString(676593358))
							Catch ex As Exception
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676568695))
								AddLineToLog(StringLookup.GetString(676685316) & ex.Message)

							End Try

						Case StringLookup.GetString(676470382)
							Try
								EmployeeMirror.ImportEmployee(StringLookup.GetString(676564958))

								SetLastUpdateTime(StringLookup.GetString(676593334))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676685521) & ex.Message)
							End Try

						Case StringLookup.GetString(676470289)
							Try
								Dim strSBMsg As String

								strSBMsg = StringLookup.GetString(676568430)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)

								EventLogImporter.ImportEventLog(StringLookup.GetString(676564958))

								SqlTableHelper.SetStatusFlag(False, strSBMsg)

								g_blnUpdateEventLog = False
								SetLastUpdateTime(StringLookup.GetString(676670682))
							Catch ex As Exception
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676568430))
								AddLineToLog(StringLookup.GetString(676685550) & ex.Message)
							End Try

						Case StringLookup.GetString(676470276)
							Try
								MirrorSync.RefreshAllTables()

								g_blnUpdateAllTables = False
								SetLastUpdateTime(StringLookup.GetString(676561270))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676685499) & ex.Message)
							End Try

						Case StringLookup.GetString(676470326)
							Try
								Dim strSBMsg As String

								strSBMsg = StringLookup.GetString(676418589)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)

								' -1 is passed here and in MirrorModifiedFiles. MirrorJournal,
								' ImportJournalSerialNumbers and ReadJrnlHdr also receive -1 in
								' this routine, while RefreshMirroredReaders passes -2 to
								' ReadJrnlHdr.
								InventoryCostSync.ImportInventoryCosts(-1)

								SqlTableHelper.SetStatusFlag(False, strSBMsg)

								g_blnUpdateInventoryCosts = False

								SetLastUpdateTime(StringLookup.GetString(676670612))
							Catch ex As Exception
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676418589))
								AddLineToLog(StringLookup.GetString(676685655) & ex.Message)
							End Try

						Case StringLookup.GetString(676564915)

							Try
								Dim strSBMsg As String

								strSBMsg = StringLookup.GetString(676568795)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)
								strSBMsg = StringLookup.GetString(676569059)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)

								' The second argument is False here and in the other two callers
								' in this module.
								ReadJrnlHdr(-1, False)

								strSBMsg = StringLookup.GetString(676568795)
								SqlTableHelper.SetStatusFlag(False, strSBMsg)
								strSBMsg = StringLookup.GetString(676569059)
								SqlTableHelper.SetStatusFlag(False, strSBMsg)

								SetLastUpdateTime(StringLookup.GetString(676588197))
							Catch ex As Exception
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676568795))
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676569059))
								AddLineToLog(StringLookup.GetString(676685594) & ex.Message)
							End Try


						Case StringLookup.GetString(676470634)
							Try
								Dim strSBMsg As String

								strSBMsg = StringLookup.GetString(676568274)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)

								JournalMirror.MirrorJournal(-1)

								SqlTableHelper.SetStatusFlag(False, strSBMsg)

								SetLastUpdateTime(StringLookup.GetString(676670598))
							Catch ex As Exception
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676568274))
								AddLineToLog(StringLookup.GetString(676685622) & ex.Message)
							End Try

						Case StringLookup.GetString(676470488)
							Try
								JournalSerialImporter.ImportJournalSerialNumbers(-1)

								g_blnUpdateJournalSerials = False
								SetLastUpdateTime(StringLookup.GetString(676670632))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676685762) & ex.Message)
							End Try

						Case StringLookup.GetString(676470474)
							Try
								Dim strSBMsg As String

								' Five flags are raised before ReadLineItemData. Each is lowered
								' afterwards and again in the Catch. MirrorModifiedFiles raises a
								' single, different flag around the same reader.
								strSBMsg = StringLookup.GetString(676568066)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)
								strSBMsg = StringLookup.GetString(676427963)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)
								strSBMsg = StringLookup.GetString(676428306)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)
								strSBMsg = StringLookup.GetString(676428643)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)
								strSBMsg = StringLookup.GetString(676429209)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)

								ReadLineItemData(StringLookup.GetString(676564958))

								strSBMsg = StringLookup.GetString(676568066)
								SqlTableHelper.SetStatusFlag(False, strSBMsg)
								strSBMsg = StringLookup.GetString(676427963)
								SqlTableHelper.SetStatusFlag(False, strSBMsg)
								strSBMsg = StringLookup.GetString(676428306)
								SqlTableHelper.SetStatusFlag(False, strSBMsg)
								strSBMsg = StringLookup.GetString(676428643)
								SqlTableHelper.SetStatusFlag(False, strSBMsg)
								strSBMsg = StringLookup.GetString(676429209)
								SqlTableHelper.SetStatusFlag(False, strSBMsg)

								SetLastUpdateTime(StringLookup.GetString(676589864))
							Catch ex As Exception
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676568066))
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676427963))
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676428306))
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676428643))
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676429209))
								AddLineToLog(StringLookup.GetString(676685726) & ex.Message)
							End Try

						Case StringLookup.GetString(676470525)
							Try
								PhaseMirrorModule.ImportPhases(StringLookup.GetString(676564958))

								g_blnUpdatePhases = False
								SetLastUpdateTime(StringLookup.GetString(676590538))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676685740) & ex.Message)
							End Try

						Case StringLookup.GetString(676560938)
							Try
								' Job data is synced first, then change orders are loaded, synced
								' and their details imported, each through a new object that is
								' released right after use. An exception at any step skips the
								' remaining steps and leaves g_blnUpdateJobs set.
								JobDataSync.SyncJobData(StringLookup.GetString(676564958))

								Dim objChangeOrderLookup As New ChangeOrderLookup
								objChangeOrderLookup.LoadChangeOrders(StringLookup.GetString(676564958))
								objChangeOrderLookup = Nothing

								Dim objChangeOrderSync As New ChangeOrderSynchronizer
								objChangeOrderSync.SyncChangeOrders(StringLookup.GetString(676564958), String.Empty)
								objChangeOrderSync = Nothing

								Dim objDetailImporter As New ChangeOrderDetailImporter
								objDetailImporter.ImportChangeOrderDetails(0)
								objDetailImporter = Nothing

								g_blnUpdateJobs = False
								SetLastUpdateTime(StringLookup.GetString(676590083))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676632646) & ex.Message)
							End Try

						Case StringLookup.GetString(676470431)
							Try
								TaxAuthoritySync.SyncTaxAuthority(StringLookup.GetString(676564958))

								g_blnUpdateTaxAuthorities = False
								SetLastUpdateTime(StringLookup.GetString(676671065))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676632584) & ex.Message)
							End Try

						Case StringLookup.GetString(676470509)
							Try
								TaxCodeSync.ImportTaxCodes(StringLookup.GetString(676564958))

								g_blnUpdateTaxCodes = False
								SetLastUpdateTime(StringLookup.GetString(676670972))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676632794) & ex.Message)
							End Try

						Case StringLookup.GetString(676470401)
							Try
								TaxTableImporter.ImportTaxTables(StringLookup.GetString(676564958))

								g_blnUpdateTaxTables = False
								SetLastUpdateTime(StringLookup.GetString(676591045))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676632823) & ex.Message)
							End Try

						Case StringLookup.GetString(676470452)
							Try
								TicketRegisterImporter.ImportTicketRegister(StringLookup.GetString(676564958))

								g_blnUpdateTicketRegister = False
								SetLastUpdateTime(StringLookup.GetString(676591223))
							Catch ex As Exception
								AddLineToLog(StringLookup.GetString(676632709) & ex.Message)
							End Try

						Case StringLookup.GetString(676470437)
							Try
								Dim strSBMsg As String

								strSBMsg = StringLookup.GetString(676568621)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)

								VendorSync.ImportVendors(StringLookup.GetString(676564958))

								SqlTableHelper.SetStatusFlag(False, strSBMsg)

								SetLastUpdateTime(StringLookup.GetString(676593434))
							Catch ex As Exception
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676568621))
								AddLineToLog(StringLookup.GetString(676632912) & ex.Message)
							End Try

						Case StringLookup.GetString(676470614)
							Try
								Dim strSBMsg As String

								strSBMsg = StringLookup.GetString(676684525)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)
								strSBMsg = StringLookup.GetString(676684424)
								SqlTableHelper.SetStatusFlag(True, strSBMsg)

								WorkTicketImporter.ImportWorkTickets(StringLookup.GetString(676564958))

								strSBMsg = StringLookup.GetString(676684525)
								SqlTableHelper.SetStatusFlag(False, strSBMsg)
								strSBMsg = StringLookup.GetString(676684424)
								SqlTableHelper.SetStatusFlag(False, strSBMsg)

								g_blnUpdateWorkTickets = False
								SetLastUpdateTime(StringLookup.GetString(676591300))
							Catch ex As Exception
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676684525))
								SqlTableHelper.SetStatusFlag(False, StringLookup.GetString(676684424))
								AddLineToLog(StringLookup.GetString(676632939) & ex.Message)
							End Try

					End Select
				End If

			Next

			' Reached only when the loop completes. Per-file failures have already been logged and
			' do not stop the loop.
			AddLineToLog(StringLookup.GetString(676632891))


			' The status text is cleared before the in-progress flag drops.
			StatusReporter.ReportStatus(String.Empty)
			g_blnUpdateInProgress = False
			g_intUpdateSpeed = g_intPrevUpdateSpeed

			Application.DoEvents()

			' Only the adapter reference is released; the rows stay reachable through
			' FilesToMirror.
			DataMirrorDA = Nothing

		Catch ex As Exception

			' Handles failures outside the per-file Try blocks, such as loading the file list or a
			' bad row. The flag and speed are restored before logging, so they are already reset
			' even if WriteLogAndNotify itself throws.
			g_blnUpdateInProgress = False
			g_intUpdateSpeed = g_intPrevUpdateSpeed
			LogWriter.WriteLogAndNotify(strProcedure, ex.Message, SettingsAccess.AppSettings.bDisplayMessages, String.Empty, ex.ToString)

		End Try


	End Sub

	''' <summary>
	''' Re-runs the customer, journal header and line item readers for files marked Mirror, passing
	''' arguments that differ from those used in SyncMirroredFiles. There is no handler here, so an
	''' exception from a reader reaches the caller after the in-progress flag and speed are restored.
	''' </summary>
	Friend Sub RefreshMirroredReaders()

		g_blnUpdateInProgress = True

		' The speed is saved before the Try, so the Finally always has a value to restore.
		Dim g_intPrevUpdateSpeed As Int16 = g_intUpdateSpeed
		g_intUpdateSpeed = 3
		Try
		Application.DoEvents()
		AddLineToLog(StringLookup.GetString(676469640))
		AddLineToLog(StringLookup.GetString(676633054))
		AddLineToLog(StringLookup.GetString(676633074))

		' Walks the rows SyncMirroredFiles last loaded. No fresh query is made, so Mirror changes
		' made since then are not seen, and the loop needs FilesToMirror to have been assigned.
		For Each Filerow In FilesToMirror
			Dim strFileName As String = Filerow.FileName.ToUpper.TrimEnd()
			Select Case strFileName
				' Unlike SyncMirroredFiles, the Mirror test sits inside each case. Only these
				' three names are checked, no status flags are raised, and no last update time is
				' written.
				Case StringLookup.GetString(676470395)
					If Filerow.Mirror = True Then ReadCustomerData(StringLookup.GetString(676680095))
				Case StringLookup.GetString(676564915)
					If Filerow.Mirror = True Then ReadJrnlHdr(-2, False)
				Case StringLookup.GetString(676470474)
					If Filerow.Mirror = True Then ReadLineItemData(StringLookup.GetString(676680095))
			End Select
		Next

		' Logged only when all readers return. An exception skips this line and the DoEvents after
		' the Finally.
		AddLineToLog(StringLookup.GetString(676633010))

		Finally
		g_blnUpdateInProgress = False
		g_intUpdateSpeed = g_intPrevUpdateSpeed
		End Try
		Application.DoEvents()

	End Sub


	''' <summary>
	''' Turns a Date into a Long. It concatenates the year, month, day, hour, minute and second,
	''' each formatted with a looked-up format string, then at most two characters of the formatted
	''' milliseconds, and parses the result with CLng. MirrorModifiedFiles compares two keys with
	''' &gt;, which orders them by time only when each part has the same width in every key. The
	''' format strings must keep each part fixed-width.
	''' </summary>
	Friend Function BuildTimestampKey(ByVal tiTime As Date) As Long

		Dim sbFullDateTimeAsStr As New System.Text.StringBuilder

		sbFullDateTimeAsStr.Append(tiTime.Year.ToString(StringLookup.GetString(676543596)))
		sbFullDateTimeAsStr.Append(tiTime.Month.ToString(StringLookup.GetString(676543591)))
		sbFullDateTimeAsStr.Append(tiTime.Day.ToString(StringLookup.GetString(676543591)))
		sbFullDateTimeAsStr.Append(tiTime.Hour.ToString(StringLookup.GetString(676543591)))
		sbFullDateTimeAsStr.Append(tiTime.Minute.ToString(StringLookup.GetString(676543591)))
		sbFullDateTimeAsStr.Append(tiTime.Second.ToString(StringLookup.GetString(676543591)))

		' Left keeps at most the first two characters and returns a shorter string whole, so only
		' part of the millisecond value reaches the key.
		Dim strMiliSeconds As String = Left(tiTime.Millisecond.ToString(StringLookup.GetString(676633173)), 2)
		sbFullDateTimeAsStr.Append(strMiliSeconds)

		' CLng throws if the text is not numeric or exceeds the Long range. Assigning to the
		' function name sets the return value.
		BuildTimestampKey = CLng(sbFullDateTimeAsStr.ToString)

	End Function

	''' <summary>
	''' Queries the file list afresh instead of using FilesToMirror and touches neither the
	''' in-progress flag nor the update speed. There is no handler around the routines, so a failure
	''' ends the loop and reaches the caller without the Update below running.
	''' </summary>
	Friend Sub MirrorModifiedFiles()
		'For each file, check for modifications and update
		'mirrored database accordingly


		Dim MirrorDA _
		As New MirroredDataDataSetTableAdapters.DataToMirrorTableAdapter
		MirrorDA.Connection.ConnectionString = g_MirroredDataDBConnStr

		Dim DataMirrorDT _
		As MirroredDataDataSet.DataToMirrorDataTable = MirrorDA.GetFilesToMirror

		' Each row is matched on the same upper-cased, trailing-trimmed name as in
		' SyncMirroredFiles, so the same case labels apply.
		For Each Filerow In DataMirrorDT

			Dim strFileName As String = Filerow.FileName.ToUpper.TrimEnd()

			If Filerow.Mirror = True Then

				Dim iLastUpdatedInDB,
				iLastModified As Long

				' Both times go through the same key builder, so their keys are comparable as
				' numbers under the fixed-width rule above.
				iLastUpdatedInDB _
				= BuildTimestampKey(Filerow.LastUpdatedTime)

				iLastModified _
				= BuildTimestampKey(Filerow.LastModifiedTime)

				' Equal keys mean no work: a file is processed only when its modification is
				' strictly later at the key's resolution. Inside the If, LastUpdatedTime is
				' advanced on the row before the routine runs, but it reaches the database only
				' through the Update after the loop.
				If iLastModified > iLastUpdatedInDB Then
					'if anything is mirrored and last modified
					'modified time exceeds lastt updated time...
					'then update data and perform the other
					'appropriate tasks

					Filerow.LastUpdatedTime = Filerow.LastModifiedTime

					' Set for every modified mirrored file, whichever branch runs, including names
					' that fall to Case Else.
					g_blnUpdateCustomer = True

					Select Case strFileName

						Case StringLookup.GetString(676470056)
							Dim strSBMsg As String = StringLookup.GetString(676567966)
							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							AddressSync.SyncAddressRecord(0)
							SqlTableHelper.SetStatusFlag(False, strSBMsg)

						Case StringLookup.GetString(676470256)
							BomHistorySync.ImportBomHistory()

						Case StringLookup.GetString(676470242)
							BomItemsExporter.ExportBomItems()

						Case StringLookup.GetString(676470185)
							Dim strSBMsg As String
							strSBMsg = StringLookup.GetString(676568185)
							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							strSBMsg = StringLookup.GetString(676463007)
							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							ChartExporter.ExportCharts(StringLookup.GetString(676564958))
							strSBMsg = StringLookup.GetString(676568185)
							SqlTableHelper.SetStatusFlag(False, strSBMsg)
							strSBMsg = StringLookup.GetString(676463007)
							SqlTableHelper.SetStatusFlag(False, strSBMsg)

						Case StringLookup.GetString(676470361)
							AccountRoutines.SyncAccounts(0)

						Case StringLookup.GetString(676470348)
							CostImporter.ImportCosts(StringLookup.GetString(676564958))

						Case StringLookup.GetString(676470395)
							Dim strSBMsg As String = StringLookup.GetString(676568695)
							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							ReadCustomerData(StringLookup.GetString(676564958))
							SqlTableHelper.SetStatusFlag(False, strSBMsg)

						Case StringLookup.GetString(676470382)
							EmployeeMirror.ImportEmployee(StringLookup.GetString(676564958))

						Case StringLookup.GetString(676470326)
							Dim strSBMsg As String = StringLookup.GetString(676418589)
							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							InventoryCostSync.ImportInventoryCosts(-1)
							SqlTableHelper.SetStatusFlag(False, strSBMsg)

						Case StringLookup.GetString(676564915)
							Dim strSBMsg As String
							strSBMsg = StringLookup.GetString(676568795)
							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							strSBMsg = StringLookup.GetString(676569059)
							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							ReadJrnlHdr(-1, False)
							strSBMsg = StringLookup.GetString(676568795)
							SqlTableHelper.SetStatusFlag(False, strSBMsg)
							strSBMsg = StringLookup.GetString(676569059)
							SqlTableHelper.SetStatusFlag(False, strSBMsg)

						Case StringLookup.GetString(676470634)
							Dim strSBMsg As String = StringLookup.GetString(676568274)
							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							JournalMirror.MirrorJournal(-1)
							SqlTableHelper.SetStatusFlag(False, strSBMsg)

						Case StringLookup.GetString(676470474)
							' This branch raises one looked-up flag, not the five
							' SyncMirroredFiles raises around the same reader.
							Dim strSBMsg As String = StringLookup.GetString(676633167)

							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							ReadLineItemData(StringLookup.GetString(676564958))
							SqlTableHelper.SetStatusFlag(False, strSBMsg)

						Case StringLookup.GetString(676470525)
							PhaseMirrorModule.ImportPhases(StringLookup.GetString(676564958))

						Case StringLookup.GetString(676560938)
							JobDataSync.SyncJobData(StringLookup.GetString(676564958))

							Dim objChangeOrderLookup As New ChangeOrderLookup
							objChangeOrderLookup.LoadChangeOrders(StringLookup.GetString(676564958))
							objChangeOrderLookup = Nothing

							Dim objChangeOrderSync As New ChangeOrderSynchronizer
							objChangeOrderSync.SyncChangeOrders(StringLookup.GetString(676564958), String.Empty)
							objChangeOrderSync = Nothing

							Dim objDetailImporter As New ChangeOrderDetailImporter
							objDetailImporter.ImportChangeOrderDetails(0)
							objDetailImporter = Nothing

						Case StringLookup.GetString(676470509)
							TaxCodeSync.ImportTaxCodes(StringLookup.GetString(676564958))

						Case StringLookup.GetString(676470431)
							TaxAuthoritySync.SyncTaxAuthority(StringLookup.GetString(676564958))

						Case StringLookup.GetString(676470401)
							TaxTableImporter.ImportTaxTables(StringLookup.GetString(676564958))

						Case StringLookup.GetString(676470452)
							TicketRegisterImporter.ImportTicketRegister(StringLookup.GetString(676564958))

						Case StringLookup.GetString(676470437)
							Dim strSBMsg As String = StringLookup.GetString(676568621)
							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							VendorSync.ImportVendors(StringLookup.GetString(676564958))
							SqlTableHelper.SetStatusFlag(False, strSBMsg)

						Case StringLookup.GetString(676470614)
							Dim strSBMsg As String
							strSBMsg = StringLookup.GetString(676684525)
							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							strSBMsg = StringLookup.GetString(676684424)
							SqlTableHelper.SetStatusFlag(True, strSBMsg)
							WorkTicketImporter.ImportWorkTickets(StringLookup.GetString(676564958))
							strSBMsg = StringLookup.GetString(676684525)
							SqlTableHelper.SetStatusFlag(False, strSBMsg)
							strSBMsg = StringLookup.GetString(676684424)
							SqlTableHelper.SetStatusFlag(False, strSBMsg)

						' Files whose routines appear only in SyncMirroredFiles, such as the
						' AuditTrailSync, BudgetSync and CashBookRoutines branches, land here and
						' are only logged. Their LastUpdatedTime has already been advanced, so the
						' change is not retried on the next pass.
						Case Else
							AddLineToLog(strFileName & StringLookup.GetString(676470556))

					End Select
				End If
			End If
		Next

		Try
			' Writes the advanced LastUpdatedTime values back for every changed row at once. A
			' failure is rethrown as a new Exception whose message is a looked-up prefix followed
			' by the original message.
			MirrorDA.Update(DataMirrorDT)
		Catch ex As Exception
			Throw New Exception(StringLookup.GetString(676633200) & ex.Message)
		End Try

		' Set only after Update succeeds, and set even when no file needed work.
		g_dtmLastUpdateTime = Now

	End Sub

End Module
