''' <summary>
''' Lists the files to mirror in a grid and lets the user tick which ones are mirrored. Every
''' database access uses a table adapter whose connection string is set from the global setting
''' before any query. Save and select-all/none each reload a fresh table and change its Mirror
''' flags. They then write it back with Update. Select-all/none also rebind the grid to that
''' reloaded table, so a later Save reads rows bound to it.
''' </summary>
Friend NotInheritable Class MirrorForm
    Private Sub MirrorForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This must be set before the fill, which opens the connection.
        Me.DataToMirrorAdapter.Connection.ConnectionString = DataMirrorForPt_Demo.Globals.ZZZconnection_string
        Me.DataToMirrorAdapter.FillFilesToMirror(Me.MirrorDataSet.DataToMirror)
    End Sub

    Private Sub SaveButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveButton.Click
        Dim talocal As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.DataToMirrorTableAdapter
        Dim counter As Integer = 0
        Dim maxrows As Integer = 0
        Dim row As DataMirrorForPt_Demo.MirroredDataDataSet.DataToMirrorRow
        talocal.Connection.ConnectionString = DataMirrorForPt_Demo.Globals.ZZZconnection_string
        ' Each tick is written to the reloaded row with its grid line's file name, whatever order
        ' the grid shows.
        Dim localDT As DataMirrorForPt_Demo.MirroredDataDataSet.DataToMirrorDataTable = talocal.GetFilesToMirror
        maxrows = Me.MirrorGrid.RowCount
        For counter = 0 To maxrows - 1
            ' The grid's blank new-entry row has no data row behind it, so it is skipped.
            If Me.MirrorGrid.Rows(counter).IsNewRow Then Continue For
            row = CType(CType(Me.MirrorGrid.Rows(counter).DataBoundItem, System.Data.DataRowView).Row, DataMirrorForPt_Demo.MirroredDataDataSet.DataToMirrorRow)
            row = localDT.FindByFileName(row.FileName)
            ' A file that is in the grid but no longer in the reloaded table is skipped rather
            ' than added.
            If row Is Nothing Then Continue For
            ' The second grid column holds the tick. Its value is converted to the Mirror field's
            ' type on assignment.
            row.Mirror = Me.MirrorGrid.Rows(counter).Cells(1).Value
        Next

        ' Update writes only the rows whose Mirror value changed since the reload.
        talocal.Update(localDT)
        talocal.Dispose()
        talocal = Nothing
        localDT = Nothing
        row = Nothing
        Me.Close()
    End Sub

    Private Sub btnSelectAll_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectAll.Click
        ' True ticks every file.
        fclbselectall(True)
    End Sub

    Private Sub btnSelectnone_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectnone.Click
        ' With no argument, every file is unticked.
        fclbselectall()
    End Sub

    Private Sub fclbselectall(Optional ByVal marked As Boolean = False)
        Dim talocal As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.DataToMirrorTableAdapter
        Dim rowbs As DataMirrorForPt_Demo.MirroredDataDataSet.DataToMirrorRow
        talocal.Connection.ConnectionString = DataMirrorForPt_Demo.Globals.ZZZconnection_string
        Dim localDT As DataMirrorForPt_Demo.MirroredDataDataSet.DataToMirrorDataTable = talocal.GetFilesToMirror
        For Each rowbs In localDT
            rowbs.Mirror = marked
        Next
        talocal.Update(localDT)
        ' Rebinding shows the values just saved. It also replaces the table the form filled on
        ' load as the grid's source.
        Me.MirrorGrid.DataSource = localDT

        talocal.Dispose()
        talocal = Nothing
        localDT = Nothing
        rowbs = Nothing
    End Sub
End Class
