Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Default_Customer_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Default_Customer_DataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me._indexColumn = MyBase.Columns(StringLookup.GetString(676542370))
            Me._accountNbrColumn = MyBase.Columns(StringLookup.GetString(676479654))
            Me._ageByDueDateColumn = MyBase.Columns(StringLookup.GetString(676479816))
            Me._agingDays1Column = MyBase.Columns(StringLookup.GetString(676479867))
            Me._agingDays2Column = MyBase.Columns(StringLookup.GetString(676479852))
            Me._agingDays3Column = MyBase.Columns(StringLookup.GetString(676479773))
            Me._agingDays4Column = MyBase.Columns(StringLookup.GetString(676479758))
            Me._agingHeading1Column = MyBase.Columns(StringLookup.GetString(676479807))
            Me._agingHeading2Column = MyBase.Columns(StringLookup.GetString(676479779))
            Me._extraColumn01 = MyBase.Columns(StringLookup.GetString(676479959))
            Me._extraColumn02 = MyBase.Columns(StringLookup.GetString(676479995))
            Me._extraColumn03 = MyBase.Columns(StringLookup.GetString(676479983))
            Me._extraColumn04 = MyBase.Columns(StringLookup.GetString(676479892))
            Me._extraColumn05 = MyBase.Columns(StringLookup.GetString(676479921))
            Me._extraColumn06 = MyBase.Columns(StringLookup.GetString(676485806))
            Me._extraColumn07 = MyBase.Columns(StringLookup.GetString(676480088))
            Me._extraColumn08 = MyBase.Columns(StringLookup.GetString(676486008))
            Me._extraColumn09 = MyBase.Columns(StringLookup.GetString(676485994))
            Me._extraColumn10 = MyBase.Columns(StringLookup.GetString(676480082))
            Me._extraColumn11 = MyBase.Columns(StringLookup.GetString(676480122))
            Me._extraColumn12 = MyBase.Columns(StringLookup.GetString(676480098))
            Me._extraColumn13 = MyBase.Columns(StringLookup.GetString(676480010))
            Me._extraColumn14 = MyBase.Columns(StringLookup.GetString(676480050))
            Me._extraColumn15 = MyBase.Columns(StringLookup.GetString(676480218))
            Me._extraColumn16 = MyBase.Columns(StringLookup.GetString(676480196))
            Me._extraColumn17 = MyBase.Columns(StringLookup.GetString(676480238))
            Me._extraColumn18 = MyBase.Columns(StringLookup.GetString(676480136))
            Me._extraColumn19 = MyBase.Columns(StringLookup.GetString(676480178))
            Me._extraColumn20 = MyBase.Columns(StringLookup.GetString(676480348))
            Me._extraColumn21 = MyBase.Columns(StringLookup.GetString(676480323))
            Me._extraColumn22 = MyBase.Columns(StringLookup.GetString(676480365))
            Me._extraColumn23 = MyBase.Columns(StringLookup.GetString(676486257))
            Me._extraColumn24 = MyBase.Columns(StringLookup.GetString(676480278))
            Me._extraColumn25 = MyBase.Columns(StringLookup.GetString(676486244))
            Me._extraColumn26 = MyBase.Columns(StringLookup.GetString(676480307))
            Me._extraColumn27 = MyBase.Columns(StringLookup.GetString(676486192))
            Me._extraColumn28 = MyBase.Columns(StringLookup.GetString(676480473))
            Me._extraColumn29 = MyBase.Columns(StringLookup.GetString(676480452))
            Me._extraColumn30 = MyBase.Columns(StringLookup.GetString(676480502))
            Me._extraColumn31 = MyBase.Columns(StringLookup.GetString(676480413))
            Me._extraColumn32 = MyBase.Columns(StringLookup.GetString(676480394))
            Me._extraColumn33 = MyBase.Columns(StringLookup.GetString(676480433))
            Me._extraColumn34 = MyBase.Columns(StringLookup.GetString(676480423))
            Me._extraColumn35 = MyBase.Columns(StringLookup.GetString(676480599))
            Me._extraColumn36 = MyBase.Columns(StringLookup.GetString(676486519))
            Me._extraColumn37 = MyBase.Columns(StringLookup.GetString(676561584))
            Me._extraColumn38 = MyBase.Columns(StringLookup.GetString(676480636))
            Me._extraColumn39 = MyBase.Columns(StringLookup.GetString(676561737))
            Me._extraColumn40 = MyBase.Columns(StringLookup.GetString(676480610))
            Me._extraColumn41 = MyBase.Columns(StringLookup.GetString(676480532))
            Me._extraColumn42 = MyBase.Columns(StringLookup.GetString(676480519))
            Me._extraColumn43 = MyBase.Columns(StringLookup.GetString(676480552))
            Me._extraColumn44 = MyBase.Columns(StringLookup.GetString(676480735))
            Me._extraColumn45 = MyBase.Columns(StringLookup.GetString(676480705))
            Me._extraColumn46 = MyBase.Columns(StringLookup.GetString(676480745))
            Me._extraColumn47 = MyBase.Columns(StringLookup.GetString(676486629))
            Me._extraColumn48 = MyBase.Columns(StringLookup.GetString(676480656))
            Me._extraColumn49 = MyBase.Columns(StringLookup.GetString(676480654))
            Me._extraColumn50 = MyBase.Columns(StringLookup.GetString(676480689))
            Me._extraColumn51 = MyBase.Columns(StringLookup.GetString(676480678))
            Me._extraColumn52 = MyBase.Columns(StringLookup.GetString(676480845))
            Me._extraColumn53 = MyBase.Columns(StringLookup.GetString(676480885))
            Me._extraColumn54 = MyBase.Columns(StringLookup.GetString(676480792))
            Me._extraColumn55 = MyBase.Columns(StringLookup.GetString(676480782))
            Me._extraColumn56 = MyBase.Columns(StringLookup.GetString(676480817))
            Me._extraColumn57 = MyBase.Columns(StringLookup.GetString(676480815))
            Me._extraColumn58 = MyBase.Columns(StringLookup.GetString(676480989))
            Me._extraColumn59 = MyBase.Columns(StringLookup.GetString(676480963))
            Me._extraColumn60 = MyBase.Columns(StringLookup.GetString(676481002))
            Me._extraColumn61 = MyBase.Columns(StringLookup.GetString(676486980))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me._indexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542370), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._indexColumn)
            Me._accountNbrColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676479654), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountNbrColumn)
            Me._ageByDueDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676479816), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ageByDueDateColumn)
            Me._agingDays1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479867), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingDays1Column)
            Me._agingDays2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479852), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingDays2Column)
            Me._agingDays3Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479773), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingDays3Column)
            Me._agingDays4Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479758), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingDays4Column)
            Me._agingHeading1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479807), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingHeading1Column)
            Me._agingHeading2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479779), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingHeading2Column)
            Me._extraColumn01 = New Global.System.Data.DataColumn(StringLookup.GetString(676479959), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn01)
            Me._extraColumn02 = New Global.System.Data.DataColumn(StringLookup.GetString(676479995), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn02)
            Me._extraColumn03 = New Global.System.Data.DataColumn(StringLookup.GetString(676479983), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn03)
            Me._extraColumn04 = New Global.System.Data.DataColumn(StringLookup.GetString(676479892), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn04)
            Me._extraColumn05 = New Global.System.Data.DataColumn(StringLookup.GetString(676479921), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn05)
            Me._extraColumn06 = New Global.System.Data.DataColumn(StringLookup.GetString(676485806), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn06)
            Me._extraColumn07 = New Global.System.Data.DataColumn(StringLookup.GetString(676480088), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn07)
            Me._extraColumn08 = New Global.System.Data.DataColumn(StringLookup.GetString(676486008), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn08)
            Me._extraColumn09 = New Global.System.Data.DataColumn(StringLookup.GetString(676485994), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn09)
            Me._extraColumn10 = New Global.System.Data.DataColumn(StringLookup.GetString(676480082), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn10)
            Me._extraColumn11 = New Global.System.Data.DataColumn(StringLookup.GetString(676480122), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn11)
            Me._extraColumn12 = New Global.System.Data.DataColumn(StringLookup.GetString(676480098), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn12)
            Me._extraColumn13 = New Global.System.Data.DataColumn(StringLookup.GetString(676480010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn13)
            Me._extraColumn14 = New Global.System.Data.DataColumn(StringLookup.GetString(676480050), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn14)
            Me._extraColumn15 = New Global.System.Data.DataColumn(StringLookup.GetString(676480218), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn15)
            Me._extraColumn16 = New Global.System.Data.DataColumn(StringLookup.GetString(676480196), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn16)
            Me._extraColumn17 = New Global.System.Data.DataColumn(StringLookup.GetString(676480238), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn17)
            Me._extraColumn18 = New Global.System.Data.DataColumn(StringLookup.GetString(676480136), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn18)
            Me._extraColumn19 = New Global.System.Data.DataColumn(StringLookup.GetString(676480178), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn19)
            Me._extraColumn20 = New Global.System.Data.DataColumn(StringLookup.GetString(676480348), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn20)
            Me._extraColumn21 = New Global.System.Data.DataColumn(StringLookup.GetString(676480323), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn21)
            Me._extraColumn22 = New Global.System.Data.DataColumn(StringLookup.GetString(676480365), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn22)
            Me._extraColumn23 = New Global.System.Data.DataColumn(StringLookup.GetString(676486257), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn23)
            Me._extraColumn24 = New Global.System.Data.DataColumn(StringLookup.GetString(676480278), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn24)
            Me._extraColumn25 = New Global.System.Data.DataColumn(StringLookup.GetString(676486244), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn25)
            Me._extraColumn26 = New Global.System.Data.DataColumn(StringLookup.GetString(676480307), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn26)
            Me._extraColumn27 = New Global.System.Data.DataColumn(StringLookup.GetString(676486192), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn27)
            Me._extraColumn28 = New Global.System.Data.DataColumn(StringLookup.GetString(676480473), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn28)
            Me._extraColumn29 = New Global.System.Data.DataColumn(StringLookup.GetString(676480452), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn29)
            Me._extraColumn30 = New Global.System.Data.DataColumn(StringLookup.GetString(676480502), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn30)
            Me._extraColumn31 = New Global.System.Data.DataColumn(StringLookup.GetString(676480413), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn31)
            Me._extraColumn32 = New Global.System.Data.DataColumn(StringLookup.GetString(676480394), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn32)
            Me._extraColumn33 = New Global.System.Data.DataColumn(StringLookup.GetString(676480433), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn33)
            Me._extraColumn34 = New Global.System.Data.DataColumn(StringLookup.GetString(676480423), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn34)
            Me._extraColumn35 = New Global.System.Data.DataColumn(StringLookup.GetString(676480599), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn35)
            Me._extraColumn36 = New Global.System.Data.DataColumn(StringLookup.GetString(676486519), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn36)
            Me._extraColumn37 = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn37)
            Me._extraColumn38 = New Global.System.Data.DataColumn(StringLookup.GetString(676480636), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn38)
            Me._extraColumn39 = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn39)
            Me._extraColumn40 = New Global.System.Data.DataColumn(StringLookup.GetString(676480610), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn40)
            Me._extraColumn41 = New Global.System.Data.DataColumn(StringLookup.GetString(676480532), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn41)
            Me._extraColumn42 = New Global.System.Data.DataColumn(StringLookup.GetString(676480519), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn42)
            Me._extraColumn43 = New Global.System.Data.DataColumn(StringLookup.GetString(676480552), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn43)
            Me._extraColumn44 = New Global.System.Data.DataColumn(StringLookup.GetString(676480735), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn44)
            Me._extraColumn45 = New Global.System.Data.DataColumn(StringLookup.GetString(676480705), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn45)
            Me._extraColumn46 = New Global.System.Data.DataColumn(StringLookup.GetString(676480745), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn46)
            Me._extraColumn47 = New Global.System.Data.DataColumn(StringLookup.GetString(676486629), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn47)
            Me._extraColumn48 = New Global.System.Data.DataColumn(StringLookup.GetString(676480656), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn48)
            Me._extraColumn49 = New Global.System.Data.DataColumn(StringLookup.GetString(676480654), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn49)
            Me._extraColumn50 = New Global.System.Data.DataColumn(StringLookup.GetString(676480689), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn50)
            Me._extraColumn51 = New Global.System.Data.DataColumn(StringLookup.GetString(676480678), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn51)
            Me._extraColumn52 = New Global.System.Data.DataColumn(StringLookup.GetString(676480845), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn52)
            Me._extraColumn53 = New Global.System.Data.DataColumn(StringLookup.GetString(676480885), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn53)
            Me._extraColumn54 = New Global.System.Data.DataColumn(StringLookup.GetString(676480792), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn54)
            Me._extraColumn55 = New Global.System.Data.DataColumn(StringLookup.GetString(676480782), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn55)
            Me._extraColumn56 = New Global.System.Data.DataColumn(StringLookup.GetString(676480817), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn56)
            Me._extraColumn57 = New Global.System.Data.DataColumn(StringLookup.GetString(676480815), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn57)
            Me._extraColumn58 = New Global.System.Data.DataColumn(StringLookup.GetString(676480989), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn58)
            Me._extraColumn59 = New Global.System.Data.DataColumn(StringLookup.GetString(676480963), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn59)
            Me._extraColumn60 = New Global.System.Data.DataColumn(StringLookup.GetString(676481002), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn60)
            Me._extraColumn61 = New Global.System.Data.DataColumn(StringLookup.GetString(676486980), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extraColumn61)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me._indexColumn}, true))
            Me._indexColumn.AllowDBNull = false
            Me._indexColumn.Unique = true
            Me._accountNbrColumn.MaxLength = 30
            Me._agingHeading1Column.MaxLength = 15
            Me._agingHeading2Column.MaxLength = 15
            Me._extraColumn01.MaxLength = 15
            Me._extraColumn02.MaxLength = 15
            Me._extraColumn10.MaxLength = 16
            Me._extraColumn11.MaxLength = 16
            Me._extraColumn12.MaxLength = 16
            Me._extraColumn13.MaxLength = 16
            Me._extraColumn14.MaxLength = 16
            Me._extraColumn20.MaxLength = 20
            Me._extraColumn29.MaxLength = 20
            Me._extraColumn37.MaxLength = 39
            Me._extraColumn40.MaxLength = 30
            Me._extraColumn41.MaxLength = 30
            Me._extraColumn42.MaxLength = 31
            Me._extraColumn44.MaxLength = 31
            Me._extraColumn48.MaxLength = 20
            Me._extraColumn49.MaxLength = 20
            Me._extraColumn50.MaxLength = 20
            Me._extraColumn51.MaxLength = 20
            Me._extraColumn52.MaxLength = 20
            Me._extraColumn53.MaxLength = 20
            Me._extraColumn54.MaxLength = 20
            Me._extraColumn55.MaxLength = 20
            Me._extraColumn59.MaxLength = 32
            Me._extraColumn60.MaxLength = 32
            Me._extraColumn61.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDefault_Customer_DataRow() As Default_Customer_DataRow
            Return CType(Me.NewRow,Default_Customer_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Default_Customer_DataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Default_Customer_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Default_Customer_DataRowChangedEvent) Is Nothing) Then
                RaiseEvent Default_Customer_DataRowChanged(Me, New Default_Customer_DataRowChangeEvent(CType(e.Row,Default_Customer_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Default_Customer_DataRowChangingEvent) Is Nothing) Then
                RaiseEvent Default_Customer_DataRowChanging(Me, New Default_Customer_DataRowChangeEvent(CType(e.Row,Default_Customer_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Default_Customer_DataRowDeletedEvent) Is Nothing) Then
                RaiseEvent Default_Customer_DataRowDeleted(Me, New Default_Customer_DataRowChangeEvent(CType(e.Row,Default_Customer_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Default_Customer_DataRowDeletingEvent) Is Nothing) Then
                RaiseEvent Default_Customer_DataRowDeleting(Me, New Default_Customer_DataRowChangeEvent(CType(e.Row,Default_Customer_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDefault_Customer_DataRow(ByVal row As Default_Customer_DataRow)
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
            attribute2.FixedValue = StringLookup.GetString(676480914)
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
    Partial Public Class Default_Customer_DataRow
        Inherits Global.System.Data.DataRow
        
        Private _customerTable As Default_Customer_DataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._customerTable = CType(Me.Table,Default_Customer_DataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Index() As Integer
            Get
                Return CType(Me(Me._customerTable.IndexColumn),Integer)
            End Get
            Set
                Me(Me._customerTable.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Account_Nbr() As String
            Get
                Try 
                    Return CType(Me(Me._customerTable.Account_NbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676480951), e)
                End Try
            End Get
            Set
                Me(Me._customerTable.Account_NbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AgeByDueDate() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customerTable.AgeByDueDateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676493340), e)
                End Try
            End Get
            Set
                Me(Me._customerTable.AgeByDueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AgingDays1() As Short
            Get
                Try 
                    Return CType(Me(Me._customerTable.AgingDays1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676493506), e)
                End Try
            End Get
            Set
                Me(Me._customerTable.AgingDays1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AgingDays2() As Short
            Get
                Try 
                    Return CType(Me(Me._customerTable.AgingDays2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676493494), e)
                End Try
            End Get
            Set
                Me(Me._customerTable.AgingDays2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AgingDays3() As Short
            Get
                Try 
                    Return CType(Me(Me._customerTable.AgingDays3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676493594), e)
                End Try
            End Get
            Set
                Me(Me._customerTable.AgingDays3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AgingDays4() As Short
            Get
                Try 
                    Return CType(Me(Me._customerTable.AgingDays4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676493774), e)
                End Try
            End Get
            Set
                Me(Me._customerTable.AgingDays4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AgingHeading1() As String
            Get
                Try 
                    Return CType(Me(Me._customerTable.AgingHeading1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676493746), e)
                End Try
            End Get
            Set
                Me(Me._customerTable.AgingHeading1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
