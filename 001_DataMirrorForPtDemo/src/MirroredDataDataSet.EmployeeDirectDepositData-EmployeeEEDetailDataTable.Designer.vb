Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeeDirectDepositDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeeDirectDepositDataRow)
        
        Private _employeeIndexColumn As Global.System.Data.DataColumn
        
        Private _directDepositIndexColumn As Global.System.Data.DataColumn
        
        Private _accountTypeColumn As Global.System.Data.DataColumn
        
        Private _allocationMethodColumn As Global.System.Data.DataColumn
        
        Private _amountPercentDistColumn As Global.System.Data.DataColumn
        
        Private _prenoteGuidColumn As Global.System.Data.DataColumn
        
        Private _prenoteStatusColumn As Global.System.Data.DataColumn
        
        Private _prenoteStatusDateColumn As Global.System.Data.DataColumn
        
        Private _routingAccountColumn As Global.System.Data.DataColumn
        
        Private _routingNumberColumn As Global.System.Data.DataColumn
        
        Public Event EmployeeDirectDepositDataRowChanging As EmployeeDirectDepositDataRowChangeEventHandler
        
        Public Event EmployeeDirectDepositDataRowChanged As EmployeeDirectDepositDataRowChangeEventHandler
        
        Public Event EmployeeDirectDepositDataRowDeleting As EmployeeDirectDepositDataRowChangeEventHandler
        
        Public Event EmployeeDirectDepositDataRowDeleted As EmployeeDirectDepositDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddEmployeeDirectDepositDataRow(ByVal EmployeeIndex As Integer, ByVal DirectDepositIndex As Short, ByVal AccountType As Short, ByVal AllocationMethod As Integer, ByVal AmountPercentDist As Double, ByVal PrenoteGUID As String, ByVal PrenoteStatus As Short, ByVal PrenoteStatusDate As Date, ByVal RoutingAccount As String, ByVal RoutingNumber As String) As EmployeeDirectDepositDataRow
            Dim rowEmployeeDirectDepositDataRow As EmployeeDirectDepositDataRow = CType(Me.NewRow,EmployeeDirectDepositDataRow)
            Dim columnValuesArray() As Object = New Object() {EmployeeIndex, DirectDepositIndex, AccountType, AllocationMethod, AmountPercentDist, PrenoteGUID, PrenoteStatus, PrenoteStatusDate, RoutingAccount, RoutingNumber}
            rowEmployeeDirectDepositDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmployeeDirectDepositDataRow)
            Return rowEmployeeDirectDepositDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEmployeeIndexDirectDepositIndex(ByVal EmployeeIndex As Integer, ByVal DirectDepositIndex As Short) As EmployeeDirectDepositDataRow
            Return CType(Me.Rows.Find(New Object() {EmployeeIndex, DirectDepositIndex}),EmployeeDirectDepositDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployeeDirectDepositDataDataTable = CType(MyBase.Clone,EmployeeDirectDepositDataDataTable)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeeDirectDepositDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me._employeeIndexColumn = MyBase.Columns("EmployeeIndex")
            Me._directDepositIndexColumn = MyBase.Columns("DirectDepositIndex")
            Me._accountTypeColumn = MyBase.Columns("AccountType")
            Me._allocationMethodColumn = MyBase.Columns("AllocationMethod")
            Me._amountPercentDistColumn = MyBase.Columns("AmountPercentDist")
            Me._prenoteGuidColumn = MyBase.Columns("PrenoteGUID")
            Me._prenoteStatusColumn = MyBase.Columns("PrenoteStatus")
            Me._prenoteStatusDateColumn = MyBase.Columns("PrenoteStatusDate")
            Me._routingAccountColumn = MyBase.Columns("RoutingAccount")
            Me._routingNumberColumn = MyBase.Columns("RoutingNumber")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me._employeeIndexColumn = New Global.System.Data.DataColumn("EmployeeIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._employeeIndexColumn)
            Me._directDepositIndexColumn = New Global.System.Data.DataColumn("DirectDepositIndex", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._directDepositIndexColumn)
            Me._accountTypeColumn = New Global.System.Data.DataColumn("AccountType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountTypeColumn)
            Me._allocationMethodColumn = New Global.System.Data.DataColumn("AllocationMethod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._allocationMethodColumn)
            Me._amountPercentDistColumn = New Global.System.Data.DataColumn("AmountPercentDist", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amountPercentDistColumn)
            Me._prenoteGuidColumn = New Global.System.Data.DataColumn("PrenoteGUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._prenoteGuidColumn)
            Me._prenoteStatusColumn = New Global.System.Data.DataColumn("PrenoteStatus", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._prenoteStatusColumn)
            Me._prenoteStatusDateColumn = New Global.System.Data.DataColumn("PrenoteStatusDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._prenoteStatusDateColumn)
            Me._routingAccountColumn = New Global.System.Data.DataColumn("RoutingAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._routingAccountColumn)
            Me._routingNumberColumn = New Global.System.Data.DataColumn("RoutingNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._routingNumberColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._employeeIndexColumn, Me._directDepositIndexColumn}, true))
            Me._employeeIndexColumn.AllowDBNull = false
            Me._directDepositIndexColumn.AllowDBNull = false
            Me._prenoteGuidColumn.MaxLength = 39
            Me._routingAccountColumn.MaxLength = 48
            Me._routingNumberColumn.MaxLength = 24
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEmployeeDirectDepositDataRow() As EmployeeDirectDepositDataRow
            Return CType(Me.NewRow,EmployeeDirectDepositDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeeDirectDepositDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeeDirectDepositDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EmployeeDirectDepositDataRowChangedEvent) Is Nothing) Then
                RaiseEvent EmployeeDirectDepositDataRowChanged(Me, New EmployeeDirectDepositDataRowChangeEvent(CType(e.Row,EmployeeDirectDepositDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EmployeeDirectDepositDataRowChangingEvent) Is Nothing) Then
                RaiseEvent EmployeeDirectDepositDataRowChanging(Me, New EmployeeDirectDepositDataRowChangeEvent(CType(e.Row,EmployeeDirectDepositDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EmployeeDirectDepositDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent EmployeeDirectDepositDataRowDeleted(Me, New EmployeeDirectDepositDataRowChangeEvent(CType(e.Row,EmployeeDirectDepositDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EmployeeDirectDepositDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent EmployeeDirectDepositDataRowDeleting(Me, New EmployeeDirectDepositDataRowChangeEvent(CType(e.Row,EmployeeDirectDepositDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEmployeeDirectDepositDataRow(ByVal row As EmployeeDirectDepositDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MirroredDataDataSet = New MirroredDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EmployeeDirectDepositDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EmployeeDirectDepositDataRow
        Inherits Global.System.Data.DataRow
        
        Private _employeeDirectDepositTable As EmployeeDirectDepositDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._employeeDirectDepositTable = CType(Me.Table,EmployeeDirectDepositDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeIndex() As Integer
            Get
                Return CType(Me(Me._employeeDirectDepositTable.EmployeeIndexColumn),Integer)
            End Get
            Set
                Me(Me._employeeDirectDepositTable.EmployeeIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DirectDepositIndex() As Short
            Get
                Return CType(Me(Me._employeeDirectDepositTable.DirectDepositIndexColumn),Short)
            End Get
            Set
                Me(Me._employeeDirectDepositTable.DirectDepositIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountType() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDirectDepositTable.AccountTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column AccountType in table EmployeeDirectDepositData is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDirectDepositTable.AccountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllocationMethod() As Integer
            Get
                Try 
                    Return CType(Me(Me._employeeDirectDepositTable.AllocationMethodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column AllocationMethod in table EmployeeDirectDepositData is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDirectDepositTable.AllocationMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmountPercentDist() As Double
            Get
                Try 
                    Return CType(Me(Me._employeeDirectDepositTable.AmountPercentDistColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column AmountPercentDist in table EmployeeDirectDepositData is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDirectDepositTable.AmountPercentDistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrenoteGUID() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDirectDepositTable.PrenoteGUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PrenoteGUID in table EmployeeDirectDepositData is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDirectDepositTable.PrenoteGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrenoteStatus() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDirectDepositTable.PrenoteStatusColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PrenoteStatus in table EmployeeDirectDepositData is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._employeeDirectDepositTable.PrenoteStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrenoteStatusDate() As Date
            Get
                Try 
                    Return CType(Me(Me._employeeDirectDepositTable.PrenoteStatusDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PrenoteStatusDate in table EmployeeDirectDepositData is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDirectDepositTable.PrenoteStatusDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutingAccount() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDirectDepositTable.RoutingAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column RoutingAccount in table EmployeeDirectDepositData is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._employeeDirectDepositTable.RoutingAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoutingNumber() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDirectDepositTable.RoutingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column RoutingNumber in table EmployeeDirectDepositData is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDirectDepositTable.RoutingNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountTypeNull() As Boolean
            Return Me.IsNull(Me._employeeDirectDepositTable.AccountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountTypeNull()
            Me(Me._employeeDirectDepositTable.AccountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAllocationMethodNull() As Boolean
            Return Me.IsNull(Me._employeeDirectDepositTable.AllocationMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAllocationMethodNull()
            Me(Me._employeeDirectDepositTable.AllocationMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmountPercentDistNull() As Boolean
            Return Me.IsNull(Me._employeeDirectDepositTable.AmountPercentDistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmountPercentDistNull()
            Me(Me._employeeDirectDepositTable.AmountPercentDistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrenoteGUIDNull() As Boolean
            Return Me.IsNull(Me._employeeDirectDepositTable.PrenoteGUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrenoteGUIDNull()
            Me(Me._employeeDirectDepositTable.PrenoteGUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrenoteStatusNull() As Boolean
            Return Me.IsNull(Me._employeeDirectDepositTable.PrenoteStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrenoteStatusNull()
            Me(Me._employeeDirectDepositTable.PrenoteStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrenoteStatusDateNull() As Boolean
            Return Me.IsNull(Me._employeeDirectDepositTable.PrenoteStatusDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrenoteStatusDateNull()
            Me(Me._employeeDirectDepositTable.PrenoteStatusDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRoutingAccountNull() As Boolean
            Return Me.IsNull(Me._employeeDirectDepositTable.RoutingAccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRoutingAccountNull()
            Me(Me._employeeDirectDepositTable.RoutingAccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRoutingNumberNull() As Boolean
            Return Me.IsNull(Me._employeeDirectDepositTable.RoutingNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRoutingNumberNull()
            Me(Me._employeeDirectDepositTable.RoutingNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class EmployeeDirectDepositDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As EmployeeDirectDepositDataRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As EmployeeDirectDepositDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As EmployeeDirectDepositDataRow
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EmployeeEEDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeeEEDetailRow)
        
        Private _employeeIndexColumn As Global.System.Data.DataColumn
        
        Private _eeIndexColumn As Global.System.Data.DataColumn
        
        Private _adjust1Column As Global.System.Data.DataColumn
        
        Private _adjust2Column As Global.System.Data.DataColumn
        
        Private _adjust3Column As Global.System.Data.DataColumn
        
        Private _adjust4Column As Global.System.Data.DataColumn
        
        Private _adjust5Column As Global.System.Data.DataColumn
        
        Private _adjust6Column As Global.System.Data.DataColumn
        
        Private _calcNameColumn As Global.System.Data.DataColumn
        
        Private _calcOnColumn As Global.System.Data.DataColumn
        
        Private _detailColumn11 As Global.System.Data.DataColumn
        
        Private _detailColumn12 As Global.System.Data.DataColumn
        
        Private _detailColumn13 As Global.System.Data.DataColumn
        
        Private _amountColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EmployeeEEDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._employeeIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EEIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._eeIndexColumn
            End Get
        End Property
        
    End Class
    
End Class
