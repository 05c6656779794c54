Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeePayrollDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeePayrollDetailRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel12Column() As Global.System.Data.DataColumn
            Get
                Return Me._payLevel12Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel13Column() As Global.System.Data.DataColumn
            Get
                Return Me._payLevel13Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel14Column() As Global.System.Data.DataColumn
            Get
                Return Me._payLevel14Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel15Column() As Global.System.Data.DataColumn
            Get
                Return Me._payLevel15Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel16Column() As Global.System.Data.DataColumn
            Get
                Return Me._payLevel16Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel17Column() As Global.System.Data.DataColumn
            Get
                Return Me._payLevel17Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel18Column() As Global.System.Data.DataColumn
            Get
                Return Me._payLevel18Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel19Column() As Global.System.Data.DataColumn
            Get
                Return Me._payLevel19Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevel20Column() As Global.System.Data.DataColumn
            Get
                Return Me._payLevel20Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeeksColumn() As Global.System.Data.DataColumn
            Get
                Return Me._payrollColumn21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnusedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._payrollColumn22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE1Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE2Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE3Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee3Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE4Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee4Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE5Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee5Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE6Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee6Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE7Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee7Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE8Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee8Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE9Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee9Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE10Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee10Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE11Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee11Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE12Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee12Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE13Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee13Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE14Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee14Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE15Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee15Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE16Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee16Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE17Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee17Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE18Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee18Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE19Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee19Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE20Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee20Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE21Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee21Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE22Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee22Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE23Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee23Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE24Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee24Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE25Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee25Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE26Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee26Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE27Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee27Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE28Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee28Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE29Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee29Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EE30Column() As Global.System.Data.DataColumn
            Get
                Return Me._ee30Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ER1Column() As Global.System.Data.DataColumn
            Get
                Return Me._er1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ER2Column() As Global.System.Data.DataColumn
            Get
                Return Me._er2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ER3Column() As Global.System.Data.DataColumn
            Get
                Return Me._er3Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ER4Column() As Global.System.Data.DataColumn
            Get
                Return Me._er4Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ER5Column() As Global.System.Data.DataColumn
            Get
                Return Me._er5Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ER6Column() As Global.System.Data.DataColumn
            Get
                Return Me._er6Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ER7Column() As Global.System.Data.DataColumn
            Get
                Return Me._er7Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ER8Column() As Global.System.Data.DataColumn
            Get
                Return Me._er8Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ER9Column() As Global.System.Data.DataColumn
            Get
                Return Me._er9Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ER10Column() As Global.System.Data.DataColumn
            Get
                Return Me._er10Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As EmployeePayrollDetailRow
            Get
                Return CType(Me.Rows(index),EmployeePayrollDetailRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeePayrollDetailRowChanging As EmployeePayrollDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeePayrollDetailRowChanged As EmployeePayrollDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeePayrollDetailRowDeleting As EmployeePayrollDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeePayrollDetailRowDeleted As EmployeePayrollDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEmployeePayrollDetailRow(ByVal row As EmployeePayrollDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEmployeePayrollDetailRow( _
                    ByVal EmployeeIndex As Integer,  _
                    ByVal Quarter As Short,  _
                    ByVal HoursLevel1 As Double,  _
                    ByVal HoursLevel2 As Double,  _
                    ByVal HoursLevel3 As Double,  _
                    ByVal HoursLevel4 As Double,  _
                    ByVal HoursLevel5 As Double,  _
                    ByVal HoursLevel6 As Double,  _
                    ByVal HoursLevel7 As Double,  _
                    ByVal HoursLevel8 As Double,  _
                    ByVal HoursLevel9 As Double,  _
                    ByVal HoursLevel10 As Double,  _
                    ByVal HoursLevel11 As Double,  _
                    ByVal HoursLevel12 As Double,  _
                    ByVal HoursLevel13 As Double,  _
                    ByVal HoursLevel14 As Double,  _
                    ByVal HoursLevel15 As Double,  _
                    ByVal HoursLevel16 As Double,  _
                    ByVal HoursLevel17 As Double,  _
                    ByVal HoursLevel18 As Double,  _
                    ByVal HoursLevel19 As Double,  _
                    ByVal HoursLevel20 As Double,  _
                    ByVal PayLevel1 As Double,  _
                    ByVal PayLevel2 As Double,  _
                    ByVal PayLevel3 As Double,  _
                    ByVal PayLevel4 As Double,  _
                    ByVal PayLevel5 As Double,  _
                    ByVal PayLevel6 As Double,  _
                    ByVal PayLevel7 As Double,  _
                    ByVal PayLevel8 As Double,  _
                    ByVal PayLevel9 As Double,  _
                    ByVal PayLevel10 As Double,  _
                    ByVal PayLevel11 As Double,  _
                    ByVal PayLevel12 As Double,  _
                    ByVal PayLevel13 As Double,  _
                    ByVal PayLevel14 As Double,  _
                    ByVal PayLevel15 As Double,  _
                    ByVal PayLevel16 As Double,  _
                    ByVal PayLevel17 As Double,  _
                    ByVal PayLevel18 As Double,  _
                    ByVal PayLevel19 As Double,  _
                    ByVal PayLevel20 As Double,  _
                    ByVal Weeks As Short,  _
                    ByVal Unused As Double,  _
                    ByVal EE1 As Double,  _
                    ByVal EE2 As Double,  _
                    ByVal EE3 As Double,  _
                    ByVal EE4 As Double,  _
                    ByVal EE5 As Double,  _
                    ByVal EE6 As Double,  _
                    ByVal EE7 As Double,  _
                    ByVal EE8 As Double,  _
                    ByVal EE9 As Double,  _
                    ByVal EE10 As Double,  _
                    ByVal EE11 As Double,  _
                    ByVal EE12 As Double,  _
                    ByVal EE13 As Double,  _
                    ByVal EE14 As Double,  _
                    ByVal EE15 As Double,  _
                    ByVal EE16 As Double,  _
                    ByVal EE17 As Double,  _
                    ByVal EE18 As Double,  _
                    ByVal EE19 As Double,  _
                    ByVal EE20 As Double,  _
                    ByVal EE21 As Double,  _
                    ByVal EE22 As Double,  _
                    ByVal EE23 As Double,  _
                    ByVal EE24 As Double,  _
                    ByVal EE25 As Double,  _
                    ByVal EE26 As Double,  _
                    ByVal EE27 As Double,  _
                    ByVal EE28 As Double,  _
                    ByVal EE29 As Double,  _
                    ByVal EE30 As Double,  _
                    ByVal ER1 As Double,  _
                    ByVal ER2 As Double,  _
                    ByVal ER3 As Double,  _
                    ByVal ER4 As Double,  _
                    ByVal ER5 As Double,  _
                    ByVal ER6 As Double,  _
                    ByVal ER7 As Double,  _
                    ByVal ER8 As Double,  _
                    ByVal ER9 As Double,  _
                    ByVal ER10 As Double) As EmployeePayrollDetailRow
            Dim rowEmployeePayrollDetailRow As EmployeePayrollDetailRow = CType(Me.NewRow,EmployeePayrollDetailRow)
            Dim columnValuesArray() As Object = New Object() {EmployeeIndex, Quarter, HoursLevel1, HoursLevel2, HoursLevel3, HoursLevel4, HoursLevel5, HoursLevel6, HoursLevel7, HoursLevel8, HoursLevel9, HoursLevel10, HoursLevel11, HoursLevel12, HoursLevel13, HoursLevel14, HoursLevel15, HoursLevel16, HoursLevel17, HoursLevel18, HoursLevel19, HoursLevel20, PayLevel1, PayLevel2, PayLevel3, PayLevel4, PayLevel5, PayLevel6, PayLevel7, PayLevel8, PayLevel9, PayLevel10, PayLevel11, PayLevel12, PayLevel13, PayLevel14, PayLevel15, PayLevel16, PayLevel17, PayLevel18, PayLevel19, PayLevel20, Weeks, Unused, EE1, EE2, EE3, EE4, EE5, EE6, EE7, EE8, EE9, EE10, EE11, EE12, EE13, EE14, EE15, EE16, EE17, EE18, EE19, EE20, EE21, EE22, EE23, EE24, EE25, EE26, EE27, EE28, EE29, EE30, ER1, ER2, ER3, ER4, ER5, ER6, ER7, ER8, ER9, ER10}
            rowEmployeePayrollDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmployeePayrollDetailRow)
            Return rowEmployeePayrollDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEmployeeIndexQuarter(ByVal EmployeeIndex As Integer, ByVal Quarter As Short) As EmployeePayrollDetailRow
            Return CType(Me.Rows.Find(New Object() {EmployeeIndex, Quarter}),EmployeePayrollDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployeePayrollDetailDataTable = CType(MyBase.Clone,EmployeePayrollDetailDataTable)
            cln.InitColumns()
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeePayrollDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me._employeeIndexColumn = MyBase.Columns(StringLookup.GetString(676545984))
            Me._quarterColumn = MyBase.Columns(StringLookup.GetString(676461971))
            Me._hoursLevel1Column = MyBase.Columns(StringLookup.GetString(676461953))
            Me._hoursLevel2Column = MyBase.Columns(StringLookup.GetString(676462003))
            Me._hoursLevel3Column = MyBase.Columns(StringLookup.GetString(676461989))
            Me._hoursLevel4Column = MyBase.Columns(StringLookup.GetString(676462167))
            Me._hoursLevel5Column = MyBase.Columns(StringLookup.GetString(676462201))
            Me._hoursLevel6Column = MyBase.Columns(StringLookup.GetString(676462187))
            Me._hoursLevel7Column = MyBase.Columns(StringLookup.GetString(676462109))
            Me._hoursLevel8Column = MyBase.Columns(StringLookup.GetString(676462095))
            Me._hoursLevel9Column = MyBase.Columns(StringLookup.GetString(676462129))
            Me._hoursLevel10Column = MyBase.Columns(StringLookup.GetString(676462115))
            Me._hoursLevel11Column = MyBase.Columns(StringLookup.GetString(676462294))
            Me._hoursLevel12Column = MyBase.Columns(StringLookup.GetString(676462329))
            Me._hoursLevel13Column = MyBase.Columns(StringLookup.GetString(676462316))
            Me._hoursLevel14Column = MyBase.Columns(StringLookup.GetString(676462239))
            Me._hoursLevel15Column = MyBase.Columns(StringLookup.GetString(676462210))
            Me._hoursLevel16Column = MyBase.Columns(StringLookup.GetString(676462261))
            Me._hoursLevel17Column = MyBase.Columns(StringLookup.GetString(676462424))
            Me._hoursLevel18Column = MyBase.Columns(StringLookup.GetString(676462411))
            Me._hoursLevel19Column = MyBase.Columns(StringLookup.GetString(676462462))
            Me._hoursLevel20Column = MyBase.Columns(StringLookup.GetString(676462433))
            Me._payLevel1Column = MyBase.Columns(StringLookup.GetString(676541132))
            Me._payLevel2Column = MyBase.Columns(StringLookup.GetString(676541180))
            Me._payLevel3Column = MyBase.Columns(StringLookup.GetString(676541164))
            Me._payLevel4Column = MyBase.Columns(StringLookup.GetString(676541084))
            Me._payLevel5Column = MyBase.Columns(StringLookup.GetString(676541068))
            Me._payLevel6Column = MyBase.Columns(StringLookup.GetString(676541116))
            Me._payLevel7Column = MyBase.Columns(StringLookup.GetString(676541100))
            Me._payLevel8Column = MyBase.Columns(StringLookup.GetString(676541276))
            Me._payLevel9Column = MyBase.Columns(StringLookup.GetString(676541260))
            Me._payLevel10Column = MyBase.Columns(StringLookup.GetString(676541308))
            Me._payLevel11Column = MyBase.Columns(StringLookup.GetString(676541293))
            Me._payLevel12Column = MyBase.Columns(StringLookup.GetString(676541214))
            Me._payLevel13Column = MyBase.Columns(StringLookup.GetString(676541199))
            Me._payLevel14Column = MyBase.Columns(StringLookup.GetString(676541232))
            Me._payLevel15Column = MyBase.Columns(StringLookup.GetString(676541217))
            Me._payLevel16Column = MyBase.Columns(StringLookup.GetString(676541394))
            Me._payLevel17Column = MyBase.Columns(StringLookup.GetString(676541379))
            Me._payLevel18Column = MyBase.Columns(StringLookup.GetString(676541428))
            Me._payLevel19Column = MyBase.Columns(StringLookup.GetString(676541413))
            Me._payLevel20Column = MyBase.Columns(StringLookup.GetString(676541334))
            Me._payrollColumn21 = MyBase.Columns(StringLookup.GetString(676462356))
            Me._payrollColumn22 = MyBase.Columns(StringLookup.GetString(676447401))
            Me._ee1Column = MyBase.Columns(StringLookup.GetString(676462336))
            Me._ee2Column = MyBase.Columns(StringLookup.GetString(676462394))
            Me._ee3Column = MyBase.Columns(StringLookup.GetString(676462388))
            Me._ee4Column = MyBase.Columns(StringLookup.GetString(676462382))
            Me._ee5Column = MyBase.Columns(StringLookup.GetString(676462552))
            Me._ee6Column = MyBase.Columns(StringLookup.GetString(676462546))
            Me._ee7Column = MyBase.Columns(StringLookup.GetString(676462540))
            Me._ee8Column = MyBase.Columns(StringLookup.GetString(676462534))
            Me._ee9Column = MyBase.Columns(StringLookup.GetString(676462576))
            Me._ee10Column = MyBase.Columns(StringLookup.GetString(676462570))
            Me._ee11Column = MyBase.Columns(StringLookup.GetString(676462565))
            Me._ee12Column = MyBase.Columns(StringLookup.GetString(676462480))
            Me._ee13Column = MyBase.Columns(StringLookup.GetString(676462475))
            Me._ee14Column = MyBase.Columns(StringLookup.GetString(676462470))
            Me._ee15Column = MyBase.Columns(StringLookup.GetString(676462513))
            Me._ee16Column = MyBase.Columns(StringLookup.GetString(676462508))
            Me._ee17Column = MyBase.Columns(StringLookup.GetString(676462503))
            Me._ee18Column = MyBase.Columns(StringLookup.GetString(676458578))
            Me._ee19Column = MyBase.Columns(StringLookup.GetString(676458573))
            Me._ee20Column = MyBase.Columns(StringLookup.GetString(676458616))
            Me._ee21Column = MyBase.Columns(StringLookup.GetString(676458611))
            Me._ee22Column = MyBase.Columns(StringLookup.GetString(676458606))
            Me._ee23Column = MyBase.Columns(StringLookup.GetString(676458521))
            Me._ee24Column = MyBase.Columns(StringLookup.GetString(676458516))
            Me._ee25Column = MyBase.Columns(StringLookup.GetString(676458511))
            Me._ee26Column = MyBase.Columns(StringLookup.GetString(676458554))
            Me._ee27Column = MyBase.Columns(StringLookup.GetString(676458549))
            Me._ee28Column = MyBase.Columns(StringLookup.GetString(676458528))
            Me._ee29Column = MyBase.Columns(StringLookup.GetString(676458715))
            Me._ee30Column = MyBase.Columns(StringLookup.GetString(676458710))
            Me._er1Column = MyBase.Columns(StringLookup.GetString(676458689))
            Me._er2Column = MyBase.Columns(StringLookup.GetString(676458747))
            Me._er3Column = MyBase.Columns(StringLookup.GetString(676458741))
            Me._er4Column = MyBase.Columns(StringLookup.GetString(676458735))
            Me._er5Column = MyBase.Columns(StringLookup.GetString(676458649))
            Me._er6Column = MyBase.Columns(StringLookup.GetString(676458643))
            Me._er7Column = MyBase.Columns(StringLookup.GetString(676458637))
            Me._er8Column = MyBase.Columns(StringLookup.GetString(676458631))
            Me._er9Column = MyBase.Columns(StringLookup.GetString(676458673))
            Me._er10Column = MyBase.Columns(StringLookup.GetString(676458667))
        End Sub
        
    End Class
    
End Class
