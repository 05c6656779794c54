''' <summary>
''' Gathers SQL work in three places: an insert buffer, a drop buffer and parallel arrays of object
''' type and name. It runs that work against Globals.ConnectionString. AppendLine feeds Insert,
''' UpdateObject and DeleteObject feed Drop, and AddObject and UpdateObject register objects for
''' Create. Create matches each registered object against ScriptResources keys and runs the matching
''' script. Each runner opens its own connection and reports failures by message box or log line
''' instead of throwing. No shown code empties the buffers or arrays, so running a method again
''' resends the same text.
''' </summary>
Public Class Updater
    Dim sbDrop As New System.Text.StringBuilder
    Dim sbInsert As New System.Text.StringBuilder
    ''' <summary>
    ''' objType and objName are parallel, sharing one index per registered object. intObjects is
    ''' their length.
    ''' </summary>
    Dim objType() As String
    Dim objName() As String
    Dim intObjects As Integer = 0

#Region " Drop "
    Public Sub AppendLine(ByVal Text As String)
        sbInsert.AppendLine(Text)
    End Sub

    Public Sub AddObject(ByVal Type As String, ByVal Name As String)
        intObjects += 1
        ' Both arrays grow by one element per call, and ReDim Preserve copies the existing entries
        ' each time.
        ReDim Preserve objType(intObjects - 1), objName(intObjects - 1)

        objType(intObjects - 1) = Type
        objName(intObjects - 1) = Name
    End Sub

    Public Sub UpdateObject(ByVal Type As String, ByVal Name As String)
        Dim sqlscript As String
        Try

            ' "Table" is matched case-insensitively and becomes "U"; any other type passes through
            ' upper-cased. For example, ("table", "A]b") yields ALTER U [A]]b] WITH NOCHECK ADD;,
            ' because doubling the bracket keeps the name inside one delimited identifier.
            Dim t As String = Type.ToUpper
            If t = "Table".ToUpper Then t = "U"
            sqlscript = "ALTER " & t & " [" & Replace(Name, "]", "]]") & "] WITH NOCHECK ADD;"
            sbDrop.AppendLine(sqlscript)

            ' The object is registered only if building the script did not throw. A Nothing Type
            ' fails at ToUpper and ends in the message box.
            intObjects += 1
            ReDim Preserve objType(intObjects - 1), objName(intObjects - 1)
            objType(intObjects - 1) = Type
            objName(intObjects - 1) = Name

        Catch ex As Exception
            MsgBox("Error " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same statement as UpdateObject but registers no object. It has no Try, so a
    ''' Nothing Type throws to the caller.
    ''' </summary>
    Public Sub DeleteObject(ByVal Type As String, ByVal Name As String)
        Dim sqlscript As String
        Dim t As String = Type.ToUpper
        If t = "Table".ToUpper Then t = "U"
        sqlscript = "ALTER " & t & " [" & Replace(Name, "]", "]]") & "] WITH NOCHECK ADD;"
        sbDrop.AppendLine(sqlscript)


    End Sub
    Public Sub Drop()
        ' An empty buffer skips opening a connection at all.
        If sbDrop.ToString = String.Empty Then Exit Sub
        Using cn As New SqlClient.SqlConnection(Globals.ConnectionString)
            Try
                cn.Open()
                Dim cm As SqlClient.SqlCommand = cn.CreateCommand
                ' The whole buffer goes as one batch, so a failing statement is reported once for
                ' all of them.
                cm.CommandText = sbDrop.ToString
                cm.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox("Error " + ex.Message)
            End Try
            cn.Close()
        End Using

    End Sub
#End Region

#Region " Insert "
    Public Sub Insert()
        If sbInsert.ToString = String.Empty Then Exit Sub
        Using cn As New SqlClient.SqlConnection(Globals.ConnectionString)
            Try
                cn.Open()
                Dim cm As SqlClient.SqlCommand = cn.CreateCommand
                cm.CommandText = sbInsert.ToString
                cm.ExecuteNonQuery()
                ' The title is logged only after the batch succeeds.
                AppFunctions.AddLineToLog(STITLE)
            Catch ex As Exception
                MsgBox("Error " + sbInsert.ToString + " - " + ex.Message)
            End Try
            cn.Close()
        End Using
    End Sub
#End Region

#Region " Create "

    Public Sub Create()
        ' With no registered objects, the resource set is never loaded.
        If intObjects = 0 Then Exit Sub
        Dim Query, sObjectType, SQLManagerSQLScript, CreateColumn As String
        Dim i As Integer
        Dim t As String

        Dim rm As System.Resources.ResourceManager = ScriptResources.ResourceManager

        ' Gets the ResourceSet object from the ResourceManager
        Dim rst As System.Resources.ResourceSet = rm.GetResourceSet(System.Threading.Thread.CurrentThread.CurrentUICulture, True, True)

        ' Supply an enumerator to iterate all of the resources as DictionaryEntry objects
        Dim de As Collections.IDictionaryEnumerator = rst.GetEnumerator()

        ' Every resource entry is compared with every registered object, so work grows as entries
        ' times objects.
        While de.MoveNext
            t = de.Key.ToString
            Dim ijk As Integer = 0
            For i = ijk To intObjects - 1
                ' For example, AddObject("table", "Pay Rate") builds
                ' com_payroll_DataMirrorForPt_CreateColumnPay_RateInColumn, because the space
                ' becomes an underscore and the title-cased "Table" becomes "Column".
                CreateColumn = "com_payroll_DataMirrorForPt_CreateColumn" & objName(i) & "In"
                CreateColumn = CreateColumn.Replace(" "c, "_"c)
                sObjectType = System.Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(objType(i))
                If sObjectType = "Table" Then sObjectType = "Column"
                CreateColumn = CreateColumn + sObjectType

                If t = CreateColumn Then

                    Query = de.Value.ToString

                    Dim sb As New System.Text.StringBuilder
                    sb.Append(Query)
                    ' Fills {0} with the company ID and {1} with the database name. Any other
                    ' braces in a script must be doubled, or Format throws outside the Try block.
                    SQLManagerSQLScript = String.Format(sb.ToString, Globals.COM_Company_ID, Globals.Database)
                    Using cn As New SqlClient.SqlConnection(Globals.ConnectionString)
                        Try
                            cn.Open()
                            ' Lets the UI process pending messages between scripts.
                            Application.DoEvents()
                            Dim cm As SqlClient.SqlCommand = cn.CreateCommand
                            cm.CommandText = SQLManagerSQLScript
                            cm.ExecuteNonQuery()
                        Catch ex As Exception
                            AppFunctions.AddLineToLog(ex.Message)

                            AppFunctions.AddLineToLog("The Column Name  [" + sObjectType + "] |  " + objName(i))
                        End Try
                        ' This runs after both success and the Catch, so the log shows Created
                        ' even after an error.
                        AppFunctions.AddLineToLog("Created Column Name[" + sObjectType + "] |  " + objName(i) + " in DB = " + AppSettings.DatabaseName)
                        cn.Close()
                    End Using
                End If
            Next

        End While
    End Sub
#End Region

End Class
