Imports System.Data.SqlClient

Public Class FormLineItems

    Private Sub FormLineItems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        GetData()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        GetData()
    End Sub

    ''' <summary>
    ''' Runs on load and on Refresh. On any failure the grid keeps the rows it last showed.
    ''' </summary>
    Private Sub GetData()
        Dim ConnectionString As SqlConnection = New SqlConnection(gblConnectionString)

        Dim StrSqlSelectStringStat As String = "SELECT * FROM [LineItems]"

        Try
            ConnectionString.Open()


            Dim DataAdapter As New SqlDataAdapter(StrSqlSelectStringStat, ConnectionString)
            Dim DataSet As New DataSet

            DataAdapter.Fill(DataSet)

            ConnectionString.Close()

            ' This form defines no grid columns, so the grid builds one for each column that
            ' SELECT * returns.
            DataGridView1.DataSource = DataSet.Tables(0)

        Catch ex As Exception
            MsgBox("Could not connect to Sql database" + vbCrLf + ex.Message)
        Finally
            ConnectionString.Dispose()
        End Try
    End Sub
End Class
