Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataToMirrorDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataToMirrorRow)
        
        Private _fileNameColumn As Global.System.Data.DataColumn
        
        Private _mirrorColumn As Global.System.Data.DataColumn
        
        Private _lastModifiedTimeColumn As Global.System.Data.DataColumn
        
        Private _lastUpdatedTimeColumn As Global.System.Data.DataColumn
        
        Private _lastFileMirrorTimeColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._fileNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MirrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mirrorColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastModifiedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lastModifiedTimeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdatedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lastUpdatedTimeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastFileMirrorTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lastFileMirrorTimeColumn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataToMirrorRow
            Get
                Return CType(Me.Rows(index),DataToMirrorRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataToMirrorRowChanging As DataToMirrorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataToMirrorRowChanged As DataToMirrorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataToMirrorRowDeleting As DataToMirrorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DataToMirrorRowDeleted As DataToMirrorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDataToMirrorRow(ByVal row As DataToMirrorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDataToMirrorRow(ByVal FileName As String, ByVal Mirror As Boolean, ByVal LastModifiedTime As Date, ByVal LastUpdatedTime As Date, ByVal LastFileMirrorTime As Date) As DataToMirrorRow
            Dim rowDataToMirrorRow As DataToMirrorRow = CType(Me.NewRow,DataToMirrorRow)
            Dim columnValuesArray() As Object = New Object() {FileName, Mirror, LastModifiedTime, LastUpdatedTime, LastFileMirrorTime}
            rowDataToMirrorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataToMirrorRow)
            Return rowDataToMirrorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByFileName(ByVal FileName As String) As DataToMirrorRow
            Return CType(Me.Rows.Find(New Object() {FileName}),DataToMirrorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataToMirrorDataTable = CType(MyBase.Clone,DataToMirrorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataToMirrorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._fileNameColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676533390))
            Me._mirrorColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676533589))
            Me._lastModifiedTimeColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676533529))
            Me._lastUpdatedTimeColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676533712))
            Me._lastFileMirrorTimeColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676533653))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me._fileNameColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676533390), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._fileNameColumn)
            Me._mirrorColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676533589), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mirrorColumn)
            Me._lastModifiedTimeColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676533529), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastModifiedTimeColumn)
            Me._lastUpdatedTimeColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676533712), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastUpdatedTimeColumn)
            Me._lastFileMirrorTimeColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676533653), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastFileMirrorTimeColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561720), New Global.System.Data.DataColumn() {Me._fileNameColumn}, true))
            Me._fileNameColumn.AllowDBNull = false
            Me._fileNameColumn.Unique = true
            Me._fileNameColumn.MaxLength = 12
            Me._mirrorColumn.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDataToMirrorRow() As DataToMirrorRow
            Return CType(Me.NewRow,DataToMirrorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataToMirrorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataToMirrorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataToMirrorRowChanged(Me, New DataToMirrorRowChangeEvent(CType(e.Row,DataToMirrorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataToMirrorRowChanging(Me, New DataToMirrorRowChangeEvent(CType(e.Row,DataToMirrorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataToMirrorRowDeleted(Me, New DataToMirrorRowChangeEvent(CType(e.Row,DataToMirrorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataToMirrorRowDeleting(Me, New DataToMirrorRowChangeEvent(CType(e.Row,DataToMirrorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDataToMirrorRow(ByVal row As DataToMirrorRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MirroredDataDataSet = New MirroredDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561706)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561857)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561809)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561793)
            attribute2.FixedValue = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676479414)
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
    Public Class DataToMirrorRow
        Inherits Global.System.Data.DataRow
        
        Private _table As DataToMirrorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._table = CType(Me.Table,DataToMirrorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FileName() As String
            Get
                Return CType(Me(Me._table.FileNameColumn),String)
            End Get
            Set
                Me(Me._table.FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mirror() As Boolean
            Get
                Return CType(Me(Me._table.MirrorColumn),Boolean)
            End Get
            Set
                Me(Me._table.MirrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastModifiedTime() As Date
            Get
                Try 
                    Return CType(Me(Me._table.LastModifiedTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676479570), e)
                End Try
            End Get
            Set
                Me(Me._table.LastModifiedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastUpdatedTime() As Date
            Get
                Try 
                    Return CType(Me(Me._table.LastUpdatedTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676479491), e)
                End Try
            End Get
            Set
                Me(Me._table.LastUpdatedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastFileMirrorTime() As Date
            Get
                Try 
                    Return CType(Me(Me._table.LastFileMirrorTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676479731), e)
                End Try
            End Get
            Set
                Me(Me._table.LastFileMirrorTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastModifiedTimeNull() As Boolean
            Return Me.IsNull(Me._table.LastModifiedTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastModifiedTimeNull()
            Me(Me._table.LastModifiedTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdatedTimeNull() As Boolean
            Return Me.IsNull(Me._table.LastUpdatedTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdatedTimeNull()
            Me(Me._table.LastUpdatedTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastFileMirrorTimeNull() As Boolean
            Return Me.IsNull(Me._table.LastFileMirrorTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastFileMirrorTimeNull()
            Me(Me._table.LastFileMirrorTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DataToMirrorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As DataToMirrorRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DataToMirrorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DataToMirrorRow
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
    Partial Public Class Default_Customer_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Default_Customer_DataRow)
        
        Private _indexColumn As Global.System.Data.DataColumn
        
        Private _accountNbrColumn As Global.System.Data.DataColumn
        
        Private _ageByDueDateColumn As Global.System.Data.DataColumn
        
        Private _agingDays1Column As Global.System.Data.DataColumn
        
        Private _agingDays2Column As Global.System.Data.DataColumn
        
        Private _agingDays3Column As Global.System.Data.DataColumn
        
        Private _agingDays4Column As Global.System.Data.DataColumn
        
        Private _agingHeading1Column As Global.System.Data.DataColumn
        
        Private _agingHeading2Column As Global.System.Data.DataColumn
        
        Private _extraColumn01 As Global.System.Data.DataColumn
        
        Private _extraColumn02 As Global.System.Data.DataColumn
        
        Private _extraColumn03 As Global.System.Data.DataColumn
        
        Private _extraColumn04 As Global.System.Data.DataColumn
        
        Private _extraColumn05 As Global.System.Data.DataColumn
        
        Private _extraColumn06 As Global.System.Data.DataColumn
        
        Private _extraColumn07 As Global.System.Data.DataColumn
        
        Private _extraColumn08 As Global.System.Data.DataColumn
        
        Private _extraColumn09 As Global.System.Data.DataColumn
        
        Private _extraColumn10 As Global.System.Data.DataColumn
        
        Private _extraColumn11 As Global.System.Data.DataColumn
        
        Private _extraColumn12 As Global.System.Data.DataColumn
        
        Private _extraColumn13 As Global.System.Data.DataColumn
        
        Private _extraColumn14 As Global.System.Data.DataColumn
        
        Private _extraColumn15 As Global.System.Data.DataColumn
        
        Private _extraColumn16 As Global.System.Data.DataColumn
        
        Private _extraColumn17 As Global.System.Data.DataColumn
        
        Private _extraColumn18 As Global.System.Data.DataColumn
        
        Private _extraColumn19 As Global.System.Data.DataColumn
        
        Private _extraColumn20 As Global.System.Data.DataColumn
        
        Private _extraColumn21 As Global.System.Data.DataColumn
        
        Private _extraColumn22 As Global.System.Data.DataColumn
        
        Private _extraColumn23 As Global.System.Data.DataColumn
        
        Private _extraColumn24 As Global.System.Data.DataColumn
        
        Private _extraColumn25 As Global.System.Data.DataColumn
        
        Private _extraColumn26 As Global.System.Data.DataColumn
        
        Private _extraColumn27 As Global.System.Data.DataColumn
        
        Private _extraColumn28 As Global.System.Data.DataColumn
        
        Private _extraColumn29 As Global.System.Data.DataColumn
        
        Private _extraColumn30 As Global.System.Data.DataColumn
        
        Private _extraColumn31 As Global.System.Data.DataColumn
        
        Private _extraColumn32 As Global.System.Data.DataColumn
        
        Private _extraColumn33 As Global.System.Data.DataColumn
        
        Private _extraColumn34 As Global.System.Data.DataColumn
        
        Private _extraColumn35 As Global.System.Data.DataColumn
        
        Private _extraColumn36 As Global.System.Data.DataColumn
        
        Private _extraColumn37 As Global.System.Data.DataColumn
        
        Private _extraColumn38 As Global.System.Data.DataColumn
        
        Private _extraColumn39 As Global.System.Data.DataColumn
        
        Private _extraColumn40 As Global.System.Data.DataColumn
        
        Private _extraColumn41 As Global.System.Data.DataColumn
        
        Private _extraColumn42 As Global.System.Data.DataColumn
        
        Private _extraColumn43 As Global.System.Data.DataColumn
        
        Private _extraColumn44 As Global.System.Data.DataColumn
        
        Private _extraColumn45 As Global.System.Data.DataColumn
        
        Private _extraColumn46 As Global.System.Data.DataColumn
        
        Private _extraColumn47 As Global.System.Data.DataColumn
        
        Private _extraColumn48 As Global.System.Data.DataColumn
        
        Private _extraColumn49 As Global.System.Data.DataColumn
        
        Private _extraColumn50 As Global.System.Data.DataColumn
        
        Private _extraColumn51 As Global.System.Data.DataColumn
        
        Private _extraColumn52 As Global.System.Data.DataColumn
        
        Private _extraColumn53 As Global.System.Data.DataColumn
        
        Private _extraColumn54 As Global.System.Data.DataColumn
        
        Private _extraColumn55 As Global.System.Data.DataColumn
        
        Private _extraColumn56 As Global.System.Data.DataColumn
        
        Private _extraColumn57 As Global.System.Data.DataColumn
        
        Private _extraColumn58 As Global.System.Data.DataColumn
        
        Private _extraColumn59 As Global.System.Data.DataColumn
        
        Private _extraColumn60 As Global.System.Data.DataColumn
        
        Private _extraColumn61 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676568679)
            Me.BeginInit
            Me.CreateColumns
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
            Me.BindColumns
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
        Public ReadOnly Property Account_NbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me._accountNbrColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgeByDueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._ageByDueDateColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgingDays1Column() As Global.System.Data.DataColumn
            Get
                Return Me._agingDays1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgingDays2Column() As Global.System.Data.DataColumn
            Get
                Return Me._agingDays2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgingDays3Column() As Global.System.Data.DataColumn
            Get
                Return Me._agingDays3Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgingDays4Column() As Global.System.Data.DataColumn
            Get
                Return Me._agingDays4Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgingHeading1Column() As Global.System.Data.DataColumn
            Get
                Return Me._agingHeading1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgingHeading2Column() As Global.System.Data.DataColumn
            Get
                Return Me._agingHeading2Column
            End Get
        End Property
        
    End Class
    
End Class
