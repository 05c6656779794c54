Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Default_Inventory_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Default_Inventory_DataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._extraColumn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncPOOnQtyAvailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._extraColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncWkTkOnQtyAvailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._extraColumn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me._extraColumn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NextWorkTicketNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._extraColumn5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NLabelsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._extraColumn6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutStkWarnSalInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me._extraColumn7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OutStkWarnSalOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me._extraColumn8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserDoesNotWantUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me._extraColumn9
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As Default_Inventory_DataRow
            Get
                Return CType(Me.Rows(index),Default_Inventory_DataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Inventory_DataRowChanging As Default_Inventory_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Inventory_DataRowChanged As Default_Inventory_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Inventory_DataRowDeleting As Default_Inventory_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Inventory_DataRowDeleted As Default_Inventory_DataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDefault_Inventory_DataRow(ByVal row As Default_Inventory_DataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDefault_Inventory_DataRow(ByVal Index As Short, ByVal AllowDupUpcSkuVal As Boolean, ByVal AlwDupPtNoForVend As Boolean, ByVal ATCrtPODropShip As Boolean, ByVal ATCrtPONonDropShip As Boolean, ByVal ATCrtPOWorkTickets As Boolean, ByVal CustomFieldEnabled1 As Boolean, ByVal CustomFieldEnabled2 As Boolean, ByVal CustomFieldEnabled3 As Boolean, ByVal CustomFieldEnabled4 As Boolean, ByVal CustomFieldEnabled5 As Boolean, ByVal CustomFieldLabel1 As String, ByVal CustomFieldLabel2 As String, ByVal CustomFieldLabel3 As String, ByVal CustomFieldLabel4 As String, ByVal CustomFieldLabel5 As String, ByVal DefaultClass As Integer, ByVal GLFreightAccountIndex As Integer, ByVal GUID As String, ByVal IncPOOnQtyAvail As Boolean, ByVal IncWkTkOnQtyAvail As Boolean, ByVal LastUpdateCounter As Integer, ByVal NextWorkTicketNo As String, ByVal NLabels As Short, ByVal OutStkWarnSalInv As Short, ByVal OutStkWarnSalOrder As Short, ByVal UserDoesNotWantUM As Boolean) As Default_Inventory_DataRow
            Dim rowDefault_Inventory_DataRow As Default_Inventory_DataRow = CType(Me.NewRow,Default_Inventory_DataRow)
            Dim columnValuesArray() As Object = New Object() {Index, AllowDupUpcSkuVal, AlwDupPtNoForVend, ATCrtPODropShip, ATCrtPONonDropShip, ATCrtPOWorkTickets, CustomFieldEnabled1, CustomFieldEnabled2, CustomFieldEnabled3, CustomFieldEnabled4, CustomFieldEnabled5, CustomFieldLabel1, CustomFieldLabel2, CustomFieldLabel3, CustomFieldLabel4, CustomFieldLabel5, DefaultClass, GLFreightAccountIndex, GUID, IncPOOnQtyAvail, IncWkTkOnQtyAvail, LastUpdateCounter, NextWorkTicketNo, NLabels, OutStkWarnSalInv, OutStkWarnSalOrder, UserDoesNotWantUM}
            rowDefault_Inventory_DataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefault_Inventory_DataRow)
            Return rowDefault_Inventory_DataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIndex(ByVal Index As Short) As Default_Inventory_DataRow
            Return CType(Me.Rows.Find(New Object() {Index}),Default_Inventory_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Default_Inventory_DataDataTable = CType(MyBase.Clone,Default_Inventory_DataDataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Default_Inventory_DataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me._indexColumn = MyBase.Columns(Global.StringLookup.GetString(676542370))
            Me._allowDupUpcSkuValColumn = MyBase.Columns(Global.StringLookup.GetString(676442584))
            Me._alwDupPtNoForVendColumn = MyBase.Columns(Global.StringLookup.GetString(676442560))
            Me._atCrtPODropShipColumn = MyBase.Columns(Global.StringLookup.GetString(676442600))
            Me._atCrtPONonDropShipColumn = MyBase.Columns(Global.StringLookup.GetString(676442526))
            Me._atCrtPOWorkTicketsColumn = MyBase.Columns(Global.StringLookup.GetString(676442503))
            Me._customFieldEnabled1Column = MyBase.Columns(Global.StringLookup.GetString(676480218))
            Me._customFieldEnabled2Column = MyBase.Columns(Global.StringLookup.GetString(676480196))
            Me._customFieldEnabled3Column = MyBase.Columns(Global.StringLookup.GetString(676480238))
            Me._customFieldEnabled4Column = MyBase.Columns(Global.StringLookup.GetString(676480136))
            Me._customFieldEnabled5Column = MyBase.Columns(Global.StringLookup.GetString(676480178))
            Me._customFieldLabel1Column = MyBase.Columns(Global.StringLookup.GetString(676480082))
            Me._customFieldLabel2Column = MyBase.Columns(Global.StringLookup.GetString(676480122))
            Me._customFieldLabel3Column = MyBase.Columns(Global.StringLookup.GetString(676480098))
            Me._customFieldLabel4Column = MyBase.Columns(Global.StringLookup.GetString(676480010))
            Me._customFieldLabel5Column = MyBase.Columns(Global.StringLookup.GetString(676480050))
            Me._defaultClassColumn = MyBase.Columns(Global.StringLookup.GetString(676442528))
            Me._glFreightAccountIndexColumn = MyBase.Columns(Global.StringLookup.GetString(676442707))
            Me._extraColumn1 = MyBase.Columns(Global.StringLookup.GetString(676561584))
            Me._extraColumn2 = MyBase.Columns(Global.StringLookup.GetString(676442751))
            Me._extraColumn3 = MyBase.Columns(Global.StringLookup.GetString(676442725))
            Me._extraColumn4 = MyBase.Columns(Global.StringLookup.GetString(676561737))
            Me._extraColumn5 = MyBase.Columns(Global.StringLookup.GetString(676442637))
            Me._extraColumn6 = MyBase.Columns(Global.StringLookup.GetString(676480817))
            Me._extraColumn7 = MyBase.Columns(Global.StringLookup.GetString(676442676))
            Me._extraColumn8 = MyBase.Columns(Global.StringLookup.GetString(676442843))
            Me._extraColumn9 = MyBase.Columns(Global.StringLookup.GetString(676442820))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me._indexColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676542370), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._indexColumn)
            Me._allowDupUpcSkuValColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442584), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._allowDupUpcSkuValColumn)
            Me._alwDupPtNoForVendColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442560), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._alwDupPtNoForVendColumn)
            Me._atCrtPODropShipColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442600), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._atCrtPODropShipColumn)
            Me._atCrtPONonDropShipColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442526), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._atCrtPONonDropShipColumn)
            Me._atCrtPOWorkTicketsColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442503), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._atCrtPOWorkTicketsColumn)
            Me._customFieldEnabled1Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676480218), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled1Column)
            Me._customFieldEnabled2Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676480196), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled2Column)
            Me._customFieldEnabled3Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676480238), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled3Column)
            Me._customFieldEnabled4Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676480136), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled4Column)
            Me._customFieldEnabled5Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676480178), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled5Column)
            Me._customFieldLabel1Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676480082), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel1Column)
            Me._customFieldLabel2Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676480122), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel2Column)
            Me._customFieldLabel3Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676480098), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel3Column)
            Me._customFieldLabel4Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676480010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel4Column)
            Me._customFieldLabel5Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676480050), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel5Column)
            Me._defaultClassColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442528), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._defaultClassColumn)
            Me._glFreightAccountIndexColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442707), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._glFreightAccountIndexColumn)
            Me._extraColumn1 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn1)
            Me._extraColumn2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442751), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn2)
            Me._extraColumn3 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442725), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn3)
            Me._extraColumn4 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn4)
            Me._extraColumn5 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442637), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn5)
            Me._extraColumn6 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676480817), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn6)
            Me._extraColumn7 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442676), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn7)
            Me._extraColumn8 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442843), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn8)
            Me._extraColumn9 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676442820), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn9)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me._indexColumn}, true))
            Me._indexColumn.AllowDBNull = false
            Me._indexColumn.Unique = true
            Me._customFieldLabel1Column.MaxLength = 16
            Me._customFieldLabel2Column.MaxLength = 16
            Me._customFieldLabel3Column.MaxLength = 16
            Me._customFieldLabel4Column.MaxLength = 16
            Me._customFieldLabel5Column.MaxLength = 16
            Me._extraColumn1.MaxLength = 39
            Me._extraColumn5.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDefault_Inventory_DataRow() As Default_Inventory_DataRow
            Return CType(Me.NewRow,Default_Inventory_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Default_Inventory_DataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Default_Inventory_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Default_Inventory_DataRowChanged(Me, New Default_Inventory_DataRowChangeEvent(CType(e.Row,Default_Inventory_DataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Default_Inventory_DataRowChanging(Me, New Default_Inventory_DataRowChangeEvent(CType(e.Row,Default_Inventory_DataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Default_Inventory_DataRowDeleted(Me, New Default_Inventory_DataRowChangeEvent(CType(e.Row,Default_Inventory_DataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Default_Inventory_DataRowDeleting(Me, New Default_Inventory_DataRowChangeEvent(CType(e.Row,Default_Inventory_DataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDefault_Inventory_DataRow(ByVal row As Default_Inventory_DataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MirroredDataDataSet = New MirroredDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.StringLookup.GetString(676561706)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Global.StringLookup.GetString(676561857)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.StringLookup.GetString(676561809)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.StringLookup.GetString(676561793)
            attribute2.FixedValue = Global.StringLookup.GetString(676442860)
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
    Partial Public Class Default_Inventory_DataRow
        Inherits Global.System.Data.DataRow
        
        Private _inventoryTable As Default_Inventory_DataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._inventoryTable = CType(Me.Table,Default_Inventory_DataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Index() As Short
            Get
                Return CType(Me(Me._inventoryTable.IndexColumn),Short)
            End Get
            Set
                Me(Me._inventoryTable.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowDupUpcSkuVal() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.AllowDupUpcSkuValColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676442754), e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.AllowDupUpcSkuValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlwDupPtNoForVend() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.AlwDupPtNoForVendColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676442990), e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.AlwDupPtNoForVendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATCrtPODropShip() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.ATCrtPODropShipColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676443082), e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.ATCrtPODropShipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATCrtPONonDropShip() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.ATCrtPONonDropShipColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676443060), e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.ATCrtPONonDropShipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATCrtPOWorkTickets() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.ATCrtPOWorkTicketsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676443153), e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.ATCrtPOWorkTicketsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldEnabled1() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.CustomFieldEnabled1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676443390), e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.CustomFieldEnabled1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldEnabled2() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.CustomFieldEnabled2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676443484), e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.CustomFieldEnabled2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
