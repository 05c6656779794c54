Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompanyInformationDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompanyInformationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me.columnCompanyIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676477067), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIndex)
            Me.columnAddress1 = New Global.System.Data.DataColumn(StringLookup.GetString(676544081), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn(StringLookup.GetString(676544064), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnArchiveDescription = New Global.System.Data.DataColumn(StringLookup.GetString(676477118), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchiveDescription)
            Me.columnCity = New Global.System.Data.DataColumn(StringLookup.GetString(676544260), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnCompanyEBPStatus = New Global.System.Data.DataColumn(StringLookup.GetString(676477095), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyEBPStatus)
            Me.columnCompanyName = New Global.System.Data.DataColumn(StringLookup.GetString(676477262), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanySpecial1GUID = New Global.System.Data.DataColumn(StringLookup.GetString(676477296), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanySpecial1GUID)
            Me.columnCompanyType = New Global.System.Data.DataColumn(StringLookup.GetString(676477210), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyType)
            Me.columnContact = New Global.System.Data.DataColumn(StringLookup.GetString(676477196), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact)
            Me.columnCountry = New Global.System.Data.DataColumn(StringLookup.GetString(676544288), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnDateLastAccessTest = New Global.System.Data.DataColumn(StringLookup.GetString(676477242), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateLastAccessTest)
            Me.columnDBN = New Global.System.Data.DataColumn(StringLookup.GetString(676477219), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBN)
            Me.columnDBNGUIDKey = New Global.System.Data.DataColumn(StringLookup.GetString(676477405), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBNGUIDKey)
            Me.columnDBNServer = New Global.System.Data.DataColumn(StringLookup.GetString(676477390), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBNServer)
            Me.columnDirDepAccountNumber = New Global.System.Data.DataColumn(StringLookup.GetString(676477438), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirDepAccountNumber)
            Me.columnDirDepAccountType = New Global.System.Data.DataColumn(StringLookup.GetString(676477336), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirDepAccountType)
            Me.columnField18 = New Global.System.Data.DataColumn(StringLookup.GetString(676477312), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField18)
            Me.columnField19 = New Global.System.Data.DataColumn(StringLookup.GetString(676477363), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField19)
            Me.columnField20 = New Global.System.Data.DataColumn(StringLookup.GetString(676477530), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField20)
            Me.columnField21 = New Global.System.Data.DataColumn(StringLookup.GetString(676477506), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField21)
            Me.columnField22 = New Global.System.Data.DataColumn(StringLookup.GetString(676477546), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField22)
            Me.columnField23 = New Global.System.Data.DataColumn(StringLookup.GetString(676477460), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField23)
            Me.columnField24 = New Global.System.Data.DataColumn(StringLookup.GetString(676477501), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField24)
            Me.columnField25 = New Global.System.Data.DataColumn(StringLookup.GetString(676477473), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField25)
            Me.columnField26 = New Global.System.Data.DataColumn(StringLookup.GetString(676477640), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField26)
            Me.columnField27 = New Global.System.Data.DataColumn(StringLookup.GetString(676477682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField27)
            Me.columnField28 = New Global.System.Data.DataColumn(StringLookup.GetString(676477594), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField28)
            Me.columnField29 = New Global.System.Data.DataColumn(StringLookup.GetString(676477568), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField29)
            Me.columnField30 = New Global.System.Data.DataColumn(StringLookup.GetString(676477610), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField30)
            Me.columnField31 = New Global.System.Data.DataColumn(StringLookup.GetString(676477780), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField31)
            Me.columnField32 = New Global.System.Data.DataColumn(StringLookup.GetString(676477760), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField32)
            Me.columnField33 = New Global.System.Data.DataColumn(StringLookup.GetString(676477809), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField33)
            Me.columnField34 = New Global.System.Data.DataColumn(StringLookup.GetString(676477722), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField34)
            Me.columnField35 = New Global.System.Data.DataColumn(StringLookup.GetString(676477709), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField35)
            Me.columnField36 = New Global.System.Data.DataColumn(StringLookup.GetString(676477757), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField36)
            Me.columnField37 = New Global.System.Data.DataColumn(StringLookup.GetString(676477736), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField37)
            Me.columnField38 = New Global.System.Data.DataColumn(StringLookup.GetString(676477914), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField38)
            Me.columnField39 = New Global.System.Data.DataColumn(StringLookup.GetString(676477901), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField39)
            Me.columnField40 = New Global.System.Data.DataColumn(StringLookup.GetString(676477951), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField40)
            Me.columnField41 = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField41)
            Me.columnField42 = New Global.System.Data.DataColumn(StringLookup.GetString(676477925), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField42)
            Me.columnField43 = New Global.System.Data.DataColumn(StringLookup.GetString(676477839), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField43)
            Me.columnField44 = New Global.System.Data.DataColumn(StringLookup.GetString(676477875), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField44)
            Me.columnField45 = New Global.System.Data.DataColumn(StringLookup.GetString(676478045), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField45)
            Me.columnField46 = New Global.System.Data.DataColumn(StringLookup.GetString(676478072), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField46)
            Me.columnField47 = New Global.System.Data.DataColumn(StringLookup.GetString(676540844), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField47)
            Me.columnField48 = New Global.System.Data.DataColumn(StringLookup.GetString(676478050), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField48)
            Me.columnField49 = New Global.System.Data.DataColumn(StringLookup.GetString(676477965), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField49)
            Me.columnField50 = New Global.System.Data.DataColumn(StringLookup.GetString(676478015), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField50)
            Me.columnField51 = New Global.System.Data.DataColumn(StringLookup.GetString(676477985), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField51)
            Me.columnField52 = New Global.System.Data.DataColumn(StringLookup.GetString(676541867), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField52)
            Me.columnField53 = New Global.System.Data.DataColumn(StringLookup.GetString(676478172), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField53)
            Me.columnField54 = New Global.System.Data.DataColumn(StringLookup.GetString(676478167), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField54)
            Me.columnField55 = New Global.System.Data.DataColumn(StringLookup.GetString(676478150), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField55)
            Me.columnField56 = New Global.System.Data.DataColumn(StringLookup.GetString(676563304), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField56)
            Me.columnField57 = New Global.System.Data.DataColumn(StringLookup.GetString(676478186), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField57)
            Me.columnField58 = New Global.System.Data.DataColumn(StringLookup.GetString(676542414), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField58)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me.columnCompanyIndex}, true))
            Me.columnCompanyIndex.AllowDBNull = false
            Me.columnCompanyIndex.Unique = true
            Me.columnAddress1.MaxLength = 30
            Me.columnAddress2.MaxLength = 30
            Me.columnArchiveDescription.MaxLength = 30
            Me.columnCity.MaxLength = 20
            Me.columnCompanyEBPStatus.MaxLength = 3
            Me.columnCompanyName.MaxLength = 39
            Me.columnCompanySpecial1GUID.MaxLength = 39
            Me.columnContact.MaxLength = 20
            Me.columnCountry.MaxLength = 15
            Me.columnDBN.MaxLength = 20
            Me.columnDBNGUIDKey.MaxLength = 39
            Me.columnDBNServer.MaxLength = 63
            Me.columnDirDepAccountNumber.MaxLength = 63
            Me.columnField27.MaxLength = 39
            Me.columnField30.MaxLength = 63
            Me.columnField31.MaxLength = 63
            Me.columnField32.MaxLength = 6
            Me.columnField35.MaxLength = 20
            Me.columnField36.MaxLength = 20
            Me.columnField47.MaxLength = 39
            Me.columnField49.MaxLength = 20
            Me.columnField51.MaxLength = 20
            Me.columnField52.MaxLength = 2
            Me.columnField53.MaxLength = 20
            Me.columnField57.MaxLength = 255
            Me.columnField58.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCompanyInformationRow() As CompanyInformationRow
            Return CType(Me.NewRow,CompanyInformationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompanyInformationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompanyInformationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CompanyInformationRowChangedEvent) Is Nothing) Then
                RaiseEvent CompanyInformationRowChanged(Me, New CompanyInformationRowChangeEvent(CType(e.Row,CompanyInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CompanyInformationRowChangingEvent) Is Nothing) Then
                RaiseEvent CompanyInformationRowChanging(Me, New CompanyInformationRowChangeEvent(CType(e.Row,CompanyInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CompanyInformationRowDeletedEvent) Is Nothing) Then
                RaiseEvent CompanyInformationRowDeleted(Me, New CompanyInformationRowChangeEvent(CType(e.Row,CompanyInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CompanyInformationRowDeletingEvent) Is Nothing) Then
                RaiseEvent CompanyInformationRowDeleting(Me, New CompanyInformationRowChangeEvent(CType(e.Row,CompanyInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCompanyInformationRow(ByVal row As CompanyInformationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MirroredDataDataSet = New MirroredDataDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = StringLookup.GetString(676561706)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = StringLookup.GetString(676561857)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = StringLookup.GetString(676561809)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = StringLookup.GetString(676561793)
            attribute2.FixedValue = StringLookup.GetString(676478104)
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
    Partial Public Class CompanyInformationRow
        Inherits Global.System.Data.DataRow
        
        Private _companyInformationTable As CompanyInformationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._companyInformationTable = CType(Me.Table,CompanyInformationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyIndex() As Integer
            Get
                Return CType(Me(Me._companyInformationTable.CompanyIndexColumn),Integer)
            End Get
            Set
                Me(Me._companyInformationTable.CompanyIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676478138), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676478313), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchiveDescription() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.ArchiveDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676478424), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.ArchiveDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676478337), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyEBPStatus() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.CompanyEBPStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676478588), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.CompanyEBPStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676478499), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanySpecial1GUID() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.CompanySpecial1GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676478613), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.CompanySpecial1GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyType() As Short
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.CompanyTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676478847), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.CompanyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contact() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676478753), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.ContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676478879), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateLastAccessTest() As Date
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.DateLastAccessTestColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676474957), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.DateLastAccessTestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DBN() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.DBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676474934), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.DBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DBNGUIDKey() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.DBNGUIDKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676475104), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.DBNGUIDKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DBNServer() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.DBNServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676475217), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.DBNServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DirDepAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.DirDepAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676475137), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.DirDepAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DirDepAccountType() As Short
            Get
                Try 
                    Return CType(Me(Me._companyInformationTable.DirDepAccountTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676475371), e)
                End Try
            End Get
            Set
                Me(Me._companyInformationTable.DirDepAccountTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
