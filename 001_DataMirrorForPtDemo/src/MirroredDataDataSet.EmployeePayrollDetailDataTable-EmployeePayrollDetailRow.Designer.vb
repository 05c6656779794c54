Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeePayrollDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeePayrollDetailRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._employeeIndexColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676545984), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._employeeIndexColumn)
            Me._quarterColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676461971), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._quarterColumn)
            Me._hoursLevel1Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676461953), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel1Column)
            Me._hoursLevel2Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462003), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel2Column)
            Me._hoursLevel3Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676461989), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel3Column)
            Me._hoursLevel4Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462167), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel4Column)
            Me._hoursLevel5Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462201), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel5Column)
            Me._hoursLevel6Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462187), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel6Column)
            Me._hoursLevel7Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462109), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel7Column)
            Me._hoursLevel8Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462095), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel8Column)
            Me._hoursLevel9Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462129), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel9Column)
            Me._hoursLevel10Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462115), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel10Column)
            Me._hoursLevel11Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462294), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel11Column)
            Me._hoursLevel12Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462329), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel12Column)
            Me._hoursLevel13Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462316), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel13Column)
            Me._hoursLevel14Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462239), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel14Column)
            Me._hoursLevel15Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462210), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel15Column)
            Me._hoursLevel16Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462261), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel16Column)
            Me._hoursLevel17Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462424), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel17Column)
            Me._hoursLevel18Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462411), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel18Column)
            Me._hoursLevel19Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462462), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel19Column)
            Me._hoursLevel20Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462433), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hoursLevel20Column)
            Me._payLevel1Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541132), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel1Column)
            Me._payLevel2Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541180), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel2Column)
            Me._payLevel3Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541164), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel3Column)
            Me._payLevel4Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541084), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel4Column)
            Me._payLevel5Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541068), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel5Column)
            Me._payLevel6Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541116), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel6Column)
            Me._payLevel7Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541100), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel7Column)
            Me._payLevel8Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541276), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel8Column)
            Me._payLevel9Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541260), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel9Column)
            Me._payLevel10Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541308), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel10Column)
            Me._payLevel11Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541293), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel11Column)
            Me._payLevel12Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541214), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel12Column)
            Me._payLevel13Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541199), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel13Column)
            Me._payLevel14Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541232), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel14Column)
            Me._payLevel15Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541217), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel15Column)
            Me._payLevel16Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541394), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel16Column)
            Me._payLevel17Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541379), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel17Column)
            Me._payLevel18Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541428), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel18Column)
            Me._payLevel19Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541413), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel19Column)
            Me._payLevel20Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541334), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel20Column)
            Me._payrollColumn21 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462356), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payrollColumn21)
            Me._payrollColumn22 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676447401), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payrollColumn22)
            Me._ee1Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462336), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee1Column)
            Me._ee2Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462394), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee2Column)
            Me._ee3Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462388), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee3Column)
            Me._ee4Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462382), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee4Column)
            Me._ee5Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462552), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee5Column)
            Me._ee6Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462546), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee6Column)
            Me._ee7Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462540), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee7Column)
            Me._ee8Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462534), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee8Column)
            Me._ee9Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462576), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee9Column)
            Me._ee10Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462570), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee10Column)
            Me._ee11Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462565), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee11Column)
            Me._ee12Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462480), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee12Column)
            Me._ee13Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462475), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee13Column)
            Me._ee14Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462470), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee14Column)
            Me._ee15Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462513), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee15Column)
            Me._ee16Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462508), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee16Column)
            Me._ee17Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462503), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee17Column)
            Me._ee18Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458578), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee18Column)
            Me._ee19Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458573), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee19Column)
            Me._ee20Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458616), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee20Column)
            Me._ee21Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458611), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee21Column)
            Me._ee22Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458606), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee22Column)
            Me._ee23Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458521), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee23Column)
            Me._ee24Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458516), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee24Column)
            Me._ee25Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458511), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee25Column)
            Me._ee26Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458554), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee26Column)
            Me._ee27Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458549), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee27Column)
            Me._ee28Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458528), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee28Column)
            Me._ee29Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458715), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee29Column)
            Me._ee30Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458710), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ee30Column)
            Me._er1Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458689), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._er1Column)
            Me._er2Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458747), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._er2Column)
            Me._er3Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458741), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._er3Column)
            Me._er4Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458735), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._er4Column)
            Me._er5Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458649), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._er5Column)
            Me._er6Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458643), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._er6Column)
            Me._er7Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458637), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._er7Column)
            Me._er8Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458631), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._er8Column)
            Me._er9Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458673), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._er9Column)
            Me._er10Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676458667), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._er10Column)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me._employeeIndexColumn, Me._quarterColumn}, true))
            Me._employeeIndexColumn.AllowDBNull = false
            Me._quarterColumn.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEmployeePayrollDetailRow() As EmployeePayrollDetailRow
            Return CType(Me.NewRow,EmployeePayrollDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeePayrollDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeePayrollDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EmployeePayrollDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent EmployeePayrollDetailRowChanged(Me, New EmployeePayrollDetailRowChangeEvent(CType(e.Row,EmployeePayrollDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EmployeePayrollDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent EmployeePayrollDetailRowChanging(Me, New EmployeePayrollDetailRowChangeEvent(CType(e.Row,EmployeePayrollDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EmployeePayrollDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent EmployeePayrollDetailRowDeleted(Me, New EmployeePayrollDetailRowChangeEvent(CType(e.Row,EmployeePayrollDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EmployeePayrollDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent EmployeePayrollDetailRowDeleting(Me, New EmployeePayrollDetailRowChangeEvent(CType(e.Row,EmployeePayrollDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEmployeePayrollDetailRow(ByVal row As EmployeePayrollDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MirroredDataDataSet = New MirroredDataDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = Global.StringLookup.GetString(676561706)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = Global.StringLookup.GetString(676561857)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = Global.StringLookup.GetString(676561809)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = Global.StringLookup.GetString(676561793)
            attribute2.FixedValue = Global.StringLookup.GetString(676458662)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class EmployeePayrollDetailRow
        Inherits Global.System.Data.DataRow
        
        Private _detailTable As EmployeePayrollDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._detailTable = CType(Me.Table,EmployeePayrollDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeIndex() As Integer
            Get
                Return CType(Me(Me._detailTable.EmployeeIndexColumn),Integer)
            End Get
            Set
                Me(Me._detailTable.EmployeeIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quarter() As Short
            Get
                Return CType(Me(Me._detailTable.QuarterColumn),Short)
            End Get
            Set
                Me(Me._detailTable.QuarterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursLevel1() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.HoursLevel1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676458875), e)
                End Try
            End Get
            Set
                Me(Me._detailTable.HoursLevel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursLevel2() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.HoursLevel2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676458784), e)
                End Try
            End Get
            Set
                Me(Me._detailTable.HoursLevel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursLevel3() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.HoursLevel3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676458901), e)
                End Try
            End Get
            Set
                Me(Me._detailTable.HoursLevel3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursLevel4() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.HoursLevel4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676459130), e)
                End Try
            End Get
            Set
                Me(Me._detailTable.HoursLevel4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursLevel5() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.HoursLevel5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676459055), e)
                End Try
            End Get
            Set
                Me(Me._detailTable.HoursLevel5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursLevel6() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.HoursLevel6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676459156), e)
                End Try
            End Get
            Set
                Me(Me._detailTable.HoursLevel6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursLevel7() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.HoursLevel7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676459385), e)
                End Try
            End Get
            Set
                Me(Me._detailTable.HoursLevel7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursLevel8() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.HoursLevel8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676459310), e)
                End Try
            End Get
            Set
                Me(Me._detailTable.HoursLevel8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursLevel9() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.HoursLevel9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676459411), e)
                End Try
            End Get
            Set
                Me(Me._detailTable.HoursLevel9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HoursLevel10() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.HoursLevel10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676459640), e)
                End Try
            End Get
            Set
                Me(Me._detailTable.HoursLevel10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
