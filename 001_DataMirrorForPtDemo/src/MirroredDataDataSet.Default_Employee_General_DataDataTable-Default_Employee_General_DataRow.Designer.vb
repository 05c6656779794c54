Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Default_Employee_General_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Default_Employee_General_DataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddDefault_Employee_General_DataRow( _
                    ByVal Index As Short,  _
                    ByVal NLabels As Short,  _
                    ByVal Enabled1 As Boolean,  _
                    ByVal Enabled2 As Boolean,  _
                    ByVal Enabled3 As Boolean,  _
                    ByVal Enabled4 As Boolean,  _
                    ByVal Enabled5 As Boolean,  _
                    ByVal Label1 As String,  _
                    ByVal Label2 As String,  _
                    ByVal Label3 As String,  _
                    ByVal Label4 As String,  _
                    ByVal Label5 As String,  _
                    ByVal DisplayLastNameFirst As Boolean,  _
                    ByVal FederalFields1 As Byte,  _
                    ByVal FederalFields2 As Byte,  _
                    ByVal FederalFields3 As Byte,  _
                    ByVal FederalFields4 As Byte,  _
                    ByVal FederalFields5 As Byte,  _
                    ByVal StateFields1 As Byte,  _
                    ByVal StateFields2 As Byte,  _
                    ByVal StateFields3 As Byte,  _
                    ByVal StateFields4 As Byte,  _
                    ByVal StateFields5 As Byte,  _
                    ByVal GUID_PR As String,  _
                    ByVal LastUpdateCounter_PR As Integer,  _
                    ByVal State As String,  _
                    ByVal Locality As String,  _
                    ByVal FUTA_ER As Short,  _
                    ByVal SUI_ER As Short,  _
                    ByVal SDI As Short,  _
                    ByVal StateTrainingTax As Short,  _
                    ByVal StateSpecialA As Short,  _
                    ByVal StateSpecialB As Short,  _
                    ByVal EEDisability As Short,  _
                    ByVal EEStateUnemployment As Short,  _
                    ByVal EETrainingTax As Short,  _
                    ByVal GUID_W2 As String,  _
                    ByVal LastUpdateCounter_W2 As Integer,  _
                    ByVal OriginalState As String,  _
                    ByVal OriginalLocality As String,  _
                    ByVal W2Field2 As Short,  _
                    ByVal W2Field4 As Short,  _
                    ByVal W2Field6 As Short,  _
                    ByVal W2Field7 As Short,  _
                    ByVal W2Field8 As Short,  _
                    ByVal W2Field9 As Short,  _
                    ByVal W2Field10 As Short,  _
                    ByVal W2Field11 As Short,  _
                    ByVal W2Field12 As Short,  _
                    ByVal W2Field13C1 As String,  _
                    ByVal W2Field13C2 As String,  _
                    ByVal W2Field13C3 As String,  _
                    ByVal W2Field13C4 As String,  _
                    ByVal W2Field13F1 As Short,  _
                    ByVal W2Field13F2 As Short,  _
                    ByVal W2Field13F3 As Short,  _
                    ByVal W2Field13F4 As Short,  _
                    ByVal W2Field14 As Short,  _
                    ByVal W2Field14B As Short,  _
                    ByVal W2Field18 As Short,  _
                    ByVal W2Field21 As Short,  _
                    ByVal W2Text As String,  _
                    ByVal W2Text2 As String) As Default_Employee_General_DataRow
            Dim rowDefault_Employee_General_DataRow As Default_Employee_General_DataRow = CType(Me.NewRow,Default_Employee_General_DataRow)
            Dim columnValuesArray() As Object = New Object() {Index, NLabels, Enabled1, Enabled2, Enabled3, Enabled4, Enabled5, Label1, Label2, Label3, Label4, Label5, DisplayLastNameFirst, FederalFields1, FederalFields2, FederalFields3, FederalFields4, FederalFields5, StateFields1, StateFields2, StateFields3, StateFields4, StateFields5, GUID_PR, LastUpdateCounter_PR, State, Locality, FUTA_ER, SUI_ER, SDI, StateTrainingTax, StateSpecialA, StateSpecialB, EEDisability, EEStateUnemployment, EETrainingTax, GUID_W2, LastUpdateCounter_W2, OriginalState, OriginalLocality, W2Field2, W2Field4, W2Field6, W2Field7, W2Field8, W2Field9, W2Field10, W2Field11, W2Field12, W2Field13C1, W2Field13C2, W2Field13C3, W2Field13C4, W2Field13F1, W2Field13F2, W2Field13F3, W2Field13F4, W2Field14, W2Field14B, W2Field18, W2Field21, W2Text, W2Text2}
            rowDefault_Employee_General_DataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefault_Employee_General_DataRow)
            Return rowDefault_Employee_General_DataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIndex(ByVal Index As Short) As Default_Employee_General_DataRow
            Return CType(Me.Rows.Find(New Object() {Index}),Default_Employee_General_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Default_Employee_General_DataDataTable = CType(MyBase.Clone,Default_Employee_General_DataDataTable)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Default_Employee_General_DataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me.columnIndex = MyBase.Columns(StringLookup.GetString(676542370))
            Me.columnNLabels = MyBase.Columns(StringLookup.GetString(676480817))
            Me.columnEnabled1 = MyBase.Columns(StringLookup.GetString(676434004))
            Me.columnEnabled2 = MyBase.Columns(StringLookup.GetString(676433987))
            Me.columnEnabled3 = MyBase.Columns(StringLookup.GetString(676434034))
            Me.columnEnabled4 = MyBase.Columns(StringLookup.GetString(676434017))
            Me.columnEnabled5 = MyBase.Columns(StringLookup.GetString(676433936))
            Me.columnLabel1 = MyBase.Columns(StringLookup.GetString(676531189))
            Me.columnLabel2 = MyBase.Columns(StringLookup.GetString(676531075))
            Me.columnLabel3 = MyBase.Columns(StringLookup.GetString(676532082))
            Me.columnLabel4 = MyBase.Columns(StringLookup.GetString(676433935))
            Me.columnLabel5 = MyBase.Columns(StringLookup.GetString(676433980))
            Me.columnDisplayLastNameFirst = MyBase.Columns(StringLookup.GetString(676433961))
            Me.columnFederalFields1 = MyBase.Columns(StringLookup.GetString(676434132))
            Me.columnFederalFields2 = MyBase.Columns(StringLookup.GetString(676434169))
            Me.columnFederalFields3 = MyBase.Columns(StringLookup.GetString(676434158))
            Me.columnFederalFields4 = MyBase.Columns(StringLookup.GetString(676434067))
            Me.columnFederalFields5 = MyBase.Columns(StringLookup.GetString(676434104))
            Me.columnStateFields1 = MyBase.Columns(StringLookup.GetString(676434093))
            Me.columnStateFields2 = MyBase.Columns(StringLookup.GetString(676434256))
            Me.columnStateFields3 = MyBase.Columns(StringLookup.GetString(676434243))
            Me.columnStateFields4 = MyBase.Columns(StringLookup.GetString(676434294))
            Me.columnStateFields5 = MyBase.Columns(StringLookup.GetString(676434201))
            Me.columnGUID_PR = MyBase.Columns(StringLookup.GetString(676434188))
            Me.columnLastUpdateCounter_PR = MyBase.Columns(StringLookup.GetString(676434234))
            Me.columnState = MyBase.Columns(StringLookup.GetString(676541867))
            Me.columnLocality = MyBase.Columns(StringLookup.GetString(676434213))
            Me.columnFUTA_ER = MyBase.Columns(StringLookup.GetString(676434388))
            Me.columnSUI_ER = MyBase.Columns(StringLookup.GetString(676434370))
            Me.columnSDI = MyBase.Columns(StringLookup.GetString(676434431))
            Me.columnStateTrainingTax = MyBase.Columns(StringLookup.GetString(676434409))
            Me.columnStateSpecialA = MyBase.Columns(StringLookup.GetString(676434320))
            Me.columnStateSpecialB = MyBase.Columns(StringLookup.GetString(676434308))
            Me.columnEEDisability = MyBase.Columns(StringLookup.GetString(676434344))
            Me.columnEEStateUnemployment = MyBase.Columns(StringLookup.GetString(676434523))
            Me.columnEETrainingTax = MyBase.Columns(StringLookup.GetString(676434501))
            Me.columnGUID_W2 = MyBase.Columns(StringLookup.GetString(676434537))
            Me.columnLastUpdateCounter_W2 = MyBase.Columns(StringLookup.GetString(676434535))
            Me.columnOriginalState = MyBase.Columns(StringLookup.GetString(676434434))
            Me.columnOriginalLocality = MyBase.Columns(StringLookup.GetString(676434486))
            Me.columnW2Field2 = MyBase.Columns(StringLookup.GetString(676434653))
            Me.columnW2Field4 = MyBase.Columns(StringLookup.GetString(676434636))
            Me.columnW2Field6 = MyBase.Columns(StringLookup.GetString(676434683))
            Me.columnW2Field7 = MyBase.Columns(StringLookup.GetString(676434666))
            Me.columnW2Field8 = MyBase.Columns(StringLookup.GetString(676434585))
            Me.columnW2Field9 = MyBase.Columns(StringLookup.GetString(676434568))
            Me.columnW2Field10 = MyBase.Columns(StringLookup.GetString(676434567))
            Me.columnW2Field11 = MyBase.Columns(StringLookup.GetString(676434615))
            Me.columnW2Field12 = MyBase.Columns(StringLookup.GetString(676434599))
            Me.columnW2Field13C1 = MyBase.Columns(StringLookup.GetString(676434775))
            Me.columnW2Field13C2 = MyBase.Columns(StringLookup.GetString(676434809))
            Me.columnW2Field13C3 = MyBase.Columns(StringLookup.GetString(676434795))
            Me.columnW2Field13C4 = MyBase.Columns(StringLookup.GetString(676434717))
            Me.columnW2Field13F1 = MyBase.Columns(StringLookup.GetString(676434703))
            Me.columnW2Field13F2 = MyBase.Columns(StringLookup.GetString(676434737))
            Me.columnW2Field13F3 = MyBase.Columns(StringLookup.GetString(676434723))
            Me.columnW2Field13F4 = MyBase.Columns(StringLookup.GetString(676434901))
            Me.columnW2Field14 = MyBase.Columns(StringLookup.GetString(676434887))
            Me.columnW2Field14B = MyBase.Columns(StringLookup.GetString(676434935))
            Me.columnW2Field18 = MyBase.Columns(StringLookup.GetString(676434840))
            Me.columnW2Field21 = MyBase.Columns(StringLookup.GetString(676434824))
            Me.columnW2Text = MyBase.Columns(StringLookup.GetString(676434872))
            Me.columnW2Text2 = MyBase.Columns(StringLookup.GetString(676434869))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me.columnIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676542370), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            Me.columnNLabels = New Global.System.Data.DataColumn(StringLookup.GetString(676480817), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLabels)
            Me.columnEnabled1 = New Global.System.Data.DataColumn(StringLookup.GetString(676434004), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled1)
            Me.columnEnabled2 = New Global.System.Data.DataColumn(StringLookup.GetString(676433987), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled2)
            Me.columnEnabled3 = New Global.System.Data.DataColumn(StringLookup.GetString(676434034), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled3)
            Me.columnEnabled4 = New Global.System.Data.DataColumn(StringLookup.GetString(676434017), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled4)
            Me.columnEnabled5 = New Global.System.Data.DataColumn(StringLookup.GetString(676433936), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled5)
            Me.columnLabel1 = New Global.System.Data.DataColumn(StringLookup.GetString(676531189), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabel1)
            Me.columnLabel2 = New Global.System.Data.DataColumn(StringLookup.GetString(676531075), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabel2)
            Me.columnLabel3 = New Global.System.Data.DataColumn(StringLookup.GetString(676532082), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabel3)
            Me.columnLabel4 = New Global.System.Data.DataColumn(StringLookup.GetString(676433935), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabel4)
            Me.columnLabel5 = New Global.System.Data.DataColumn(StringLookup.GetString(676433980), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabel5)
            Me.columnDisplayLastNameFirst = New Global.System.Data.DataColumn(StringLookup.GetString(676433961), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayLastNameFirst)
            Me.columnFederalFields1 = New Global.System.Data.DataColumn(StringLookup.GetString(676434132), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFederalFields1)
            Me.columnFederalFields2 = New Global.System.Data.DataColumn(StringLookup.GetString(676434169), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFederalFields2)
            Me.columnFederalFields3 = New Global.System.Data.DataColumn(StringLookup.GetString(676434158), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFederalFields3)
            Me.columnFederalFields4 = New Global.System.Data.DataColumn(StringLookup.GetString(676434067), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFederalFields4)
            Me.columnFederalFields5 = New Global.System.Data.DataColumn(StringLookup.GetString(676434104), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFederalFields5)
            Me.columnStateFields1 = New Global.System.Data.DataColumn(StringLookup.GetString(676434093), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateFields1)
            Me.columnStateFields2 = New Global.System.Data.DataColumn(StringLookup.GetString(676434256), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateFields2)
            Me.columnStateFields3 = New Global.System.Data.DataColumn(StringLookup.GetString(676434243), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateFields3)
            Me.columnStateFields4 = New Global.System.Data.DataColumn(StringLookup.GetString(676434294), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateFields4)
            Me.columnStateFields5 = New Global.System.Data.DataColumn(StringLookup.GetString(676434201), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateFields5)
            Me.columnGUID_PR = New Global.System.Data.DataColumn(StringLookup.GetString(676434188), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_PR)
            Me.columnLastUpdateCounter_PR = New Global.System.Data.DataColumn(StringLookup.GetString(676434234), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateCounter_PR)
            Me.columnState = New Global.System.Data.DataColumn(StringLookup.GetString(676541867), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnLocality = New Global.System.Data.DataColumn(StringLookup.GetString(676434213), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocality)
            Me.columnFUTA_ER = New Global.System.Data.DataColumn(StringLookup.GetString(676434388), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFUTA_ER)
            Me.columnSUI_ER = New Global.System.Data.DataColumn(StringLookup.GetString(676434370), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUI_ER)
            Me.columnSDI = New Global.System.Data.DataColumn(StringLookup.GetString(676434431), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDI)
            Me.columnStateTrainingTax = New Global.System.Data.DataColumn(StringLookup.GetString(676434409), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateTrainingTax)
            Me.columnStateSpecialA = New Global.System.Data.DataColumn(StringLookup.GetString(676434320), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateSpecialA)
            Me.columnStateSpecialB = New Global.System.Data.DataColumn(StringLookup.GetString(676434308), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateSpecialB)
            Me.columnEEDisability = New Global.System.Data.DataColumn(StringLookup.GetString(676434344), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEEDisability)
            Me.columnEEStateUnemployment = New Global.System.Data.DataColumn(StringLookup.GetString(676434523), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEEStateUnemployment)
            Me.columnEETrainingTax = New Global.System.Data.DataColumn(StringLookup.GetString(676434501), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEETrainingTax)
            Me.columnGUID_W2 = New Global.System.Data.DataColumn(StringLookup.GetString(676434537), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_W2)
            Me.columnLastUpdateCounter_W2 = New Global.System.Data.DataColumn(StringLookup.GetString(676434535), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateCounter_W2)
            Me.columnOriginalState = New Global.System.Data.DataColumn(StringLookup.GetString(676434434), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalState)
            Me.columnOriginalLocality = New Global.System.Data.DataColumn(StringLookup.GetString(676434486), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalLocality)
            Me.columnW2Field2 = New Global.System.Data.DataColumn(StringLookup.GetString(676434653), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field2)
            Me.columnW2Field4 = New Global.System.Data.DataColumn(StringLookup.GetString(676434636), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field4)
            Me.columnW2Field6 = New Global.System.Data.DataColumn(StringLookup.GetString(676434683), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field6)
            Me.columnW2Field7 = New Global.System.Data.DataColumn(StringLookup.GetString(676434666), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field7)
            Me.columnW2Field8 = New Global.System.Data.DataColumn(StringLookup.GetString(676434585), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field8)
            Me.columnW2Field9 = New Global.System.Data.DataColumn(StringLookup.GetString(676434568), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field9)
            Me.columnW2Field10 = New Global.System.Data.DataColumn(StringLookup.GetString(676434567), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field10)
            Me.columnW2Field11 = New Global.System.Data.DataColumn(StringLookup.GetString(676434615), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field11)
            Me.columnW2Field12 = New Global.System.Data.DataColumn(StringLookup.GetString(676434599), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field12)
            Me.columnW2Field13C1 = New Global.System.Data.DataColumn(StringLookup.GetString(676434775), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field13C1)
            Me.columnW2Field13C2 = New Global.System.Data.DataColumn(StringLookup.GetString(676434809), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field13C2)
            Me.columnW2Field13C3 = New Global.System.Data.DataColumn(StringLookup.GetString(676434795), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field13C3)
            Me.columnW2Field13C4 = New Global.System.Data.DataColumn(StringLookup.GetString(676434717), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field13C4)
            Me.columnW2Field13F1 = New Global.System.Data.DataColumn(StringLookup.GetString(676434703), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field13F1)
            Me.columnW2Field13F2 = New Global.System.Data.DataColumn(StringLookup.GetString(676434737), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field13F2)
            Me.columnW2Field13F3 = New Global.System.Data.DataColumn(StringLookup.GetString(676434723), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field13F3)
            Me.columnW2Field13F4 = New Global.System.Data.DataColumn(StringLookup.GetString(676434901), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field13F4)
            Me.columnW2Field14 = New Global.System.Data.DataColumn(StringLookup.GetString(676434887), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field14)
            Me.columnW2Field14B = New Global.System.Data.DataColumn(StringLookup.GetString(676434935), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field14B)
            Me.columnW2Field18 = New Global.System.Data.DataColumn(StringLookup.GetString(676434840), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field18)
            Me.columnW2Field21 = New Global.System.Data.DataColumn(StringLookup.GetString(676434824), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Field21)
            Me.columnW2Text = New Global.System.Data.DataColumn(StringLookup.GetString(676434872), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Text)
            Me.columnW2Text2 = New Global.System.Data.DataColumn(StringLookup.GetString(676434869), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW2Text2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me.columnIndex}, true))
            Me.columnIndex.AllowDBNull = false
            Me.columnIndex.Unique = true
            Me.columnLabel1.MaxLength = 16
            Me.columnLabel2.MaxLength = 16
            Me.columnLabel3.MaxLength = 16
            Me.columnLabel4.MaxLength = 16
            Me.columnLabel5.MaxLength = 16
            Me.columnGUID_PR.MaxLength = 39
            Me.columnState.MaxLength = 2
            Me.columnLocality.MaxLength = 8
            Me.columnGUID_W2.MaxLength = 39
            Me.columnOriginalState.MaxLength = 2
            Me.columnOriginalLocality.MaxLength = 8
            Me.columnW2Field13C1.MaxLength = 1
            Me.columnW2Field13C2.MaxLength = 1
            Me.columnW2Field13C3.MaxLength = 1
            Me.columnW2Field13C4.MaxLength = 1
            Me.columnW2Text.MaxLength = 12
            Me.columnW2Text2.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDefault_Employee_General_DataRow() As Default_Employee_General_DataRow
            Return CType(Me.NewRow,Default_Employee_General_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Default_Employee_General_DataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Default_Employee_General_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Default_Employee_General_DataRowChangedEvent) Is Nothing) Then
                RaiseEvent Default_Employee_General_DataRowChanged(Me, New Default_Employee_General_DataRowChangeEvent(CType(e.Row,Default_Employee_General_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Default_Employee_General_DataRowChangingEvent) Is Nothing) Then
                RaiseEvent Default_Employee_General_DataRowChanging(Me, New Default_Employee_General_DataRowChangeEvent(CType(e.Row,Default_Employee_General_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Default_Employee_General_DataRowDeletedEvent) Is Nothing) Then
                RaiseEvent Default_Employee_General_DataRowDeleted(Me, New Default_Employee_General_DataRowChangeEvent(CType(e.Row,Default_Employee_General_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Default_Employee_General_DataRowDeletingEvent) Is Nothing) Then
                RaiseEvent Default_Employee_General_DataRowDeleting(Me, New Default_Employee_General_DataRowChangeEvent(CType(e.Row,Default_Employee_General_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDefault_Employee_General_DataRow(ByVal row As Default_Employee_General_DataRow)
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
            attribute2.FixedValue = StringLookup.GetString(676434851)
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
    Partial Public Class Default_Employee_General_DataRow
        Inherits Global.System.Data.DataRow
        
        Private _employeeDataTable As Default_Employee_General_DataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._employeeDataTable = CType(Me.Table,Default_Employee_General_DataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Index() As Short
            Get
                Return CType(Me(Me._employeeDataTable.IndexColumn),Short)
            End Get
            Set
                Me(Me._employeeDataTable.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLabels() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.NLabelsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435056), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.NLabelsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enabled1() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.Enabled1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435161), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.Enabled1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enabled2() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.Enabled2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435075), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.Enabled2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
