Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Default_Ship_MethodDataTable
        Inherits Global.System.Data.TypedTableBase(Of Default_Ship_MethodRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Default_Ship_MethodRowChangedEvent) Is Nothing) Then
                RaiseEvent Default_Ship_MethodRowChanged(Me, New Default_Ship_MethodRowChangeEvent(CType(e.Row,Default_Ship_MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Default_Ship_MethodRowChangingEvent) Is Nothing) Then
                RaiseEvent Default_Ship_MethodRowChanging(Me, New Default_Ship_MethodRowChangeEvent(CType(e.Row,Default_Ship_MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Default_Ship_MethodRowDeletedEvent) Is Nothing) Then
                RaiseEvent Default_Ship_MethodRowDeleted(Me, New Default_Ship_MethodRowChangeEvent(CType(e.Row,Default_Ship_MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Default_Ship_MethodRowDeletingEvent) Is Nothing) Then
                RaiseEvent Default_Ship_MethodRowDeleting(Me, New Default_Ship_MethodRowChangeEvent(CType(e.Row,Default_Ship_MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDefault_Ship_MethodRow(ByVal row As Default_Ship_MethodRow)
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
            attribute2.FixedValue = "Default_Ship_MethodDataTable"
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
    Public Class Default_Ship_MethodRow
        Inherits Global.System.Data.DataRow
        
        Private _table As Default_Ship_MethodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,Default_Ship_MethodDataTable)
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
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me._table.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Description in table Default_Ship_Method is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._table.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me._table.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me._table.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Default_Ship_MethodRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _rowValue As Default_Ship_MethodRow
        
        Private _actionValue As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Default_Ship_MethodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._rowValue = row
            Me._actionValue = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Default_Ship_MethodRow
            Get
                Return Me._rowValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._actionValue
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Default_Statement_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Default_Statement_DataRow)
        
        Private _indexColumn As Global.System.Data.DataColumn
        
        Private _dunningDays1Column As Global.System.Data.DataColumn
        
        Private _dunningDays2Column As Global.System.Data.DataColumn
        
        Private _dunningDays3Column As Global.System.Data.DataColumn
        
        Private _dunningDays4Column As Global.System.Data.DataColumn
        
        Private _dunningMessage1Column As Global.System.Data.DataColumn
        
        Private _dunningMessage2Column As Global.System.Data.DataColumn
        
        Private _dunningMessage3Column As Global.System.Data.DataColumn
        
        Private _dunningMessage4Column As Global.System.Data.DataColumn
        
        Private _fcWarningMessageColumn As Global.System.Data.DataColumn
        
        Private _printAddressColumn As Global.System.Data.DataColumn
        
        Private _printAnyActivityColumn As Global.System.Data.DataColumn
        
        Private _printBalancesAtLeastColumn As Global.System.Data.DataColumn
        
        Private _printFCWarningColumn As Global.System.Data.DataColumn
        
        Private _printInvoicesAtLeastColumn As Global.System.Data.DataColumn
        
        Private _printMinimumBalanceColumn As Global.System.Data.DataColumn
        
        Private _printNegativeBalanceColumn As Global.System.Data.DataColumn
        
        Private _printNegativeBalanceCharColumn As Global.System.Data.DataColumn
        
        Private _printOverdueDaysColumn As Global.System.Data.DataColumn
        
        Private _printZeroBalanceColumn As Global.System.Data.DataColumn
        
        Private _printZeroBalanceCharColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Default_Statement_Data"
            Me.BeginInit
            Me.InitializeColumns2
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
            Me.InitializeColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._indexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DunningDays1Column() As Global.System.Data.DataColumn
            Get
                Return Me._dunningDays1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DunningDays2Column() As Global.System.Data.DataColumn
            Get
                Return Me._dunningDays2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DunningDays3Column() As Global.System.Data.DataColumn
            Get
                Return Me._dunningDays3Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DunningDays4Column() As Global.System.Data.DataColumn
            Get
                Return Me._dunningDays4Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DunningMessage1Column() As Global.System.Data.DataColumn
            Get
                Return Me._dunningMessage1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DunningMessage2Column() As Global.System.Data.DataColumn
            Get
                Return Me._dunningMessage2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DunningMessage3Column() As Global.System.Data.DataColumn
            Get
                Return Me._dunningMessage3Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DunningMessage4Column() As Global.System.Data.DataColumn
            Get
                Return Me._dunningMessage4Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FCWarningMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me._fcWarningMessageColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me._printAddressColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintAnyActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me._printAnyActivityColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintBalancesAtLeastColumn() As Global.System.Data.DataColumn
            Get
                Return Me._printBalancesAtLeastColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintFCWarningColumn() As Global.System.Data.DataColumn
            Get
                Return Me._printFCWarningColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintInvoicesAtLeastColumn() As Global.System.Data.DataColumn
            Get
                Return Me._printInvoicesAtLeastColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintMinimumBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._printMinimumBalanceColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintNegativeBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._printNegativeBalanceColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintNegativeBalanceCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me._printNegativeBalanceCharColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintOverdueDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me._printOverdueDaysColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintZeroBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._printZeroBalanceColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintZeroBalanceCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me._printZeroBalanceCharColumn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Default_Statement_DataRow
            Get
                Return CType(Me.Rows(index),Default_Statement_DataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Statement_DataRowChanging As Default_Statement_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Statement_DataRowChanged As Default_Statement_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Statement_DataRowDeleting As Default_Statement_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Statement_DataRowDeleted As Default_Statement_DataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDefault_Statement_DataRow(ByVal row As Default_Statement_DataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDefault_Statement_DataRow( _
                    ByVal Index As Short,  _
                    ByVal DunningDays1 As Short,  _
                    ByVal DunningDays2 As Short,  _
                    ByVal DunningDays3 As Short,  _
                    ByVal DunningDays4 As Short,  _
                    ByVal DunningMessage1 As String,  _
                    ByVal DunningMessage2 As String,  _
                    ByVal DunningMessage3 As String,  _
                    ByVal DunningMessage4 As String,  _
                    ByVal FCWarningMessage As String,  _
                    ByVal PrintAddress As Boolean,  _
                    ByVal PrintAnyActivity As Boolean,  _
                    ByVal PrintBalancesAtLeast As Boolean,  _
                    ByVal PrintFCWarning As Boolean,  _
                    ByVal PrintInvoicesAtLeast As Boolean,  _
                    ByVal PrintMinimumBalance As Double,  _
                    ByVal PrintNegativeBalance As Boolean,  _
                    ByVal PrintNegativeBalanceChar As String,  _
                    ByVal PrintOverdueDays As Short,  _
                    ByVal PrintZeroBalance As Boolean,  _
                    ByVal PrintZeroBalanceChar As String) As Default_Statement_DataRow
            Dim rowDefault_Statement_DataRow As Default_Statement_DataRow = CType(Me.NewRow,Default_Statement_DataRow)
            Dim columnValuesArray() As Object = New Object() {Index, DunningDays1, DunningDays2, DunningDays3, DunningDays4, DunningMessage1, DunningMessage2, DunningMessage3, DunningMessage4, FCWarningMessage, PrintAddress, PrintAnyActivity, PrintBalancesAtLeast, PrintFCWarning, PrintInvoicesAtLeast, PrintMinimumBalance, PrintNegativeBalance, PrintNegativeBalanceChar, PrintOverdueDays, PrintZeroBalance, PrintZeroBalanceChar}
            rowDefault_Statement_DataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefault_Statement_DataRow)
            Return rowDefault_Statement_DataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIndex(ByVal Index As Short) As Default_Statement_DataRow
            Return CType(Me.Rows.Find(New Object() {Index}),Default_Statement_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Default_Statement_DataDataTable = CType(MyBase.Clone,Default_Statement_DataDataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Default_Statement_DataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me._indexColumn = MyBase.Columns("Index")
            Me._dunningDays1Column = MyBase.Columns("DunningDays1")
            Me._dunningDays2Column = MyBase.Columns("DunningDays2")
            Me._dunningDays3Column = MyBase.Columns("DunningDays3")
            Me._dunningDays4Column = MyBase.Columns("DunningDays4")
            Me._dunningMessage1Column = MyBase.Columns("DunningMessage1")
            Me._dunningMessage2Column = MyBase.Columns("DunningMessage2")
            Me._dunningMessage3Column = MyBase.Columns("DunningMessage3")
            Me._dunningMessage4Column = MyBase.Columns("DunningMessage4")
            Me._fcWarningMessageColumn = MyBase.Columns("FCWarningMessage")
            Me._printAddressColumn = MyBase.Columns("PrintAddress")
            Me._printAnyActivityColumn = MyBase.Columns("PrintAnyActivity")
            Me._printBalancesAtLeastColumn = MyBase.Columns("PrintBalancesAtLeast")
            Me._printFCWarningColumn = MyBase.Columns("PrintFCWarning")
            Me._printInvoicesAtLeastColumn = MyBase.Columns("PrintInvoicesAtLeast")
            Me._printMinimumBalanceColumn = MyBase.Columns("PrintMinimumBalance")
            Me._printNegativeBalanceColumn = MyBase.Columns("PrintNegativeBalance")
            Me._printNegativeBalanceCharColumn = MyBase.Columns("PrintNegativeBalanceChar")
            Me._printOverdueDaysColumn = MyBase.Columns("PrintOverdueDays")
            Me._printZeroBalanceColumn = MyBase.Columns("PrintZeroBalance")
            Me._printZeroBalanceCharColumn = MyBase.Columns("PrintZeroBalanceChar")
        End Sub
        
    End Class
    
End Class
