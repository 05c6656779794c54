Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Default_Employee_General_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Default_Employee_General_DataRow)
        
        Private columnIndex As Global.System.Data.DataColumn
        
        Private columnNLabels As Global.System.Data.DataColumn
        
        Private columnEnabled1 As Global.System.Data.DataColumn
        
        Private columnEnabled2 As Global.System.Data.DataColumn
        
        Private columnEnabled3 As Global.System.Data.DataColumn
        
        Private columnEnabled4 As Global.System.Data.DataColumn
        
        Private columnEnabled5 As Global.System.Data.DataColumn
        
        Private columnLabel1 As Global.System.Data.DataColumn
        
        Private columnLabel2 As Global.System.Data.DataColumn
        
        Private columnLabel3 As Global.System.Data.DataColumn
        
        Private columnLabel4 As Global.System.Data.DataColumn
        
        Private columnLabel5 As Global.System.Data.DataColumn
        
        Private columnDisplayLastNameFirst As Global.System.Data.DataColumn
        
        Private columnFederalFields1 As Global.System.Data.DataColumn
        
        Private columnFederalFields2 As Global.System.Data.DataColumn
        
        Private columnFederalFields3 As Global.System.Data.DataColumn
        
        Private columnFederalFields4 As Global.System.Data.DataColumn
        
        Private columnFederalFields5 As Global.System.Data.DataColumn
        
        Private columnStateFields1 As Global.System.Data.DataColumn
        
        Private columnStateFields2 As Global.System.Data.DataColumn
        
        Private columnStateFields3 As Global.System.Data.DataColumn
        
        Private columnStateFields4 As Global.System.Data.DataColumn
        
        Private columnStateFields5 As Global.System.Data.DataColumn
        
        Private columnGUID_PR As Global.System.Data.DataColumn
        
        Private columnLastUpdateCounter_PR As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnLocality As Global.System.Data.DataColumn
        
        Private columnFUTA_ER As Global.System.Data.DataColumn
        
        Private columnSUI_ER As Global.System.Data.DataColumn
        
        Private columnSDI As Global.System.Data.DataColumn
        
        Private columnStateTrainingTax As Global.System.Data.DataColumn
        
        Private columnStateSpecialA As Global.System.Data.DataColumn
        
        Private columnStateSpecialB As Global.System.Data.DataColumn
        
        Private columnEEDisability As Global.System.Data.DataColumn
        
        Private columnEEStateUnemployment As Global.System.Data.DataColumn
        
        Private columnEETrainingTax As Global.System.Data.DataColumn
        
        Private columnGUID_W2 As Global.System.Data.DataColumn
        
        Private columnLastUpdateCounter_W2 As Global.System.Data.DataColumn
        
        Private columnOriginalState As Global.System.Data.DataColumn
        
        Private columnOriginalLocality As Global.System.Data.DataColumn
        
        Private columnW2Field2 As Global.System.Data.DataColumn
        
        Private columnW2Field4 As Global.System.Data.DataColumn
        
        Private columnW2Field6 As Global.System.Data.DataColumn
        
        Private columnW2Field7 As Global.System.Data.DataColumn
        
        Private columnW2Field8 As Global.System.Data.DataColumn
        
        Private columnW2Field9 As Global.System.Data.DataColumn
        
        Private columnW2Field10 As Global.System.Data.DataColumn
        
        Private columnW2Field11 As Global.System.Data.DataColumn
        
        Private columnW2Field12 As Global.System.Data.DataColumn
        
        Private columnW2Field13C1 As Global.System.Data.DataColumn
        
        Private columnW2Field13C2 As Global.System.Data.DataColumn
        
        Private columnW2Field13C3 As Global.System.Data.DataColumn
        
        Private columnW2Field13C4 As Global.System.Data.DataColumn
        
        Private columnW2Field13F1 As Global.System.Data.DataColumn
        
        Private columnW2Field13F2 As Global.System.Data.DataColumn
        
        Private columnW2Field13F3 As Global.System.Data.DataColumn
        
        Private columnW2Field13F4 As Global.System.Data.DataColumn
        
        Private columnW2Field14 As Global.System.Data.DataColumn
        
        Private columnW2Field14B As Global.System.Data.DataColumn
        
        Private columnW2Field18 As Global.System.Data.DataColumn
        
        Private columnW2Field21 As Global.System.Data.DataColumn
        
        Private columnW2Text As Global.System.Data.DataColumn
        
        Private columnW2Text2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringLookup.GetString(676437936)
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
                Return Me.columnIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NLabelsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLabels
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enabled1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnabled1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enabled2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnabled2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enabled3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnabled3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enabled4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnabled4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Enabled5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnabled5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Label1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabel1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Label2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Label3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabel3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Label4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabel4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Label5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabel5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisplayLastNameFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayLastNameFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FederalFields1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFederalFields1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FederalFields2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFederalFields2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FederalFields3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFederalFields3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FederalFields4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFederalFields4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FederalFields5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFederalFields5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateFields1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateFields1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateFields2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateFields2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateFields3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateFields3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateFields4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateFields4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateFields5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateFields5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUID_PRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_PR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateCounter_PRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateCounter_PR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FUTA_ERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFUTA_ER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUI_ERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUI_ER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SDIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateTrainingTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateTrainingTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateSpecialAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateSpecialA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateSpecialBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateSpecialB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EEDisabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEDisability
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EEStateUnemploymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEStateUnemployment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EETrainingTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEETrainingTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUID_W2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_W2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateCounter_W2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateCounter_W2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalLocalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalLocality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field13C1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field13C1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field13C2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field13C2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field13C3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field13C3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field13C4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field13C4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field13F1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field13F1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field13F2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field13F2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field13F3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field13F3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field13F4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field13F4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field14B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Field21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Field21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2Text2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnW2Text2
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Employee_General_DataRowChanging As Default_Employee_General_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Employee_General_DataRowChanged As Default_Employee_General_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Employee_General_DataRowDeleting As Default_Employee_General_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Employee_General_DataRowDeleted As Default_Employee_General_DataRowChangeEventHandler
    End Class
    
    Partial Public Class Default_Employee_General_DataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field10() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field10Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field10 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field11() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field11Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field11 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field12() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field12Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field12 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field13C1() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field13C1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field13C1 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field13C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field13C2() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field13C2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field13C2 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field13C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field13C3() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field13C3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field13C3 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field13C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field13C4() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field13C4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field13C4 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field13C4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field13F1() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field13F1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field13F1 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field13F1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field13F2() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field13F2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field13F2 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field13F2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field13F3() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field13F3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field13F3 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field13F3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field13F4() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field13F4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field13F4 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field13F4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field14() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field14Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field14 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field14B() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field14BColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field14B in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field14BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field18() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field18Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field18 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field21() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field21Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Field21 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Text() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Text in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Text2() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Text2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2Text2 in table Default_Employee_General_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Text2Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Default_Employee_General_DataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _eventRow As Default_Employee_General_DataRow
        
        Private _eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Default_Employee_General_DataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._eventRow = row
            Me._eventAction = action
        End Sub
    End Class
End Class
