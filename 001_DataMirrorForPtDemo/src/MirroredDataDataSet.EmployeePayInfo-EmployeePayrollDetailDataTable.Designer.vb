Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeePayInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeePayInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._employeeIndexColumn = MyBase.Columns(StringLookup.GetString(676545984))
            Me._levelCol = MyBase.Columns(StringLookup.GetString(676439477))
            Me._useStandardCol = MyBase.Columns(StringLookup.GetString(676461784))
            Me._accountIndexCol = MyBase.Columns(StringLookup.GetString(676545888))
            Me._rateAmountCol = MyBase.Columns(StringLookup.GetString(676461770))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._employeeIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676545984), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._employeeIndexColumn)
            Me._levelCol = New Global.System.Data.DataColumn(StringLookup.GetString(676439477), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._levelCol)
            Me._useStandardCol = New Global.System.Data.DataColumn(StringLookup.GetString(676461784), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._useStandardCol)
            Me._accountIndexCol = New Global.System.Data.DataColumn(StringLookup.GetString(676545888), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountIndexCol)
            Me._rateAmountCol = New Global.System.Data.DataColumn(StringLookup.GetString(676461770), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._rateAmountCol)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me._employeeIndexColumn, Me._levelCol}, true))
            Me._employeeIndexColumn.AllowDBNull = false
            Me._levelCol.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEmployeePayInfoRow() As EmployeePayInfoRow
            Return CType(Me.NewRow,EmployeePayInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeePayInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeePayInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EmployeePayInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent EmployeePayInfoRowChanged(Me, New EmployeePayInfoRowChangeEvent(CType(e.Row,EmployeePayInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EmployeePayInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent EmployeePayInfoRowChanging(Me, New EmployeePayInfoRowChangeEvent(CType(e.Row,EmployeePayInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EmployeePayInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent EmployeePayInfoRowDeleted(Me, New EmployeePayInfoRowChangeEvent(CType(e.Row,EmployeePayInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EmployeePayInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent EmployeePayInfoRowDeleting(Me, New EmployeePayInfoRowChangeEvent(CType(e.Row,EmployeePayInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEmployeePayInfoRow(ByVal row As EmployeePayInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MirroredDataDataSet = New MirroredDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringLookup.GetString(676561706)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringLookup.GetString(676561857)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringLookup.GetString(676561809)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringLookup.GetString(676561793)
            attribute2.FixedValue = StringLookup.GetString(676461819)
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
    Public Class EmployeePayInfoRow
        Inherits Global.System.Data.DataRow
        
        Private _employeePayInfoTable As EmployeePayInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._employeePayInfoTable = CType(Me.Table,EmployeePayInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeIndex As Integer
            Get
                Return CType(Me(Me._employeePayInfoTable.EmployeeIndexColumn),Integer)
            End Get
            Set
                Me(Me._employeePayInfoTable.EmployeeIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Level As Short
            Get
                Return CType(Me(Me._employeePayInfoTable.LevelColumn),Short)
            End Get
            Set
                Me(Me._employeePayInfoTable.LevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseStandard As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeePayInfoTable.UseStandardColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676461722), e)
                End Try
            End Get
            Set
                Me(Me._employeePayInfoTable.UseStandardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountIndex As Integer
            Get
                Try 
                    Return CType(Me(Me._employeePayInfoTable.AccountIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676461897), e)
                End Try
            End Get
            Set
                Me(Me._employeePayInfoTable.AccountIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RateAmount As Double
            Get
                Try 
                    Return CType(Me(Me._employeePayInfoTable.RateAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676461881), e)
                End Try
            End Get
            Set
                Me(Me._employeePayInfoTable.RateAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUseStandardNull() As Boolean
            Return Me.IsNull(Me._employeePayInfoTable.UseStandardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUseStandardNull()
            Me(Me._employeePayInfoTable.UseStandardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAccountIndexNull() As Boolean
            Return Me.IsNull(Me._employeePayInfoTable.AccountIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAccountIndexNull()
            Me(Me._employeePayInfoTable.AccountIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRateAmountNull() As Boolean
            Return Me.IsNull(Me._employeePayInfoTable.RateAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRateAmountNull()
            Me(Me._employeePayInfoTable.RateAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class EmployeePayInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _eventRow As EmployeePayInfoRow
        
        Private _eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As EmployeePayInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._eventRow = row
            Me._eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row As EmployeePayInfoRow
            Get
                Return Me._eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me._eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EmployeePayrollDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeePayrollDetailRow)
        
        Private _employeeIndexColumn As Global.System.Data.DataColumn

        Private _quarterColumn As Global.System.Data.DataColumn

        Private _hoursLevel1Column As Global.System.Data.DataColumn

        Private _hoursLevel2Column As Global.System.Data.DataColumn

        Private _hoursLevel3Column As Global.System.Data.DataColumn

        Private _hoursLevel4Column As Global.System.Data.DataColumn

        Private _hoursLevel5Column As Global.System.Data.DataColumn

        Private _hoursLevel6Column As Global.System.Data.DataColumn

        Private _hoursLevel7Column As Global.System.Data.DataColumn

        Private _hoursLevel8Column As Global.System.Data.DataColumn

        Private _hoursLevel9Column As Global.System.Data.DataColumn

        Private _hoursLevel10Column As Global.System.Data.DataColumn

        Private _hoursLevel11Column As Global.System.Data.DataColumn

        Private _hoursLevel12Column As Global.System.Data.DataColumn

        Private _hoursLevel13Column As Global.System.Data.DataColumn

        Private _hoursLevel14Column As Global.System.Data.DataColumn

        Private _hoursLevel15Column As Global.System.Data.DataColumn

        Private _hoursLevel16Column As Global.System.Data.DataColumn

        Private _hoursLevel17Column As Global.System.Data.DataColumn

        Private _hoursLevel18Column As Global.System.Data.DataColumn

        Private _hoursLevel19Column As Global.System.Data.DataColumn

        Private _hoursLevel20Column As Global.System.Data.DataColumn

        Private _payLevel1Column As Global.System.Data.DataColumn

        Private _payLevel2Column As Global.System.Data.DataColumn

        Private _payLevel3Column As Global.System.Data.DataColumn

        Private _payLevel4Column As Global.System.Data.DataColumn

        Private _payLevel5Column As Global.System.Data.DataColumn

        Private _payLevel6Column As Global.System.Data.DataColumn

        Private _payLevel7Column As Global.System.Data.DataColumn

        Private _payLevel8Column As Global.System.Data.DataColumn

        Private _payLevel9Column As Global.System.Data.DataColumn

        Private _payLevel10Column As Global.System.Data.DataColumn

        Private _payLevel11Column As Global.System.Data.DataColumn

        Private _payLevel12Column As Global.System.Data.DataColumn

        Private _payLevel13Column As Global.System.Data.DataColumn

        Private _payLevel14Column As Global.System.Data.DataColumn

        Private _payLevel15Column As Global.System.Data.DataColumn

        Private _payLevel16Column As Global.System.Data.DataColumn

        Private _payLevel17Column As Global.System.Data.DataColumn

        Private _payLevel18Column As Global.System.Data.DataColumn

        Private _payLevel19Column As Global.System.Data.DataColumn

        Private _payLevel20Column As Global.System.Data.DataColumn

        Private _payrollColumn21 As Global.System.Data.DataColumn

        Private _payrollColumn22 As Global.System.Data.DataColumn

        Private _ee1Column As Global.System.Data.DataColumn

        Private _ee2Column As Global.System.Data.DataColumn

        Private _ee3Column As Global.System.Data.DataColumn

        Private _ee4Column As Global.System.Data.DataColumn

        Private _ee5Column As Global.System.Data.DataColumn

        Private _ee6Column As Global.System.Data.DataColumn

        Private _ee7Column As Global.System.Data.DataColumn

        Private _ee8Column As Global.System.Data.DataColumn

        Private _ee9Column As Global.System.Data.DataColumn

        Private _ee10Column As Global.System.Data.DataColumn

        Private _ee11Column As Global.System.Data.DataColumn

        Private _ee12Column As Global.System.Data.DataColumn

        Private _ee13Column As Global.System.Data.DataColumn

        Private _ee14Column As Global.System.Data.DataColumn

        Private _ee15Column As Global.System.Data.DataColumn

        Private _ee16Column As Global.System.Data.DataColumn

        Private _ee17Column As Global.System.Data.DataColumn

        Private _ee18Column As Global.System.Data.DataColumn

        Private _ee19Column As Global.System.Data.DataColumn

        Private _ee20Column As Global.System.Data.DataColumn

        Private _ee21Column As Global.System.Data.DataColumn

        Private _ee22Column As Global.System.Data.DataColumn

        Private _ee23Column As Global.System.Data.DataColumn

        Private _ee24Column As Global.System.Data.DataColumn

        Private _ee25Column As Global.System.Data.DataColumn

        Private _ee26Column As Global.System.Data.DataColumn

        Private _ee27Column As Global.System.Data.DataColumn

        Private _ee28Column As Global.System.Data.DataColumn

        Private _ee29Column As Global.System.Data.DataColumn

        Private _ee30Column As Global.System.Data.DataColumn

        Private _er1Column As Global.System.Data.DataColumn

        Private _er2Column As Global.System.Data.DataColumn

        Private _er3Column As Global.System.Data.DataColumn

        Private _er4Column As Global.System.Data.DataColumn

        Private _er5Column As Global.System.Data.DataColumn

        Private _er6Column As Global.System.Data.DataColumn

        Private _er7Column As Global.System.Data.DataColumn

        Private _er8Column As Global.System.Data.DataColumn

        Private _er9Column As Global.System.Data.DataColumn

        Private _er10Column As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringLookup.GetString(676462071)
            Me.BeginInit
            Me.InitializeColumns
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
            Me.InitColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeIndexColumn As Global.System.Data.DataColumn
            Get
                Return Me._employeeIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuarterColumn As Global.System.Data.DataColumn
            Get
                Return Me._quarterColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel1Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel2Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel3Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel3Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel4Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel4Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel5Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel5Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel6Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel6Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel7Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel7Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel8Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel8Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel9Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel9Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel10Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel10Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel11Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel11Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel12Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel12Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel13Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel13Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel14Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel14Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel15Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel15Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel16Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel16Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel17Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel17Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel18Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel18Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel19Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel19Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursLevel20Column As Global.System.Data.DataColumn
            Get
                Return Me._hoursLevel20Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel1Column As Global.System.Data.DataColumn
            Get
                Return Me._payLevel1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel2Column As Global.System.Data.DataColumn
            Get
                Return Me._payLevel2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel3Column As Global.System.Data.DataColumn
            Get
                Return Me._payLevel3Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel4Column As Global.System.Data.DataColumn
            Get
                Return Me._payLevel4Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel5Column As Global.System.Data.DataColumn
            Get
                Return Me._payLevel5Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel6Column As Global.System.Data.DataColumn
            Get
                Return Me._payLevel6Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel7Column As Global.System.Data.DataColumn
            Get
                Return Me._payLevel7Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel8Column As Global.System.Data.DataColumn
            Get
                Return Me._payLevel8Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel9Column As Global.System.Data.DataColumn
            Get
                Return Me._payLevel9Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel10Column As Global.System.Data.DataColumn
            Get
                Return Me._payLevel10Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel11Column As Global.System.Data.DataColumn
            Get
                Return Me._payLevel11Column
            End Get
        End Property
        
    End Class
    
End Class
