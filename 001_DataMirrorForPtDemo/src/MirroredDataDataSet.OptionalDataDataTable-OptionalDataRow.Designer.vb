Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OptionalDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of OptionalDataRow)
        
        Private _indexColumn As Global.System.Data.DataColumn
        
        Private _includeCustomerHistoryColumn As Global.System.Data.DataColumn
        
        Private _includeJrnlHdrDirectDepositColumn As Global.System.Data.DataColumn
        
        Private _includeVendorHistoryColumn As Global.System.Data.DataColumn
        
        Private _startingPeriodColumn As Global.System.Data.DataColumn
        
        Private _includeLineItemAttributesColumn As Global.System.Data.DataColumn
        
        Private _includeLineItemComponentsColumn As Global.System.Data.DataColumn
        
        Private _includeLineItemHistoryColumn As Global.System.Data.DataColumn
        
        Private _includeLineItemPriceLevelsColumn As Global.System.Data.DataColumn
        
        Private _includeChartHistoryColumn As Global.System.Data.DataColumn
        
        Private _includeChartPurgeDataColumn As Global.System.Data.DataColumn
        
        Private _includeEmployeeEEDetailColumn As Global.System.Data.DataColumn
        
        Private _includeEmployeeERDetailColumn As Global.System.Data.DataColumn
        
        Private _includeEmployeePayInfoColumn As Global.System.Data.DataColumn
        
        Private _includeEmployeePayrollDetailColumn As Global.System.Data.DataColumn
        
        Private _includeEmployeeDirectDepositDataColumn As Global.System.Data.DataColumn
        
        Private _includeAttachmentsColumn As Global.System.Data.DataColumn
        
        Private _includeBudgetsColumn As Global.System.Data.DataColumn
        
        Private _journalStartDateColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitColumns()
            Me._indexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542370), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._indexColumn)
            Me._includeCustomerHistoryColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676422818), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeCustomerHistoryColumn)
            Me._includeJrnlHdrDirectDepositColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676422991), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeJrnlHdrDirectDepositColumn)
            Me._includeVendorHistoryColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423009), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeVendorHistoryColumn)
            Me._startingPeriodColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676422924), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._startingPeriodColumn)
            Me._includeLineItemAttributesColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676422961), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeLineItemAttributesColumn)
            Me._includeLineItemComponentsColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423121), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeLineItemComponentsColumn)
            Me._includeLineItemHistoryColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423153), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeLineItemHistoryColumn)
            Me._includeLineItemPriceLevelsColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423070), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeLineItemPriceLevelsColumn)
            Me._includeChartHistoryColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423103), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeChartHistoryColumn)
            Me._includeChartPurgeDataColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423257), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeChartPurgeDataColumn)
            Me._includeEmployeeEEDetailColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423237), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeEmployeeEEDetailColumn)
            Me._includeEmployeeERDetailColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423267), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeEmployeeERDetailColumn)
            Me._includeEmployeePayInfoColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423169), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeEmployeePayInfoColumn)
            Me._includeEmployeePayrollDetailColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423214), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeEmployeePayrollDetailColumn)
            Me._includeEmployeeDirectDepositDataColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423361), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeEmployeeDirectDepositDataColumn)
            Me._includeAttachmentsColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423320), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeAttachmentsColumn)
            Me._includeBudgetsColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423297), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._includeBudgetsColumn)
            Me._journalStartDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676423350), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._journalStartDateColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me._indexColumn}, true))
            Me._indexColumn.AllowDBNull = false
            Me._indexColumn.Unique = true
            Me._includeAttachmentsColumn.DefaultValue = true
            Me._includeBudgetsColumn.DefaultValue = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewOptionalDataRow() As OptionalDataRow
            Return CType(Me.NewRow,OptionalDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OptionalDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OptionalDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OptionalDataRowChanged(Me, New OptionalDataRowChangeEvent(CType(e.Row,OptionalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OptionalDataRowChanging(Me, New OptionalDataRowChangeEvent(CType(e.Row,OptionalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OptionalDataRowDeleted(Me, New OptionalDataRowChangeEvent(CType(e.Row,OptionalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OptionalDataRowDeleting(Me, New OptionalDataRowChangeEvent(CType(e.Row,OptionalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOptionalDataRow(ByVal row As OptionalDataRow)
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
            attribute2.FixedValue = StringLookup.GetString(676423517)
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
    Partial Public Class OptionalDataRow
        Inherits Global.System.Data.DataRow
        
        Private _parentTable As OptionalDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._parentTable = CType(Me.Table,OptionalDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Index() As Integer
            Get
                Return CType(Me(Me._parentTable.IndexColumn),Integer)
            End Get
            Set
                Me(Me._parentTable.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeCustomerHistory() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeCustomerHistoryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676423545), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeCustomerHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeJrnlHdrDirectDeposit() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeJrnlHdrDirectDepositColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676423456), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeJrnlHdrDirectDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeVendorHistory() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeVendorHistoryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676423564), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeVendorHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartingPeriod() As Byte
            Get
                Try 
                    Return CType(Me(Me._parentTable.StartingPeriodColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676370545), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.StartingPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeLineItemAttributes() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeLineItemAttributesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676370464), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeLineItemAttributesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeLineItemComponents() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeLineItemComponentsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676370570), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeLineItemComponentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeLineItemHistory() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeLineItemHistoryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676370804), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeLineItemHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeLineItemPriceLevels() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeLineItemPriceLevelsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676370907), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeLineItemPriceLevelsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeChartHistory() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeChartHistoryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676370822), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeChartHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeChartPurgeData() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeChartPurgeDataColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676371050), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeChartPurgeDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeEmployeeEEDetail() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeEmployeeEEDetailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676371152), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeEmployeeEEDetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeEmployeeERDetail() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeEmployeeERDetailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676371128), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeEmployeeERDetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeEmployeePayInfo() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeEmployeePayInfoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676371296), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeEmployeePayInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeEmployeePayrollDetail() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeEmployeePayrollDetailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676371415), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeEmployeePayrollDetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeEmployeeDirectDepositData() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeEmployeeDirectDepositDataColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676371380), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeEmployeeDirectDepositDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeAttachments() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeAttachmentsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676371477), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeAttachmentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeBudgets() As Boolean
            Get
                Try 
                    Return CType(Me(Me._parentTable.IncludeBudgetsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676371704), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.IncludeBudgetsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JournalStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me._parentTable.JournalStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676371639), e)
                End Try
            End Get
            Set
                Me(Me._parentTable.JournalStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeCustomerHistoryNull() As Boolean
            Return Me.IsNull(Me._parentTable.IncludeCustomerHistoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludeCustomerHistoryNull()
            Me(Me._parentTable.IncludeCustomerHistoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeJrnlHdrDirectDepositNull() As Boolean
            Return Me.IsNull(Me._parentTable.IncludeJrnlHdrDirectDepositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludeJrnlHdrDirectDepositNull()
            Me(Me._parentTable.IncludeJrnlHdrDirectDepositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeVendorHistoryNull() As Boolean
            Return Me.IsNull(Me._parentTable.IncludeVendorHistoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludeVendorHistoryNull()
            Me(Me._parentTable.IncludeVendorHistoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStartingPeriodNull() As Boolean
            Return Me.IsNull(Me._parentTable.StartingPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStartingPeriodNull()
            Me(Me._parentTable.StartingPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeLineItemAttributesNull() As Boolean
            Return Me.IsNull(Me._parentTable.IncludeLineItemAttributesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludeLineItemAttributesNull()
            Me(Me._parentTable.IncludeLineItemAttributesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeLineItemComponentsNull() As Boolean
            Return Me.IsNull(Me._parentTable.IncludeLineItemComponentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludeLineItemComponentsNull()
            Me(Me._parentTable.IncludeLineItemComponentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeLineItemHistoryNull() As Boolean
            Return Me.IsNull(Me._parentTable.IncludeLineItemHistoryColumn)
        End Function
        
    End Class
    
End Class
