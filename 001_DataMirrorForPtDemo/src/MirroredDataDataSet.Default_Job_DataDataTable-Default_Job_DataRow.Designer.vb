Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Default_Job_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Default_Job_DataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomFieldLabel1Column() As Global.System.Data.DataColumn
            Get
                Return Me._customFieldLabel1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomFieldLabel2Column() As Global.System.Data.DataColumn
            Get
                Return Me._customFieldLabel2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomFieldLabel3Column() As Global.System.Data.DataColumn
            Get
                Return Me._customFieldLabel3Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomFieldLabel4Column() As Global.System.Data.DataColumn
            Get
                Return Me._customFieldLabel4Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomFieldLabel5Column() As Global.System.Data.DataColumn
            Get
                Return Me._customFieldLabel5Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._guidColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LaborBurdenAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobDataColumn13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LaborBurdenPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobDataColumn14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobDataColumn15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NLabelsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobDataColumn16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayRetainageAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobDataColumn17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProgBillingMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobDataColumn18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecRetainageAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobDataColumn19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RetainagePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobDataColumn20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APJobWarningColumn() As Global.System.Data.DataColumn
            Get
                Return Me._apJobWarningColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARJobWarningColumn() As Global.System.Data.DataColumn
            Get
                Return Me._arJobWarningColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As Default_Job_DataRow
            Get
                Return CType(Me.Rows(index),Default_Job_DataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Job_DataRowChanging As Default_Job_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Job_DataRowChanged As Default_Job_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Job_DataRowDeleting As Default_Job_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Job_DataRowDeleted As Default_Job_DataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDefault_Job_DataRow(ByVal row As Default_Job_DataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDefault_Job_DataRow( _
                    ByVal Index As Short,  _
                    ByVal AppLaborBurdenAccount As Integer,  _
                    ByVal CustomFieldEnabled1 As Boolean,  _
                    ByVal CustomFieldEnabled2 As Boolean,  _
                    ByVal CustomFieldEnabled3 As Boolean,  _
                    ByVal CustomFieldEnabled4 As Boolean,  _
                    ByVal CustomFieldEnabled5 As Boolean,  _
                    ByVal CustomFieldLabel1 As String,  _
                    ByVal CustomFieldLabel2 As String,  _
                    ByVal CustomFieldLabel3 As String,  _
                    ByVal CustomFieldLabel4 As String,  _
                    ByVal CustomFieldLabel5 As String,  _
                    ByVal GUID As String,  _
                    ByVal LaborBurdenAccount As Integer,  _
                    ByVal LaborBurdenPercent As Double,  _
                    ByVal LastUpdateCounter As Integer,  _
                    ByVal NLabels As Short,  _
                    ByVal PayRetainageAccount As Integer,  _
                    ByVal ProgBillingMethod As Integer,  _
                    ByVal RecRetainageAccount As Integer,  _
                    ByVal RetainagePercent As Double,  _
                    ByVal APJobWarning As Boolean,  _
                    ByVal ARJobWarning As Boolean) As Default_Job_DataRow
            Dim rowDefault_Job_DataRow As Default_Job_DataRow = CType(Me.NewRow,Default_Job_DataRow)
            Dim columnValuesArray() As Object = New Object() {Index, AppLaborBurdenAccount, CustomFieldEnabled1, CustomFieldEnabled2, CustomFieldEnabled3, CustomFieldEnabled4, CustomFieldEnabled5, CustomFieldLabel1, CustomFieldLabel2, CustomFieldLabel3, CustomFieldLabel4, CustomFieldLabel5, GUID, LaborBurdenAccount, LaborBurdenPercent, LastUpdateCounter, NLabels, PayRetainageAccount, ProgBillingMethod, RecRetainageAccount, RetainagePercent, APJobWarning, ARJobWarning}
            rowDefault_Job_DataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefault_Job_DataRow)
            Return rowDefault_Job_DataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIndex(ByVal Index As Short) As Default_Job_DataRow
            Return CType(Me.Rows.Find(New Object() {Index}),Default_Job_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Default_Job_DataDataTable = CType(MyBase.Clone,Default_Job_DataDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Default_Job_DataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me._indexColumn = MyBase.Columns(StringLookup.GetString(676542370))
            Me._appLaborBurdenAccountColumn = MyBase.Columns(StringLookup.GetString(676441410))
            Me._customFieldEnabled1Column = MyBase.Columns(StringLookup.GetString(676480218))
            Me._customFieldEnabled2Column = MyBase.Columns(StringLookup.GetString(676480196))
            Me._customFieldEnabled3Column = MyBase.Columns(StringLookup.GetString(676480238))
            Me._customFieldEnabled4Column = MyBase.Columns(StringLookup.GetString(676480136))
            Me._customFieldEnabled5Column = MyBase.Columns(StringLookup.GetString(676480178))
            Me._customFieldLabel1Column = MyBase.Columns(StringLookup.GetString(676480082))
            Me._customFieldLabel2Column = MyBase.Columns(StringLookup.GetString(676480122))
            Me._customFieldLabel3Column = MyBase.Columns(StringLookup.GetString(676480098))
            Me._customFieldLabel4Column = MyBase.Columns(StringLookup.GetString(676480010))
            Me._customFieldLabel5Column = MyBase.Columns(StringLookup.GetString(676480050))
            Me._guidColumn = MyBase.Columns(StringLookup.GetString(676561584))
            Me._jobDataColumn13 = MyBase.Columns(StringLookup.GetString(676441454))
            Me._jobDataColumn14 = MyBase.Columns(StringLookup.GetString(676546112))
            Me._jobDataColumn15 = MyBase.Columns(StringLookup.GetString(676561737))
            Me._jobDataColumn16 = MyBase.Columns(StringLookup.GetString(676480817))
            Me._jobDataColumn17 = MyBase.Columns(StringLookup.GetString(676441367))
            Me._jobDataColumn18 = MyBase.Columns(StringLookup.GetString(676441393))
            Me._jobDataColumn19 = MyBase.Columns(StringLookup.GetString(676441561))
            Me._jobDataColumn20 = MyBase.Columns(StringLookup.GetString(676546211))
            Me._apJobWarningColumn = MyBase.Columns(StringLookup.GetString(676441539))
            Me._arJobWarningColumn = MyBase.Columns(StringLookup.GetString(676441590))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me._indexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542370), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._indexColumn)
            Me._appLaborBurdenAccountColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676441410), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._appLaborBurdenAccountColumn)
            Me._customFieldEnabled1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480218), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled1Column)
            Me._customFieldEnabled2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480196), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled2Column)
            Me._customFieldEnabled3Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480238), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled3Column)
            Me._customFieldEnabled4Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480136), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled4Column)
            Me._customFieldEnabled5Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480178), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled5Column)
            Me._customFieldLabel1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480082), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel1Column)
            Me._customFieldLabel2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480122), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel2Column)
            Me._customFieldLabel3Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480098), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel3Column)
            Me._customFieldLabel4Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel4Column)
            Me._customFieldLabel5Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480050), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel5Column)
            Me._guidColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._guidColumn)
            Me._jobDataColumn13 = New Global.System.Data.DataColumn(StringLookup.GetString(676441454), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobDataColumn13)
            Me._jobDataColumn14 = New Global.System.Data.DataColumn(StringLookup.GetString(676546112), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobDataColumn14)
            Me._jobDataColumn15 = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobDataColumn15)
            Me._jobDataColumn16 = New Global.System.Data.DataColumn(StringLookup.GetString(676480817), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobDataColumn16)
            Me._jobDataColumn17 = New Global.System.Data.DataColumn(StringLookup.GetString(676441367), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobDataColumn17)
            Me._jobDataColumn18 = New Global.System.Data.DataColumn(StringLookup.GetString(676441393), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobDataColumn18)
            Me._jobDataColumn19 = New Global.System.Data.DataColumn(StringLookup.GetString(676441561), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobDataColumn19)
            Me._jobDataColumn20 = New Global.System.Data.DataColumn(StringLookup.GetString(676546211), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobDataColumn20)
            Me._apJobWarningColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676441539), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._apJobWarningColumn)
            Me._arJobWarningColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676441590), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._arJobWarningColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me._indexColumn}, true))
            Me._indexColumn.AllowDBNull = false
            Me._indexColumn.Unique = true
            Me._customFieldLabel1Column.MaxLength = 16
            Me._customFieldLabel2Column.MaxLength = 16
            Me._customFieldLabel3Column.MaxLength = 16
            Me._customFieldLabel4Column.MaxLength = 16
            Me._customFieldLabel5Column.MaxLength = 16
            Me._guidColumn.MaxLength = 39
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDefault_Job_DataRow() As Default_Job_DataRow
            Return CType(Me.NewRow,Default_Job_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Default_Job_DataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Default_Job_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Default_Job_DataRowChangedEvent) Is Nothing) Then
                RaiseEvent Default_Job_DataRowChanged(Me, New Default_Job_DataRowChangeEvent(CType(e.Row,Default_Job_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Default_Job_DataRowChangingEvent) Is Nothing) Then
                RaiseEvent Default_Job_DataRowChanging(Me, New Default_Job_DataRowChangeEvent(CType(e.Row,Default_Job_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Default_Job_DataRowDeletedEvent) Is Nothing) Then
                RaiseEvent Default_Job_DataRowDeleted(Me, New Default_Job_DataRowChangeEvent(CType(e.Row,Default_Job_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Default_Job_DataRowDeletingEvent) Is Nothing) Then
                RaiseEvent Default_Job_DataRowDeleting(Me, New Default_Job_DataRowChangeEvent(CType(e.Row,Default_Job_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDefault_Job_DataRow(ByVal row As Default_Job_DataRow)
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
            attribute2.FixedValue = StringLookup.GetString(676441497)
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
    Partial Public Class Default_Job_DataRow
        Inherits Global.System.Data.DataRow
        
        Private _table As Default_Job_DataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,Default_Job_DataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Index() As Short
            Get
                Return CType(Me(Me._table.IndexColumn),Short)
            End Get
            Set
                Me(Me._table.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AppLaborBurdenAccount() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.AppLaborBurdenAccountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676441529), e)
                End Try
            End Get
            Set
                Me(Me._table.AppLaborBurdenAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldEnabled1() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.CustomFieldEnabled1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676441699), e)
                End Try
            End Get
            Set
                Me(Me._table.CustomFieldEnabled1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldEnabled2() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.CustomFieldEnabled2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676441803), e)
                End Try
            End Get
            Set
                Me(Me._table.CustomFieldEnabled2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldEnabled3() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.CustomFieldEnabled3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676441779), e)
                End Try
            End Get
            Set
                Me(Me._table.CustomFieldEnabled3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldEnabled4() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.CustomFieldEnabled4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676441883), e)
                End Try
            End Get
            Set
                Me(Me._table.CustomFieldEnabled4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldEnabled5() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.CustomFieldEnabled5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676442051), e)
                End Try
            End Get
            Set
                Me(Me._table.CustomFieldEnabled5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldLabel1() As String
            Get
                Try 
                    Return CType(Me(Me._table.CustomFieldLabel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676442027), e)
                End Try
            End Get
            Set
                Me(Me._table.CustomFieldLabel1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
