''' <summary>
''' Shows the mirror journal rows in a grid and writes each row's Mirror flag back to the database.
''' On load, the designer adapter fills the bound table using the connection string from Globals.
''' Save re-reads the table, copies each grid row's checkbox value into the row with the same key,
''' updates and closes the form. Select All and Select None instead set every row at once, save
''' straight away and rebind the grid to the re-read table.
''' </summary>
Friend NotInheritable Class JournalMirrorForm

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before Fill runs, or the adapter uses its designer
        ' default.
        Me.JournalTableAdapter.Connection.ConnectionString = Globals.sCnString
        Me.JournalTableAdapter.Fill(Me.JournalDataSet.DataToMirrorJournals)
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim adapter As New JrnlDataSetTableAdapters.DataToMirrorJournalsTableAdapter
        adapter.Connection.ConnectionString = Globals.sCnString
        ' The save starts from a fresh read of the database, not from the table the grid is bound
        ' to.
        Dim oDt As JrnlDataSet.DataToMirrorJournalsDataTable = adapter.GetJournalOptions()
        Dim count As Integer = JournalGrid.RowCount
        Dim index As Integer = 0
        Dim oRow As JrnlDataSet.DataToMirrorJournalsRow
        ' Grid rows are matched to the re-read table by primary key, so grid order and rows added
        ' elsewhere since loading do not matter.
        For Each oGridRow As DataGridViewRow In JournalGrid.Rows
            ' Grid rows with no bound data row, such as the new-row placeholder, are skipped.
            Dim oView As DataRowView = TryCast(oGridRow.DataBoundItem, DataRowView)
            If oView Is Nothing Then Continue For
            ' The key values of the grid's row are looked up in the fresh table. If a row was
            ' deleted elsewhere since loading, Find returns Nothing and that grid row is dropped.
            oRow = CType(oDt.Rows.Find(Array.ConvertAll(oDt.PrimaryKey, Function(c) oView.Row(c.ColumnName))), JrnlDataSet.DataToMirrorJournalsRow)
            ' Cell index 2 is read as the Mirror checkbox column.
            If oRow IsNot Nothing Then oRow.Mirror = oGridRow.Cells(2).Value
            index += 1
        Next
        adapter.Update(oDt)
        adapter.Dispose()
        adapter = Nothing
        oDt = Nothing
        oRow = Nothing
        Me.Close()

    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllButton.Click
        SetAllCheckBoxesTo(True)
    End Sub

    Private Sub btnSelectNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectNoneButton.Click
        SetAllCheckBoxesTo(False)
    End Sub

    ''' <summary>
    ''' The flag is saved to every row in the database at once, not just shown in the grid.
    ''' </summary>
    Private Sub SetAllCheckBoxesTo(ByVal bTrueOrFalse As Boolean)
        Dim adapter As New JrnlDataSetTableAdapters.DataToMirrorJournalsTableAdapter
        adapter.Connection.ConnectionString = Globals.sCnString
        Dim oRow As JrnlDataSet.DataToMirrorJournalsRow
        Dim oDt As JrnlDataSet.DataToMirrorJournalsDataTable = adapter.GetJournalOptions()
        For Each oRow In oDt
            oRow.Mirror = bTrueOrFalse
        Next
        adapter.Update(oDt)
        ' After rebinding, the grid shows the saved table, and Save still matches these rows by
        ' key.
        JournalGrid.DataSource = oDt
        adapter.Dispose()
        adapter = Nothing
        oDt = Nothing
        oRow = Nothing
    End Sub
End Class
