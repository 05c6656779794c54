''' <summary>
''' Exposes one employee record to COM clients. The three GUIDs are the class, interface and events
''' identifiers that registered clients bind to. Its only state is a record slot number and that
''' slot's format version. Each property reads or writes directly in the shared record buffer at an
''' offset chosen by EstablishOffsets.
''' </summary>
<ComClass("DCFBD9B1-41F2-430c-A4CF-659B7336E61A", "E0C6796C-D209-44f6-89F8-3242147FA3DE", "74B29DBE-5DB8-4f07-ADE1-B1652CEC21D2")> _
Public Class Employees

    ''' <summary>
    ''' Slot in Globals.BtrieveSlots whose buffer this object reads and writes. Only Initialize sets it.
    ''' </summary>
    Dim mbNumber As Short
    ''' <summary>
    ''' Format version of the bound slot, copied once in Initialize. It is a Double so that 26.1 can
    ''' be told apart from 26 in EstablishOffsets.
    ''' </summary>
    Dim mdVersion As Double

#Region "Variable declarations"
    ''' <summary>
    ''' Each mh field below is a byte offset into the record buffer. The DirDep, EE, ER and Payroll
    ''' members are offsets within one repeating block. EstablishOffsets stores -1, or another
    ''' negative value for formats below 10, for fields that the current format does not lay out.
    ''' </summary>
    Dim mhAcctDataFirstIndex As Short
    Dim mhAddress1 As Short
    Dim mhAddress2 As Short
    Dim mhAdditionalFederalWithholding As Short
    Dim mhAdditionalLocalWithholding As Short
    Dim mhAdditionalStateWithholding As Short
    Dim mhBasedOnTaxDate As Short
    Dim mhBirthDate As Short
    Dim mhCity As Short
    Dim mhCountry As Short
    Dim mhCustomField As Short
    Dim mhDateHired As Short
    Dim mhDateLastRaise As Short
    Dim mhDateTerminated As Short
    Dim mhDeferred As Short
    Dim mhDepartment As Short
    Dim mhDEPFSAStatus As Short
    Dim mhDirDepFirstIndex As Short
    Dim mhDirectDepositActive As Short
    Dim mhDivision As Short
    Dim mhEEAmountFirstIndex As Short
    Dim mhEMail As Short
    Dim mhEMailHome As Short
    Dim mhEmergencyName As Short
    Dim mhEmergencyPhone1 As Short
    Dim mhEmergencyPhone2 As Short
    Dim mhEmergencyRelationship As Short
    Dim mhEmployeeFirstName As Short
    Dim mhIsEmployee As Short
    Dim mhEmployeeID As Short
    Dim mhEmployeeLastName As Short
    Dim mhEmployeeMiddleInitial As Short
    Dim mhEmployeeSuffix As Short
    Dim mhEmployeeType As Short
    Dim mhEmploymentStatus As Short
    Dim mhERAmountFirstIndex As Short
    Dim mhEthnicOrigin As Short
    Dim mheTimeBadgeNum As Short
    Dim mheTimeDept As Short
    Dim mheTimeEmpID As Short
    Dim mheTimeHomeTimeClock As Short
    Dim mheTimePayClass As Short
    Dim mheTimeProfile As Short
    Dim mhExtra401k As Short
    Dim mhExtra403b As Short
    Dim mhExtra408k As Short
    Dim mhExtra457b As Short
    Dim mhExtraADOPTFSA As Short
    Dim mhExtraDEPFSA As Short
    Dim mhExtraDEPJOINTFSA As Short
    Dim mhExtraIRA As Short
    Dim mhExtraMEDFSA As Short
    Dim mhExtraR401k As Short
    Dim mhExtraR403b As Short
    Dim mhExtraRIRA As Short
    Dim mhExtraSIMPLE As Short
    Dim mhExtraSpecial1 As Short
    Dim mhExtraSpecial2 As Short
    Dim mhExtraSpecial3 As Short
    Dim mhExtraSpecial4 As Short
    Dim mhExtraSpecial5 As Short
    Dim mhExtSickAccrualMethod As Short
    Dim mhExtVacAccrualMethod As Short
    Dim mhFederalAllowances As Short
    Dim mhFederalFilingStatus As Short
    Dim mhFedDeductionAmt As Short
    Dim mhFedDependentAmt As Short
    Dim mhFedOtherIncomeAmt As Short
    Dim mhFedUseHigherWH As Short
    Dim mhGender As Short
    Dim mhGUID As Short
    Dim mhHourlyBillingRate As Short
    Dim mhHoursPerPayPeriod As Short
    Dim mhI9VerificationDate As Short
    Dim mhI9VerificationStatus As Short
    Dim mhInactive As Short
    Dim mhIndex As Short
    Dim mhIsMedInsAvail As Short
    Dim mhIsW2ViaEmail As Short
    Dim mhJobCode As Short
    Dim mhJobTitle As Short
    Dim mhLastSickAccrualDate As Short
    Dim mhLastUpdateCounter As Short
    Dim mhLastVacAccrualDate As Short
    Dim mhLocalAllowances As Short
    Dim mhLocalDependents As Short
    Dim mhLocalFilingStatus As Short
    Dim mhLocation As Short
    Dim mhMaritalStatus As Short
    Dim mhName As Short
    Dim mhNextReviewDate As Short
    Dim mhNickname As Short
    Dim mhPayFrequency As Short
    Dim mhPayMethod As Short
    Dim mhPayRateAmount As Short
    Dim mhPayrollFirstIndex As Short
    Dim mhPayType As Short
    Dim mhPension As Short
    Dim mhPhoneMobile As Short
    Dim mhPhoneWork As Short
    Dim mhPhotoGUID As Short
    Dim mhCurrentPayrollHoursLevel As Short
    Dim mhCurrentPayrollPayLevel As Short
    Dim mhCurrentPayrollUnused As Short
    Dim mhCurrentPayrollWeeks As Short
    Dim mhCurrentPayrollEE As Short
    Dim mhCurrentPayrollER As Short
    Dim mhRehireDate As Short
    Dim mhSalesRep As Short
    Dim mhSickAmount As Short
    Dim mhSickTimeAccrualCap As Short
    Dim mhSocialSecurityNumber As Short
    Dim mhSpecialAllowance1 As Short
    Dim mhSpecialAllowance2 As Short
    Dim mhSpecialAllowance3 As Short
    Dim mhSpecialAllowance4 As Short
    Dim mhSpecialAllowance5 As Short
    Dim mhState As Short
    Dim mhStateAllowances As Short
    Dim mhStateDependents As Short
    Dim mhStateFilingStatus As Short
    Dim mhSupervisorGUID As Short
    Dim mhTelephone As Short
    Dim mhUses401k As Short
    Dim mhUses403b As Short
    Dim mhUses408k As Short
    Dim mhUses457b As Short
    Dim mhUsesIRA As Short
    Dim mhUsesR401k As Short
    Dim mhUsesR403b As Short
    Dim mhUsesRIRA As Short
    Dim mhUsesSIMPLE As Short
    Dim mhVacationAccrualCap As Short
    Dim mhVacationAmount As Short
    Dim mhW2IDLocal As Short
    Dim mhW2IDState As Short
    Dim mhZipcode As Short

    ''' <summary>
    ''' Offsets within one of the four direct-deposit blocks. The absolute address is
    ''' mhDirDepFirstIndex + (account - 1) * mhDirDepBlockSize + member.
    ''' </summary>
    Dim mhDirDepAccountType As Short
    Dim mhDirDepRoutingAccount As Short
    Dim mhDirDepRoutingNumber As Short
    Dim mhDirDepPrenoteStatus As Short
    Dim mhDirDepPrenoteGUID As Short
    Dim mhDirDepPrenoteStatusDate As Short
    Dim mhDirDepAmountPercentDist As Short
    Dim mhDirDepAllocationMethod As Short
    Dim mhDirDepBlockSize As Short

    ''' <summary>
    ''' Offsets within one EE slot. The absolute address is mhEEAmountFirstIndex + slot *
    ''' mhEEAmountBlockSize + member.
    ''' </summary>
    Dim mhEEUseCustom As Short
    Dim mhEEGLAccountIndex As Short
    Dim mhEECalcOn As Short
    Dim mhEECalcName As Short
    Dim mhEEAmount As Short
    Dim mhEEAdvField As Short
    Dim mhEEAdjust As Short
    Dim mhEEUnused As Short
    Dim mhEEAmountBlockSize As Short

    ''' <summary>
    ''' Offsets within one ER slot. The ER layout matches the EE layout except for the member in the
    ''' last four bytes.
    ''' </summary>
    Dim mhERUseCustom As Short
    Dim mhERLiabilityAccountIndex As Short
    Dim mhERCalcOn As Short
    Dim mhERCalcName As Short
    Dim mhERAmount As Short
    Dim mhERAdvField As Short
    Dim mhERAdjust As Short
    Dim mhERExpenseAccountIndex As Short
    Dim mhERAmountBlockSize As Short

    ''' <summary>
    ''' Offsets within one stored quarter block. Quarter q (1 to 8) starts at mhPayrollFirstIndex +
    ''' (q - 1) * mhPayrollBlockSize.
    ''' </summary>
    Dim mhPayrollUnused As Short
    Dim mhPayrollEE As Short
    Dim mhPayrollER As Short
    Dim mhPayrollWeeks As Short
    Dim mhPayrollHoursLevel As Short
    Dim mhPayrollPayLevel As Short
    Dim mhPayrollBlockSize As Short

    ''' <summary>
    ''' mhPayrollPayBlockSize is the width of one Double slot, not the size of a block.
    ''' mhAcctDataBlockSize is the size of one GL account entry. mhEmployeeNameLen is the width of
    ''' the Name slot.
    ''' </summary>
    Dim mhAcctDataBlockSize As Short
    Dim mhPayrollPayBlockSize As Short
    Dim mhEmployeeNameLen As Short

#End Region

    ''' <summary>
    ''' COM needs a public parameterless constructor to create the object. Nothing is set up here,
    ''' so Initialize must be called next.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Binds this object to record slot pbNumber and loads the offsets for that slot's format
    ''' version. A negative slot returns False without reading a version or setting any offsets.
    ''' Every property depends on those offsets, so a successful Initialize must come before any
    ''' property access.
    ''' </summary>
    Function Initialize(ByVal pbNumber As Short) As Boolean
        mbNumber = pbNumber

        If mbNumber < 0 Then
            Initialize = False
        Else
            ' The version has to be read before EstablishOffsets, because every offset choice in
            ' that routine branches on it.
            mdVersion = Globals.BtrieveSlots(mbNumber).Version
            Call EstablishOffsets()

            Initialize = True
        End If
    End Function

    ''' <summary>
    ''' Blanks the whole record buffer, then writes zero through WriteDouble into each Double field,
    ''' in the slot width the current format uses. Always returns 0.
    ''' </summary>
    Public Function ClearRecord() As Short
        Globals.ClearRecordBuffer(mbNumber)
        Globals.WriteDouble(mbNumber, mhAdditionalFederalWithholding, 0)
        Globals.WriteDouble(mbNumber, mhAdditionalLocalWithholding, 0)
        Globals.WriteDouble(mbNumber, mhAdditionalStateWithholding, 0)
        Dim i As Short
        ' The four direct-deposit accounts are 0-based in this loop, so account i + 1 sits at the
        ' first index plus i * block size.
        For i = 0 To 3
            Globals.WriteDouble(mbNumber, mhDirDepFirstIndex + i * mhDirDepBlockSize + mhDirDepAmountPercentDist, 0)
        Next
        ' The EE, ER and quarterly payroll arrays exist only before format 19.
        If mdVersion < 19 Then
            ' There are 31 EE slots (0 to 30) and 10 ER slots (0 to 9). In format 16 these fill
            ' the space exactly: 9199 + 31 * 61 = 11090, which is the ER start.
            For i = 0 To 30
                Globals.WriteDouble(mbNumber, mhEEAmountFirstIndex + i * mhEEAmountBlockSize + mhEEAmount, 0)
            Next
            For i = 0 To 9
                Globals.WriteDouble(mbNumber, mhERAmountFirstIndex + i * mhERAmountBlockSize + mhERAmount, 0)
            Next
        End If
        Globals.WriteDouble(mbNumber, mhExtra401k, 0)
        Globals.WriteDouble(mbNumber, mhExtra403b, 0)
        Globals.WriteDouble(mbNumber, mhExtra408k, 0)
        Globals.WriteDouble(mbNumber, mhExtra457b, 0)
        Globals.WriteDouble(mbNumber, mhExtraADOPTFSA, 0)
        Globals.WriteDouble(mbNumber, mhExtraDEPFSA, 0)
        Globals.WriteDouble(mbNumber, mhExtraDEPJOINTFSA, 0)
        Globals.WriteDouble(mbNumber, mhExtraIRA, 0)
        Globals.WriteDouble(mbNumber, mhExtraMEDFSA, 0)
        Globals.WriteDouble(mbNumber, mhExtraR401k, 0)
        Globals.WriteDouble(mbNumber, mhExtraR403b, 0)
        Globals.WriteDouble(mbNumber, mhExtraRIRA, 0)
        Globals.WriteDouble(mbNumber, mhExtraSIMPLE, 0)
        Globals.WriteDouble(mbNumber, mhExtraSpecial1, 0)
        Globals.WriteDouble(mbNumber, mhExtraSpecial2, 0)
        Globals.WriteDouble(mbNumber, mhHourlyBillingRate, 0)
        Globals.WriteDouble(mbNumber, mhHoursPerPayPeriod, 0)
        ' Twenty pay rates, each one Double slot apart. In format 16, 11791 + 20 * 12 = 12031,
        ' which is where SalesRep starts.
        For i = 0 To 19
            Globals.WriteDouble(mbNumber, mhPayRateAmount + i * mhPayrollPayBlockSize, 0)
        Next
        If mdVersion < 19 Then
            ' The loop runs i from 0 to 8 and steps by (i - 1) * mhPayrollBlockSize, so i = 0
            ' lands one block before the first quarter. That is exactly where the current-period
            ' block starts: in format 16, 1403 - 974 = 429, which is mhCurrentPayrollUnused, and
            ' in format 11, 868 - 650 = 218. One pass therefore clears the current period and all
            ' eight stored quarters.
            For i = 0 To 8
                Dim j As Short = 0
                ' Each quarter holds 30 EE totals, 10 ER totals, and 20 hours levels plus 20 pay
                ' levels, each one Double slot apart.
                For j = 0 To 30
                    Globals.WriteDouble(mbNumber, mhPayrollFirstIndex + mhPayrollEE + j * mhPayrollPayBlockSize + (i - 1S) * mhPayrollBlockSize, 0)
                Next
                For j = 0 To 9
                    Globals.WriteDouble(mbNumber, mhPayrollFirstIndex + mhPayrollER + j * mhPayrollPayBlockSize + (i - 1S) * mhPayrollBlockSize, 0)
                Next
                For j = 0 To 19
                    Globals.WriteDouble(mbNumber, mhPayrollFirstIndex + mhPayrollHoursLevel + j * mhPayrollPayBlockSize + (i - 1S) * mhPayrollBlockSize, 0)
                    Globals.WriteDouble(mbNumber, mhPayrollFirstIndex + mhPayrollPayLevel + j * mhPayrollPayBlockSize + (i - 1S) * mhPayrollBlockSize, 0)
                Next
                ' The unused Double at offset 0 of the quarter block.
                Globals.WriteDouble(mbNumber, mhPayrollFirstIndex + mhPayrollUnused + (i - 1S) * mhPayrollBlockSize, 0)
            Next
        End If
        Globals.WriteDouble(mbNumber, mhSickAmount, 0)
        Globals.WriteDouble(mbNumber, mhSickTimeAccrualCap, 0)
        Globals.WriteDouble(mbNumber, mhVacationAccrualCap, 0)
        Globals.WriteDouble(mbNumber, mhVacationAmount, 0)
        Return 0
    End Function

    ''' <summary>
    ''' GL account for account-data entry Index (1 to 20). Each entry is a flag byte followed by
    ''' this Integer at +1. With 5-byte entries from format 11, entry 3 is at first index + 2 * 5 +
    ''' 1. From format 19 the getter returns 0 and the setter does nothing.
    ''' </summary>
    Public Property AcctDataGLAccountIndex(ByVal Index As Short) As Integer
        Get
            If mdVersion >= 19 Then Return 0
            Dim iIndex As Short = Globals.CheckRange(1, 20, Index) - 1S
            Return Globals.ReadInteger(mbNumber, mhAcctDataFirstIndex + 1S + iIndex * mhAcctDataBlockSize)
        End Get
        Set(ByVal value As Integer)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = Globals.CheckRange(1, 20, Index) - 1S
            Globals.WriteInteger(mbNumber, mhAcctDataFirstIndex + 1S + iIndex * mhAcctDataBlockSize, value)
        End Set
    End Property

    ''' <summary>
    ''' The flag byte at the start of entry Index (1 to 20). It uses the same entry layout and the
    ''' same format-19 cutoff as AcctDataGLAccountIndex.
    ''' </summary>
    Public Property AcctDataUseStandard(ByVal Index As Short) As Boolean
        Get
            If mdVersion >= 19 Then Return False
            Dim iIndex As Short = Globals.CheckRange(1, 20, Index) - 1S
            Return Globals.ReadBoolean(mbNumber, mhAcctDataFirstIndex + iIndex * mhAcctDataBlockSize)
        End Get
        Set(ByVal value As Boolean)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = Globals.CheckRange(1, 20, Index) - 1S
            Globals.WriteBoolean(mbNumber, mhAcctDataFirstIndex + iIndex * mhAcctDataBlockSize, value)
        End Set
    End Property

    ''' <summary>
    ''' This Double takes one slot of the version's width (8, 12 or 20 bytes), so the three
    ''' withholding fields sit one slot apart.
    ''' </summary>
    Public Property AdditionalFederalWithholding() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhAdditionalFederalWithholding)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhAdditionalFederalWithholding, value)
        End Set
    End Property

    Public Property AdditionalLocalWithholding() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhAdditionalLocalWithholding)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhAdditionalLocalWithholding, value)
        End Set
    End Property

    Public Property AdditionalStateWithholding() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhAdditionalStateWithholding)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhAdditionalStateWithholding, value)
        End Set
    End Property

    ''' <summary>
    ''' The slot grows from 31 to 51 bytes at format 26. The length must match the format, because
    ''' Address2 starts right after: 87 + 31 = 118 in format 19, and 87 + 51 = 138 from 26.
    ''' </summary>
    Public Property Address1() As String
        Get
            If mdVersion < 26 Then
                Return Globals.ReadString(mbNumber, mhAddress1, 31)
            End If
            Return Globals.ReadString(mbNumber, mhAddress1, 51)
        End Get
        Set(ByVal value As String)
            If mdVersion < 26 Then
                Globals.WriteString(mbNumber, mhAddress1, value, 31)
            Else
                Globals.WriteString(mbNumber, mhAddress1, value, 51)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same 31 and 51 byte split as Address1.
    ''' </summary>
    Public Property Address2() As String
        Get
            If mdVersion < 26 Then
                Return Globals.ReadString(mbNumber, mhAddress2, 31)
            End If
            Return Globals.ReadString(mbNumber, mhAddress2, 51)
        End Get
        Set(ByVal value As String)
            If mdVersion < 26 Then
                Globals.WriteString(mbNumber, mhAddress2, value, 31)
            Else
                Globals.WriteString(mbNumber, mhAddress2, value, 51)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Format 26.1 places this at 2354, directly after the three 20-byte federal Doubles; plain 26
    ''' marks it -1.
    ''' </summary>
    Public Property BasedOnTaxDate() As Integer
        Get
            Return Globals.ReadInteger(mbNumber, mhBasedOnTaxDate)
        End Get
        Set(ByVal value As Integer)
            Globals.WriteInteger(mbNumber, mhBasedOnTaxDate, value)
        End Set
    End Property

    Public Property BirthDate() As Date
        Get
            Return Globals.ReadDate(mbNumber, mhBirthDate)
        End Get
        Set(ByVal value As Date)
            Globals.WriteDate(mbNumber, mhBirthDate, value)
        End Set
    End Property

    ''' <summary>
    ''' The length passed is the full slot width in bytes. Here 21 reaches State in format 19: 149 +
    ''' 21 = 170.
    ''' </summary>
    Public Property City() As String
        Get
            Return Globals.ReadString(mbNumber, mhCity, 21)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhCity, value, 21)
        End Set
    End Property

    Public Property Country() As String
        Get
            Return Globals.ReadString(mbNumber, mhCountry, 16)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhCountry, value, 16)
        End Set
    End Property

    ''' <summary>
    ''' Five 41-byte slots, back to back, with Index 1 to 5; Index 3 starts 82 bytes past
    ''' mhCustomField. In format 19 they fill the space up to Pension exactly: 224 + 5 * 41 = 429.
    ''' </summary>
    Public Property CustomField(ByVal Index As Short) As String
        Get
            Dim iIndex As Short = Globals.CheckRange(1, 5, Index) - 1S
            Return Globals.ReadString(mbNumber, mhCustomField + iIndex * 41S, 41)
        End Get
        Set(ByVal value As String)
            Dim iIndex As Short = Globals.CheckRange(1, 5, Index) - 1S
            Globals.WriteString(mbNumber, mhCustomField + iIndex * 41S, value, 41)
        End Set
    End Property

    ''' <summary>
    ''' Dates take 4 bytes; format 19 has DateHired at 519, DateTerminated at 523 and Telephone at
    ''' 527.
    ''' </summary>
    Public Property DateHired() As Date
        Get
            Return Globals.ReadDate(mbNumber, mhDateHired)
        End Get
        Set(ByVal value As Date)
            Globals.WriteDate(mbNumber, mhDateHired, value)
        End Set
    End Property

    ''' <summary>
    ''' Only formats below 9 lay this out, at 8398; from format 9 the offset is -1.
    ''' </summary>
    Public Property DateLastRaise() As Date
        Get
            Return Globals.ReadDate(mbNumber, mhDateLastRaise)
        End Get
        Set(ByVal value As Date)
            Globals.WriteDate(mbNumber, mhDateLastRaise, value)
        End Set
    End Property

    Public Property DateTerminated() As Date
        Get
            Return Globals.ReadDate(mbNumber, mhDateTerminated)
        End Get
        Set(ByVal value As Date)
            Globals.WriteDate(mbNumber, mhDateTerminated, value)
        End Set
    End Property

    Public Property Deferred() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhDeferred)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhDeferred, value)
        End Set
    End Property

    Public Property Department() As String
        Get
            Return Globals.ReadString(mbNumber, mhDepartment, 51)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhDepartment, value, 51)
        End Set
    End Property

    Public Property DEPFSAStatus() As Integer
        Get
            Return Globals.ReadInteger(mbNumber, mhDEPFSAStatus)
        End Get
        Set(ByVal value As Integer)
            Globals.WriteInteger(mbNumber, mhDEPFSAStatus, value)
        End Set
    End Property

    ''' <summary>
    ''' A single byte immediately before the first direct-deposit block, in every format that has
    ''' one.
    ''' </summary>
    Public Property DirectDepositActive() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhDirectDepositActive)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhDirectDepositActive, value)
        End Set
    End Property

    ''' <summary>
    ''' Account Index runs 1 to 4. In format 26, account 3's AccountType is at 928 + 2 * 122 + 0 =
    ''' 1172.
    ''' </summary>
    Public Property DirDepAccountType(ByVal Index As Short) As Short
        Get
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            Return Globals.ReadShort(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepAccountType)
        End Get
        Set(ByVal value As Short)
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            Globals.WriteShort(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepAccountType, value)
        End Set
    End Property

    ''' <summary>
    ''' Only formats 11 and later have this member; earlier ones read 0 and ignore writes. It
    ''' occupies the last 4 bytes of the block; in format 26, 118 + 4 = 122.
    ''' </summary>
    Public Property DirDepAllocationMethod(ByVal Index As Short) As Integer
        Get
            If mdVersion >= 11 Then
                Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
                Return Globals.ReadInteger(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepAllocationMethod)
            End If
            Return 0
        End Get
        Set(ByVal value As Integer)
            If mdVersion >= 11 Then
                Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
                Globals.WriteInteger(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepAllocationMethod, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This Double sits at +52 before format 26 and at +98 from 26. Its slot width accounts for
    ''' most of the difference between block sizes: 52 to 60 bytes before format 11, 52 to 64 from
    ''' 13, and 52 to 72 from 19.
    ''' </summary>
    Public Property DirDepAmountPercentDist(ByVal Index As Short) As Double
        Get
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            Return Globals.ReadDouble(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepAmountPercentDist)
        End Get
        Set(ByVal value As Double)
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            Globals.WriteDouble(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepAmountPercentDist, value)
        End Set
    End Property

    Public Property DirDepPrenoteGUID(ByVal Index As Short) As String
        Get
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            Return Globals.ReadGUID(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepPrenoteGUID)
        End Get
        Set(ByVal value As String)
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            Globals.WriteGUID(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepPrenoteGUID, value)
        End Set
    End Property

    Public Property DirDepPrenoteStatus(ByVal Index As Short) As Short
        Get
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            Return Globals.ReadShort(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepPrenoteStatus)
        End Get
        Set(ByVal value As Short)
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            Globals.WriteShort(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepPrenoteStatus, value)
        End Set
    End Property

    Public Property DirDepPrenoteStatusDate(ByVal Index As Short) As Date
        Get
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            Return Globals.ReadDate(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepPrenoteStatusDate)
        End Get
        Set(ByVal value As Date)
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            Globals.WriteDate(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepPrenoteStatusDate, value)
        End Set
    End Property

    ''' <summary>
    ''' Widens from 18 to 49 bytes at format 26. The routing number follows directly, at 2 + 18 = 20
    ''' or 2 + 49 = 51.
    ''' </summary>
    Public Property DirDepRoutingAccount(ByVal Index As Short) As String
        Get
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            If mdVersion < 26 Then
                Return Globals.ReadString(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepRoutingAccount, 18)
            End If
            Return Globals.ReadString(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepRoutingAccount, 49)
        End Get
        Set(ByVal value As String)
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            If mdVersion < 26 Then
                Globals.WriteString(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepRoutingAccount, value, 18)
            Else
                Globals.WriteString(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepRoutingAccount, value, 49)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Widens from 10 to 25 bytes at format 26. PrenoteStatus follows at 30 or 76.
    ''' </summary>
    Public Property DirDepRoutingNumber(ByVal Index As Short) As String
        Get
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            If mdVersion < 26 Then
                Return Globals.ReadString(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepRoutingNumber, 10)
            End If
            Return Globals.ReadString(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepRoutingNumber, 25)
        End Get
        Set(ByVal value As String)
            Dim iIndex As Short = Globals.CheckRange(1, 4, Index)
            If mdVersion < 26 Then
                Globals.WriteString(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepRoutingNumber, value, 10)
            Else
                Globals.WriteString(mbNumber, mhDirDepFirstIndex + (iIndex - 1S) * mhDirDepBlockSize + mhDirDepRoutingNumber, value, 25)
            End If
        End Set
    End Property

    Public Property Division() As String
        Get
            Return Globals.ReadString(mbNumber, mhDivision, 51)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhDivision, value, 51)
        End Set
    End Property

    ''' <summary>
    ''' There are six adjust bytes per EE slot, and Index2 values 1 to 6 map to bytes 0 to 5. EE
    ''' slot numbers are used as given, without subtracting 1: 1 to 30 before format 14, and 0 to 30
    ''' from format 14. In format 16, slot 3 with adjust 2 is at 9199 + 3 * 61 + 1 + 51 = 9434.
    ''' </summary>
    Public Property EEAdjust(ByVal Index1 As Short, ByVal Index2 As Short) As Byte
        Get
            If mdVersion >= 19 Then Return 0
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index1)
            Else
                iIndex = Globals.CheckRange(0, 30, Index1)
            End If
            Dim iAdjust As Short = Globals.CheckRange(1, 6, Index2) - 1S
            Return Globals.ReadByte(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + iAdjust + mhEEAdjust)
        End Get
        Set(ByVal value As Byte)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index1)
            Else
                iIndex = Globals.CheckRange(0, 30, Index1)
            End If
            Dim iAdjust As Short = Globals.CheckRange(1, 6, Index2) - 1S
            Globals.WriteByte(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + iAdjust + mhEEAdjust, value)
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored amount only when the slot's CalcOn byte is 0; a slot with any other
    ''' CalcOn value reads as 0. Before format 13 the block has no Amount member (mhEEAmount is -1),
    ''' so the Double is taken from the CalcName position instead.
    ''' </summary>
    Public Property EEAmount(ByVal Index As Short) As Double
        Get
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            If Globals.ReadByte(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEECalcOn) = 0 Then
                If mdVersion >= 19 Then Return 0
                If mdVersion >= 13 Then
                    Return Globals.ReadDouble(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEEAmount)
                End If
                Return Globals.ReadDouble(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEECalcName)
            End If
            Return 0
        End Get
        Set(ByVal value As Double)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            If mdVersion >= 13 Then
                Globals.WriteDouble(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEEAmount, value)
            Else
                Globals.WriteDouble(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEECalcName, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The name is 31 bytes from format 16 and 16 bytes before that, matching the gap from CalcName
    ''' (6) to Amount (37 or 22). Reads and writes happen only when CalcOn is 1. Otherwise the
    ''' getter returns an empty string and the setter changes nothing.
    ''' </summary>
    Public Property EECalcName(ByVal Index As Short) As String
        Get
            If mdVersion >= 19 Then Return String.Empty
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            If Globals.ReadByte(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEECalcOn) = 1 Then
                Dim iLength As Short = 0
                If mdVersion >= 16 Then
                    iLength = 31
                Else
                    iLength = 16
                End If
                Return Globals.ReadString(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEECalcName, iLength)
            End If
            Return String.Empty
        End Get
        Set(ByVal value As String)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            Dim iLength As Short = 0
            If mdVersion >= 16 Then
                iLength = 31
            Else
                iLength = 16
            End If
            If Globals.ReadByte(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEECalcOn) = 1 Then
                Globals.WriteString(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEECalcName, value, iLength)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A single byte at +5 (+17 before format 11). EEAmount uses the slot only when this byte is 0,
    ''' and EECalcName only when it is 1.
    ''' </summary>
    Public Property EECalcOn(ByVal Index As Short) As Boolean
        Get
            If mdVersion >= 19 Then Return False
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            Return Globals.ReadBoolean(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEECalcOn)
        End Get
        Set(ByVal value As Boolean)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            Globals.WriteBoolean(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEECalcOn, value)
        End Set
    End Property

    ''' <summary>
    ''' A 4-byte Integer at +1, used from format 11 to 18. Earlier formats read 0 and ignore writes.
    ''' </summary>
    Public Property EEGLAccountIndex(ByVal Index As Short) As Integer
        Get
            If mdVersion >= 19 Then Return 0
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            If mdVersion >= 11 Then
                Return Globals.ReadInteger(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEEGLAccountIndex)
            End If
            Return 0
        End Get
        Set(ByVal value As Integer)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            If mdVersion >= 11 Then
                Globals.WriteInteger(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEEGLAccountIndex, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The last 4 bytes of the EE slot from format 11; in format 16, 57 + 4 = 61.
    ''' </summary>
    Public Property EEUnused(ByVal Index As Short) As Integer
        Get
            If mdVersion >= 19 Then Return 0
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            If mdVersion >= 11 Then
                Return Globals.ReadInteger(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEEUnused)
            End If
            Return 0
        End Get
        Set(ByVal value As Integer)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            If mdVersion >= 11 Then
                Globals.WriteInteger(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEEUnused, value)
            End If
        End Set
    End Property

    Public Property EEUseCustom(ByVal Index As Short) As Boolean
        Get
            If mdVersion >= 19 Then Return False
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            Return Globals.ReadBoolean(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEEUseCustom)
        End Get
        Set(ByVal value As Boolean)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 30, Index)
            Else
                iIndex = Globals.CheckRange(0, 30, Index)
            End If
            If mdVersion >= 11 Then
                Globals.WriteBoolean(mbNumber, mhEEAmountFirstIndex + iIndex * mhEEAmountBlockSize + mhEEUseCustom, value)
            End If
        End Set
    End Property

    Public Property EMail() As String
        Get
            Return Globals.ReadString(mbNumber, mhEMail, 65)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEMail, value, 65)
        End Set
    End Property

    Public Property EMailHome() As String
        Get
            Return Globals.ReadString(mbNumber, mhEMailHome, 65)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEMailHome, value, 65)
        End Set
    End Property

    Public Property EmergencyName() As String
        Get
            Return Globals.ReadString(mbNumber, mhEmergencyName, 16)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEmergencyName, value, 16)
        End Set
    End Property

    Public Property EmergencyPhone1() As String
        Get
            Return Globals.ReadString(mbNumber, mhEmergencyPhone1, 21)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEmergencyPhone1, value, 21)
        End Set
    End Property

    Public Property EmergencyPhone2() As String
        Get
            Return Globals.ReadString(mbNumber, mhEmergencyPhone2, 21)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEmergencyPhone2, value, 21)
        End Set
    End Property

    Public Property EmergencyRelationship() As String
        Get
            Return Globals.ReadString(mbNumber, mhEmergencyRelationship, 16)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEmergencyRelationship, value, 16)
        End Set
    End Property

    Public Property EmployeeID() As String
        Get
            Return Globals.ReadString(mbNumber, mhEmployeeID, 21)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEmployeeID, value, 21)
        End Set
    End Property

    Public Property EmployeeFirstName() As String
        Get
            Return Globals.ReadString(mbNumber, mhEmployeeFirstName, 16)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEmployeeFirstName, value, 16)
        End Set
    End Property

    Public Property EmployeeLastName() As String
        Get
            Return Globals.ReadString(mbNumber, mhEmployeeLastName, 21)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEmployeeLastName, value, 21)
        End Set
    End Property

    Public Property EmployeeMiddleInitial() As String
        Get
            Return Globals.ReadString(mbNumber, mhEmployeeMiddleInitial, 2)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEmployeeMiddleInitial, value, 2)
        End Set
    End Property

    ''' <summary>
    ''' The width is mhEmployeeNameLen: 31 bytes below format 9, 40 from 9 to 15, and 46 from 16.
    ''' </summary>
    Public Property EmployeeName() As String
        Get
            Return Globals.ReadString(mbNumber, mhName, mhEmployeeNameLen)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhName, value, mhEmployeeNameLen)
        End Set
    End Property

    Public Property EmployeeSuffix() As String
        Get
            Return Globals.ReadString(mbNumber, mhEmployeeSuffix, 5)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEmployeeSuffix, value, 5)
        End Set
    End Property

    Public Property EmployeeType() As String
        Get
            Return Globals.ReadString(mbNumber, mhEmployeeType, 9)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhEmployeeType, value, 9)
        End Set
    End Property

    Public Property EmploymentStatus() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhEmploymentStatus)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhEmploymentStatus, value)
        End Set
    End Property

    ''' <summary>
    ''' ER slots are numbered 1 to 10 and stored 0-based as Index - 1, unlike EE slots. The six
    ''' adjust bytes work as they do for EE.
    ''' </summary>
    Public Property ERAdjust(ByVal Index1 As Short, ByVal Index2 As Short) As Byte
        Get
            If mdVersion >= 19 Then Return 0
            Dim iIndex As Short = 0
            iIndex = Globals.CheckRange(1, 10, Index1) - 1S
            Dim iAdjust As Short = Globals.CheckRange(1, 6, Index2) - 1S
            Return Globals.ReadByte(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + iAdjust + mhERAdjust)
        End Get
        Set(ByVal value As Byte)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            iIndex = Globals.CheckRange(1, 10, Index1) - 1S
            Dim iAdjust As Short = Globals.CheckRange(1, 6, Index2) - 1S
            Globals.WriteByte(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + iAdjust + mhERAdjust, value)
        End Set
    End Property

    ''' <summary>
    ''' The width is 31 or 16 bytes, as for EE. The name is returned whatever ERCalcOn holds.
    ''' </summary>
    Public Property ERCalcName(ByVal Index As Short) As String
        Get
            If mdVersion >= 19 Then Return String.Empty
            Dim iIndex As Short = 0
            iIndex = Globals.CheckRange(1, 10, Index) - 1S
            Dim iLength As Short
            If mdVersion >= 16 Then
                iLength = 31
            Else
                iLength = 16
            End If
            Return Globals.ReadString(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + mhERCalcName, iLength)
        End Get
        Set(ByVal value As String)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            iIndex = Globals.CheckRange(1, 10, Index) - 1S
            Dim iLength As Short = 0
            If mdVersion >= 16 Then
                iLength = 31
            Else
                iLength = 16
            End If
            Globals.WriteString(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + mhERCalcName, value, iLength)
        End Set
    End Property

    Public Property ERCalcOn(ByVal Index As Short) As Boolean
        Get
            If mdVersion >= 19 Then Return False
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 10, Index) - 1S
            Else
                iIndex = Globals.CheckRange(0, 10, Index) - 1S
            End If
            Return Globals.ReadBoolean(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + mhERCalcOn)
        End Get
        Set(ByVal value As Boolean)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            If mdVersion < 14 Then
                iIndex = Globals.CheckRange(1, 10, Index) - 1S
            Else
                iIndex = Globals.CheckRange(0, 10, Index) - 1S
            End If
            Globals.WriteBoolean(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + mhERCalcOn, value)
        End Set
    End Property

    ''' <summary>
    ''' An Integer in the last 4 bytes of the ER slot, from format 11. In the EE layout, EEUnused
    ''' occupies this position.
    ''' </summary>
    Public Property ERExpenseAccountIndex(ByVal Index As Short) As Integer
        Get
            If mdVersion >= 19 Then Return 0
            Dim iIndex As Short = 0
            iIndex = Globals.CheckRange(1, 10, Index) - 1S
            If mdVersion >= 11 Then
                Return Globals.ReadInteger(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + mhERExpenseAccountIndex)
            End If
            Return 0
        End Get
        Set(ByVal value As Integer)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            iIndex = Globals.CheckRange(1, 10, Index) - 1S
            If mdVersion >= 11 Then
                Globals.WriteInteger(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + mhERExpenseAccountIndex, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Integer at +1, the same position EE slots use for the GL account.
    ''' </summary>
    Public Property ERLiabilityAccountIndex(ByVal Index As Short) As Integer
        Get
            If mdVersion >= 19 Then Return 0
            Dim iIndex As Short = 0
            iIndex = Globals.CheckRange(1, 10, Index) - 1S
            If mdVersion >= 11 Then
                Return Globals.ReadInteger(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + mhERLiabilityAccountIndex)
            End If
            Return 0
        End Get
        Set(ByVal value As Integer)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            iIndex = Globals.CheckRange(1, 10, Index) - 1S
            If mdVersion >= 11 Then
                Globals.WriteInteger(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + mhERLiabilityAccountIndex, value)
            End If
        End Set
    End Property

    Public Property ERUseCustom(ByVal Index As Short) As Boolean
        Get
            If mdVersion >= 19 Then Return False
            Dim iIndex As Short = 0
            iIndex = Globals.CheckRange(1, 10, Index) - 1S
            Return Globals.ReadBoolean(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + mhERUseCustom)
        End Get
        Set(ByVal value As Boolean)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = 0
            iIndex = Globals.CheckRange(1, 10, Index) - 1S
            Globals.WriteBoolean(mbNumber, mhERAmountFirstIndex + iIndex * mhERAmountBlockSize + mhERUseCustom, value)
        End Set
    End Property

    Public Property EthnicOrigin() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhEthnicOrigin)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhEthnicOrigin, value)
        End Set
    End Property

    Public Property eTimeBadgeNum() As String
        Get
            Return Globals.ReadString(mbNumber, mheTimeBadgeNum, 10)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mheTimeBadgeNum, value, 10)
        End Set
    End Property

    Public Property eTimeDept() As String
        Get
            Return Globals.ReadString(mbNumber, mheTimeDept, 21)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mheTimeDept, value, 21)
        End Set
    End Property

    Public Property eTimeEmpID() As String
        Get
            Return Globals.ReadString(mbNumber, mheTimeEmpID, 8)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mheTimeEmpID, value, 8)
        End Set
    End Property

    Public Property eTimeHomeTimeClock() As String
        Get
            Return Globals.ReadString(mbNumber, mheTimeHomeTimeClock, 16)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mheTimeHomeTimeClock, value, 16)
        End Set
    End Property

    Public Property eTimePayClass() As String
        Get
            Return Globals.ReadString(mbNumber, mheTimePayClass, 16)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mheTimePayClass, value, 16)
        End Set
    End Property

    Public Property eTimeProfile() As String
        Get
            Return Globals.ReadString(mbNumber, mheTimeProfile, 16)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mheTimeProfile, value, 16)
        End Set
    End Property

    Public Property Extra401k() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtra401k)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtra401k, value)
        End Set
    End Property

    Public Property Extra403b() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtra403b)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtra403b, value)
        End Set
    End Property

    Public Property Extra408k() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtra408k)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtra408k, value)
        End Set
    End Property

    Public Property Extra457b() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtra457b)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtra457b, value)
        End Set
    End Property

    Public Property ExtraADOPTFSA() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraADOPTFSA)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraADOPTFSA, value)
        End Set
    End Property

    Public Property ExtraDEPFSA() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraDEPFSA)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraDEPFSA, value)
        End Set
    End Property

    Public Property ExtraDEPJOINTFSA() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraDEPJOINTFSA)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraDEPJOINTFSA, value)
        End Set
    End Property

    Public Property ExtraIRA() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraIRA)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraIRA, value)
        End Set
    End Property

    Public Property ExtraMEDFSA() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraMEDFSA)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraMEDFSA, value)
        End Set
    End Property

    Public Property ExtraR401k() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraR401k)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraR401k, value)
        End Set
    End Property

    Public Property ExtraR403b() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraR403b)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraR403b, value)
        End Set
    End Property

    Public Property ExtraRIRA() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraRIRA)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraRIRA, value)
        End Set
    End Property

    Public Property ExtraSIMPLE() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraSIMPLE)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraSIMPLE, value)
        End Set
    End Property

    Public Property ExtraSpecial1() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraSpecial1)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraSpecial1, value)
        End Set
    End Property

    Public Property ExtraSpecial2() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraSpecial2)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraSpecial2, value)
        End Set
    End Property

    Public Property ExtraSpecial3() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraSpecial3)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraSpecial3, value)
        End Set
    End Property

    Public Property ExtraSpecial4() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraSpecial4)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraSpecial4, value)
        End Set
    End Property

    Public Property ExtraSpecial5() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhExtraSpecial5)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhExtraSpecial5, value)
        End Set
    End Property

    Public Property ExtSickAccrualMethod() As Integer
        Get
            Return Globals.ReadInteger(mbNumber, mhExtSickAccrualMethod)
        End Get
        Set(ByVal value As Integer)
            Globals.WriteInteger(mbNumber, mhExtSickAccrualMethod, value)
        End Set
    End Property

    Public Property ExtVacAccrualMethod() As Integer
        Get
            Return Globals.ReadInteger(mbNumber, mhExtVacAccrualMethod)
        End Get
        Set(ByVal value As Integer)
            Globals.WriteInteger(mbNumber, mhExtVacAccrualMethod, value)
        End Set
    End Property

    Public Property FederalAllowances() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhFederalAllowances)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhFederalAllowances, value)
        End Set
    End Property

    Public Property FedDependentAmt() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhFedDependentAmt)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhFedDependentAmt, value)
        End Set
    End Property

    Public Property FedDeductionAmt() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhFedDeductionAmt)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhFedDeductionAmt, value)
        End Set
    End Property

    Public Property FedOtherIncomeAmt() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhFedOtherIncomeAmt)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhFedOtherIncomeAmt, value)
        End Set
    End Property

    Public Property FedUseHigherWH() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhFedUseHigherWH)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhFedUseHigherWH, value)
        End Set
    End Property

    Public Property FederalFilingStatus() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhFederalFilingStatus)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhFederalFilingStatus, value)
        End Set
    End Property

    ''' <summary>
    ''' Maps filing-status codes 0 to 15 to text from StringLookup, and any other code to an empty
    ''' string. It does not read the record.
    ''' </summary>
    Public ReadOnly Property FilingStatusDescription(ByVal FilingStatusCode As Short) As String
        Get
            Select Case FilingStatusCode
                Case 0
                    Return StringLookup.GetString(676532677)
                Case 1
                    Return StringLookup.GetString(676532722)
                Case 2
                    Return StringLookup.GetString(676532704)
                Case 3
                    Return StringLookup.GetString(676532628)
                Case 4
                    Return StringLookup.GetString(676532615)
                Case 5
                    Return StringLookup.GetString(676532653)
                Case 6
                    Return StringLookup.GetString(676532822)
                Case 7
                    Return StringLookup.GetString(676532849)
                Case 8
                    Return StringLookup.GetString(676532761)
                Case 9
                    Return StringLookup.GetString(676532745)
                Case 10
                    Return StringLookup.GetString(676532793)
                Case 11
                    Return StringLookup.GetString(676532777)
                Case 12
                    Return StringLookup.GetString(676532953)
                Case 13
                    Return StringLookup.GetString(676532937)
                Case 14
                    Return StringLookup.GetString(676532985)
                Case 15
                    Return StringLookup.GetString(676532969)
                Case Else
                    Return String.Empty
            End Select
        End Get
    End Property

    Public Property Gender() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhGender)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhGender, value)
        End Set
    End Property

    ''' <summary>
    ''' The header GUID sits at 25 from format 11. Format 10 keeps it after the direct-deposit
    ''' blocks at 9578, and below 10 it is -1.
    ''' </summary>
    Public Property GUID() As String
        Get
            Return Globals.ReadGUID(mbNumber, mhGUID)
        End Get
        Set(ByVal value As String)
            Globals.WriteGUID(mbNumber, mhGUID, value)
        End Set
    End Property

    Public Property HourlyBillingRate() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhHourlyBillingRate)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhHourlyBillingRate, value)
        End Set
    End Property

    Public Property HoursPerPayPeriod() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhHoursPerPayPeriod)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhHoursPerPayPeriod, value)
        End Set
    End Property

    Public Property I9VerificationDate() As Date
        Get
            Return Globals.ReadDate(mbNumber, mhI9VerificationDate)
        End Get
        Set(ByVal value As Date)
            Globals.WriteDate(mbNumber, mhI9VerificationDate, value)
        End Set
    End Property

    Public Property I9VerificationStatus() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhI9VerificationStatus)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhI9VerificationStatus, value)
        End Set
    End Property

    Public Property Inactive() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhInactive)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhInactive, value)
        End Set
    End Property

    ''' <summary>
    ''' An Integer at 21 from format 11, between EmployeeID and GUID. Formats below 11 mark it -1.
    ''' </summary>
    Public Property Index() As Integer
        Get
            Return Globals.ReadInteger(mbNumber, mhIndex)
        End Get
        Set(ByVal value As Integer)
            Globals.WriteInteger(mbNumber, mhIndex, value)
        End Set
    End Property

    Public Property IsEmployee() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhIsEmployee)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhIsEmployee, value)
        End Set
    End Property

    Public Property IsMedInsAvail() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhIsMedInsAvail)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhIsMedInsAvail, value)
        End Set
    End Property

    Public Property IsW2ViaEmail() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhIsW2ViaEmail)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhIsW2ViaEmail, value)
        End Set
    End Property

    Public Property JobCode() As String
        Get
            Return Globals.ReadString(mbNumber, mhJobCode, 21)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhJobCode, value, 21)
        End Set
    End Property

    Public Property JobTitle() As String
        Get
            Return Globals.ReadString(mbNumber, mhJobTitle, 41)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhJobTitle, value, 41)
        End Set
    End Property

    Public Property LastSickAccrualDate() As Date
        Get
            Return Globals.ReadDate(mbNumber, mhLastSickAccrualDate)
        End Get
        Set(ByVal value As Date)
            Globals.WriteDate(mbNumber, mhLastSickAccrualDate, value)
        End Set
    End Property

    ''' <summary>
    ''' Present from format 14; below that the offset is -1.
    ''' </summary>
    Public Property LastUpdateCounter() As Integer
        Get
            Return Globals.ReadInteger(mbNumber, mhLastUpdateCounter)
        End Get
        Set(ByVal value As Integer)
            Globals.WriteInteger(mbNumber, mhLastUpdateCounter, value)
        End Set
    End Property

    Public Property LastVacAccrualDate() As Date
        Get
            Return Globals.ReadDate(mbNumber, mhLastVacAccrualDate)
        End Get
        Set(ByVal value As Date)
            Globals.WriteDate(mbNumber, mhLastVacAccrualDate, value)
        End Set
    End Property

    Public Property LocalAllowances() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhLocalAllowances)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhLocalAllowances, value)
        End Set
    End Property

    Public Property LocalDependents() As Integer
        Get
            Return Globals.ReadInteger(mbNumber, mhLocalDependents)
        End Get
        Set(ByVal value As Integer)
            Globals.WriteInteger(mbNumber, mhLocalDependents, value)
        End Set
    End Property

    Public Property LocalFilingStatus() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhLocalFilingStatus)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhLocalFilingStatus, value)
        End Set
    End Property

    Public Property Location() As String
        Get
            Return Globals.ReadString(mbNumber, mhLocation, 51)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhLocation, value, 51)
        End Set
    End Property

    Public Property MaritalStatus() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhMaritalStatus)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhMaritalStatus, value)
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the same slot, with the same width, as EmployeeName.
    ''' </summary>
    Public Property Name() As String
        Get
            Return Globals.ReadString(mbNumber, mhName, mhEmployeeNameLen)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhName, value, mhEmployeeNameLen)
        End Set
    End Property

    Public Property NextReviewDate() As Date
        Get
            Return Globals.ReadDate(mbNumber, mhNextReviewDate)
        End Get
        Set(ByVal value As Date)
            Globals.WriteDate(mbNumber, mhNextReviewDate, value)
        End Set
    End Property

    ''' <summary>
    ''' Nickname and the fields through PhotoGUID exist from format 17; older formats mark their
    ''' offsets -1.
    ''' </summary>
    Public Property Nickname() As String
        Get
            Return Globals.ReadString(mbNumber, mhNickname, 16)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhNickname, value, 16)
        End Set
    End Property

    ''' <summary>
    ''' A Byte value stored in a 2-byte slot; in format 19, 430 is followed by Deferred at 432.
    ''' </summary>
    Public Property PayFrequency() As Byte
        Get
            Return Globals.ReadByte(mbNumber, mhPayFrequency)
        End Get
        Set(ByVal value As Byte)
            Globals.WriteByte(mbNumber, mhPayFrequency, value)
        End Set
    End Property

    ''' <summary>
    ''' Only codes 0 to 4 have text; other codes give an empty string. It does not read the record.
    ''' </summary>
    Public ReadOnly Property PayFrequencyDescription(ByVal PayFrequency As Byte) As String
        Get
            Select Case PayFrequency
                Case 0
                    Return StringLookup.GetString(676532889)
                Case 1
                    Return StringLookup.GetString(676532886)
                Case 2
                    Return StringLookup.GetString(676532870)
                Case 3
                    Return StringLookup.GetString(676532905)
                Case 4
                    Return StringLookup.GetString(676532903)
                Case Else
                    Return String.Empty
            End Select
        End Get
    End Property

    Public Property PayMethod() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhPayMethod)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhPayMethod, value)
        End Set
    End Property

    ''' <summary>
    ''' Codes -1 and 0 return the same text. Any code outside -1 to 3 gives an empty string.
    ''' </summary>
    Public ReadOnly Property PayMethodDescription(ByVal PayMethod As Short) As String
        Get
            Select Case PayMethod
                Case -1
                    Return StringLookup.GetString(676533078)
                Case 0
                    Return StringLookup.GetString(676533078)
                Case 1
                    Return StringLookup.GetString(676533059)
                Case 2
                    Return StringLookup.GetString(676533095)
                Case 3
                    Return StringLookup.GetString(676533048)
                Case Else
                    Return String.Empty
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Twenty rates with Index 1 to 20, one Double slot apart; gone from format 19. In format 16,
    ''' rate 5 is at 11791 + 4 * 12 = 11839.
    ''' </summary>
    Public Property PayRateAmount(ByVal Index As Short) As Double
        Get
            Dim iIndex As Short = Globals.CheckRange(1, 20, Index)
            If mdVersion >= 19 Then Return 0
            Return Globals.ReadDouble(mbNumber, mhPayRateAmount + (iIndex - 1S) * mhPayrollPayBlockSize)
        End Get
        Set(ByVal value As Double)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short = Globals.CheckRange(1, 20, Index)
            Globals.WriteDouble(mbNumber, mhPayRateAmount + (iIndex - 1S) * mhPayrollPayBlockSize, value)
        End Set
    End Property

    ''' <summary>
    ''' Quarter 0 is the current-period block, and quarters 1 to 8 are the stored quarter blocks.
    ''' Index runs 1 to 30. In format 16, quarter 3 index 5 is at 1403 + 12 + 4 * 12 + 2 * 974 =
    ''' 3411. This array is gone from format 19.
    ''' </summary>
    Public Property PayrollEE(ByVal Quarter As Short, ByVal Index As Short) As Double
        Get
            Dim iIndex As Short
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            iIndex = Globals.CheckRange(1, 30, Index)
            If mdVersion >= 19 Then Return 0
            If iQuarter = 0 Then
                Return Globals.ReadDouble(mbNumber, mhCurrentPayrollEE + (iIndex - 1S) * mhPayrollPayBlockSize)
            End If
            Return Globals.ReadDouble(mbNumber, mhPayrollFirstIndex + mhPayrollEE + (iIndex - 1S) * mhPayrollPayBlockSize + (iQuarter - 1S) * mhPayrollBlockSize)
        End Get
        Set(ByVal value As Double)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            iIndex = Globals.CheckRange(1, 30, Index)
            If iQuarter = 0 Then
                Globals.WriteDouble(mbNumber, mhCurrentPayrollEE + (iIndex - 1S) * mhPayrollPayBlockSize, value)
            Else
                Globals.WriteDouble(mbNumber, mhPayrollFirstIndex + mhPayrollEE + (iIndex - 1S) * mhPayrollPayBlockSize + (iQuarter - 1S) * mhPayrollBlockSize, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Index runs 1 to 10. ER totals start after the unused slot and 30 EE slots: 12 + 30 * 12 =
    ''' 372 from format 13, or 248 before that.
    ''' </summary>
    Public Property PayrollER(ByVal Quarter As Short, ByVal Index As Short) As Double
        Get
            Dim iIndex As Short
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            iIndex = Globals.CheckRange(1, 10, Index)
            If mdVersion >= 19 Then Return 0
            If iQuarter = 0 Then
                Return Globals.ReadDouble(mbNumber, mhCurrentPayrollER + (iIndex - 1S) * mhPayrollPayBlockSize)
            End If
            Return Globals.ReadDouble(mbNumber, mhPayrollFirstIndex + mhPayrollER + (iIndex - 1S) * mhPayrollPayBlockSize + (iQuarter - 1S) * mhPayrollBlockSize)
        End Get
        Set(ByVal value As Double)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            iIndex = Globals.CheckRange(1, 10, Index)
            If iQuarter = 0 Then
                Globals.WriteDouble(mbNumber, mhCurrentPayrollER + (iIndex - 1S) * mhPayrollPayBlockSize, value)
            Else
                Globals.WriteDouble(mbNumber, mhPayrollFirstIndex + mhPayrollER + (iIndex - 1S) * mhPayrollPayBlockSize + (iQuarter - 1S) * mhPayrollBlockSize, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Index runs 1 to 20. The 2-byte Weeks Short sits between ER and this array; from format 13,
    ''' 372 + 10 * 12 = 492 for Weeks and 494 for the first hours level.
    ''' </summary>
    Public Property PayrollHoursLevel(ByVal Quarter As Short, ByVal Index As Short) As Double
        Get
            Dim iIndex As Short
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            iIndex = Globals.CheckRange(1, 20, Index)
            If mdVersion >= 19 Then Return 0
            If iQuarter = 0 Then
                Return Globals.ReadDouble(mbNumber, mhCurrentPayrollHoursLevel + (iIndex - 1S) * mhPayrollPayBlockSize)
            End If
            Return Globals.ReadDouble(mbNumber, mhPayrollFirstIndex + mhPayrollHoursLevel + (iIndex - 1S) * mhPayrollPayBlockSize + (iQuarter - 1S) * mhPayrollBlockSize)
        End Get
        Set(ByVal value As Double)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            iIndex = Globals.CheckRange(1, 20, Index)
            If iQuarter = 0 Then
                Globals.WriteDouble(mbNumber, mhCurrentPayrollHoursLevel + (iIndex - 1S) * mhPayrollPayBlockSize, value)
            Else
                Globals.WriteDouble(mbNumber, mhPayrollFirstIndex + mhPayrollHoursLevel + (iIndex - 1S) * mhPayrollPayBlockSize + (iQuarter - 1S) * mhPayrollBlockSize, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Twenty values follow the hours levels (494 + 20 * 12 = 734), and the last one ends at 974,
    ''' which is the quarter block size.
    ''' </summary>
    Public Property PayrollPayLevel(ByVal Quarter As Short, ByVal Index As Short) As Double
        Get
            Dim iIndex As Short
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            iIndex = Globals.CheckRange(1, 20, Index)
            If mdVersion >= 19 Then Return 0
            If iQuarter = 0 Then
                Return Globals.ReadDouble(mbNumber, mhCurrentPayrollPayLevel + (iIndex - 1S) * mhPayrollPayBlockSize)
            End If
            Return Globals.ReadDouble(mbNumber, mhPayrollFirstIndex + mhPayrollPayLevel + (iIndex - 1S) * mhPayrollPayBlockSize + (iQuarter - 1S) * mhPayrollBlockSize)
        End Get
        Set(ByVal value As Double)
            If mdVersion >= 19 Then Exit Property
            Dim iIndex As Short
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            iIndex = Globals.CheckRange(1, 20, Index)
            If iQuarter = 0 Then
                Globals.WriteDouble(mbNumber, mhCurrentPayrollPayLevel + (iIndex - 1S) * mhPayrollPayBlockSize, value)
            Else
                Globals.WriteDouble(mbNumber, mhPayrollFirstIndex + mhPayrollPayLevel + (iIndex - 1S) * mhPayrollPayBlockSize + (iQuarter - 1S) * mhPayrollBlockSize, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The first Double of each quarter block, at offset 0.
    ''' </summary>
    Public Property PayrollUnused(ByVal Quarter As Short) As Double
        Get
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            If mdVersion >= 19 Then Return 0
            If iQuarter = 0 Then
                Return Globals.ReadDouble(mbNumber, mhCurrentPayrollUnused)
            End If
            Return Globals.ReadDouble(mbNumber, mhPayrollFirstIndex + mhPayrollUnused + (iQuarter - 1S) * mhPayrollBlockSize)
        End Get
        Set(ByVal value As Double)
            If mdVersion >= 19 Then Exit Property
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            If iQuarter = 0 Then
                Globals.WriteDouble(mbNumber, mhCurrentPayrollUnused, value)
            Else
                Globals.WriteDouble(mbNumber, mhPayrollFirstIndex + mhPayrollUnused + (iQuarter - 1S) * mhPayrollBlockSize, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A 2-byte Short rather than a Double slot, which is why HoursLevel starts only 2 bytes after
    ''' Weeks.
    ''' </summary>
    Public Property PayrollWeeks(ByVal Quarter As Short) As Short
        Get
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            If mdVersion >= 19 Then Return 0
            If iQuarter = 0 Then
                Return Globals.ReadShort(mbNumber, mhCurrentPayrollWeeks)
            End If
            Return Globals.ReadShort(mbNumber, mhPayrollFirstIndex + mhPayrollWeeks + (iQuarter - 1S) * mhPayrollBlockSize)
        End Get
        Set(ByVal value As Short)
            If mdVersion >= 19 Then Exit Property
            Dim iQuarter As Short = Globals.CheckRange(0, 8, Quarter)
            If iQuarter = 0 Then
                Globals.WriteShort(mbNumber, mhCurrentPayrollWeeks, value)
            Else
                Globals.WriteShort(mbNumber, mhPayrollFirstIndex + mhPayrollWeeks + (iQuarter - 1S) * mhPayrollBlockSize, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Byte value stored in a 2-byte slot; in format 19, 517 is followed by DateHired at 519.
    ''' </summary>
    Public Property PayType() As Byte
        Get
            Return Globals.ReadByte(mbNumber, mhPayType)
        End Get
        Set(ByVal value As Byte)
            Globals.WriteByte(mbNumber, mhPayType, value)
        End Set
    End Property

    ''' <summary>
    ''' Only 0 and 1 have text; other values give an empty string.
    ''' </summary>
    Public ReadOnly Property PayTypeDescription(ByVal PayType As Byte) As String
        Get
            Select Case PayType
                Case 0
                    Return StringLookup.GetString(676533078)
                Case 1
                    Return StringLookup.GetString(676533031)
                Case Else
                    Return String.Empty
            End Select
        End Get
    End Property

    Public Property Pension() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhPension)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhPension, value)
        End Set
    End Property

    Public Property PhoneMobile() As String
        Get
            Return Globals.ReadString(mbNumber, mhPhoneMobile, 21)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhPhoneMobile, value, 21)
        End Set
    End Property

    Public Property PhoneWork() As String
        Get
            Return Globals.ReadString(mbNumber, mhPhoneWork, 21)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhPhoneWork, value, 21)
        End Set
    End Property

    Public Property PhotoGUID() As String
        Get
            Return Globals.ReadGUID(mbNumber, mhPhotoGUID)
        End Get
        Set(ByVal value As String)
            Globals.WriteGUID(mbNumber, mhPhotoGUID, value)
        End Set
    End Property

    Public Property RehireDate() As Date
        Get
            Return Globals.ReadDate(mbNumber, mhRehireDate)
        End Get
        Set(ByVal value As Date)
            Globals.WriteDate(mbNumber, mhRehireDate, value)
        End Set
    End Property

    Public Property SalesRep() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhSalesRep)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhSalesRep, value)
        End Set
    End Property

    Public Property SickAmount() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhSickAmount)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhSickAmount, value)
        End Set
    End Property

    Public Property SickTimeAccrualCap() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhSickTimeAccrualCap)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhSickTimeAccrualCap, value)
        End Set
    End Property

    ''' <summary>
    ''' 12 bytes before format 26 and 25 bytes from 26. Inactive follows at 214 in format 19 and at
    ''' 267 (242 + 25) from 26.
    ''' </summary>
    Public Property SocialSecurityNumber() As String
        Get
            If mdVersion < 26 Then
                Return Globals.ReadString(mbNumber, mhSocialSecurityNumber, 12)
            End If
            Return Globals.ReadString(mbNumber, mhSocialSecurityNumber, 25)
        End Get
        Set(ByVal value As String)
            If mdVersion < 26 Then
                Globals.WriteString(mbNumber, mhSocialSecurityNumber, value, 12)
            Else
                Globals.WriteString(mbNumber, mhSocialSecurityNumber, value, 25)
            End If
        End Set
    End Property

    Public Property SpecialAllowance1() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhSpecialAllowance1)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhSpecialAllowance1, value)
        End Set
    End Property

    Public Property SpecialAllowance2() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhSpecialAllowance2)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhSpecialAllowance2, value)
        End Set
    End Property

    Public Property SpecialAllowance3() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhSpecialAllowance3)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhSpecialAllowance3, value)
        End Set
    End Property

    Public Property SpecialAllowance4() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhSpecialAllowance4)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhSpecialAllowance4, value)
        End Set
    End Property

    Public Property SpecialAllowance5() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhSpecialAllowance5)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhSpecialAllowance5, value)
        End Set
    End Property

    Public Property State() As String
        Get
            Return Globals.ReadString(mbNumber, mhState, 3)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhState, value, 3)
        End Set
    End Property

    Public Property StateAllowances() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhStateAllowances)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhStateAllowances, value)
        End Set
    End Property

    Public Property StateDependents() As Integer
        Get
            Return Globals.ReadInteger(mbNumber, mhStateDependents)
        End Get
        Set(ByVal value As Integer)
            Globals.WriteInteger(mbNumber, mhStateDependents, value)
        End Set
    End Property

    Public Property StateFilingStatus() As Short
        Get
            Return Globals.ReadShort(mbNumber, mhStateFilingStatus)
        End Get
        Set(ByVal value As Short)
            Globals.WriteShort(mbNumber, mhStateFilingStatus, value)
        End Set
    End Property

    Public Property SupervisorGUID() As String
        Get
            Return Globals.ReadGUID(mbNumber, mhSupervisorGUID)
        End Get
        Set(ByVal value As String)
            Globals.WriteGUID(mbNumber, mhSupervisorGUID, value)
        End Set
    End Property

    Public Property Telephone() As String
        Get
            Return Globals.ReadString(mbNumber, mhTelephone, 21)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhTelephone, value, 21)
        End Set
    End Property

    ''' <summary>
    ''' One flag byte each, from format 16. The nine Uses flags run from 1333 to 1341 in format 19.
    ''' </summary>
    Public Property Uses401k() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhUses401k)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhUses401k, value)
        End Set
    End Property

    Public Property Uses403b() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhUses403b)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhUses403b, value)
        End Set
    End Property

    Public Property Uses408k() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhUses408k)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhUses408k, value)
        End Set
    End Property

    Public Property Uses457b() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhUses457b)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhUses457b, value)
        End Set
    End Property

    Public Property UsesIRA() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhUsesIRA)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhUsesIRA, value)
        End Set
    End Property

    Public Property UsesR401k() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhUsesR401k)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhUsesR401k, value)
        End Set
    End Property

    Public Property UsesR403b() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhUsesR403b)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhUsesR403b, value)
        End Set
    End Property

    Public Property UsesRIRA() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhUsesRIRA)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhUsesRIRA, value)
        End Set
    End Property

    Public Property UsesSIMPLE() As Boolean
        Get
            Return Globals.ReadBoolean(mbNumber, mhUsesSIMPLE)
        End Get
        Set(ByVal value As Boolean)
            Globals.WriteBoolean(mbNumber, mhUsesSIMPLE, value)
        End Set
    End Property

    Public Property VacationAccrualCap() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhVacationAccrualCap)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhVacationAccrualCap, value)
        End Set
    End Property

    Public Property VacationAmount() As Double
        Get
            Return Globals.ReadDouble(mbNumber, mhVacationAmount)
        End Get
        Set(ByVal value As Double)
            Globals.WriteDouble(mbNumber, mhVacationAmount, value)
        End Set
    End Property

    Public Property W2IDLocal() As String
        Get
            Return Globals.ReadString(mbNumber, mhW2IDLocal, 9)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhW2IDLocal, value, 9)
        End Set
    End Property

    Public Property W2IDState() As String
        Get
            Return Globals.ReadString(mbNumber, mhW2IDState, 3)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhW2IDState, value, 3)
        End Set
    End Property

    Public Property Zipcode() As String
        Get
            Return Globals.ReadString(mbNumber, mhZipcode, 13)
        End Get
        Set(ByVal value As String)
            Globals.WriteString(mbNumber, mhZipcode, value, 13)
        End Set
    End Property

    ''' <summary>
    ''' Sets every absolute offset and every block-relative offset for mdVersion. Within a branch
    ''' the fields are packed back to back, so each offset is the previous field's offset plus that
    ''' field's width. For example, format 19 has City at 149 with 21 bytes, State at 170 with 3,
    ''' Zipcode at 173 with 13, and Country at 186. Moving or resizing one field shifts everything
    ''' after it in that branch.
    ''' </summary>
    Private Sub EstablishOffsets()
        ' From format 19 the payroll history, EE and ER arrays, pay rates and account data are no
        ' longer in this record. Their first indices are set to -1 at the end of this branch, and
        ' the matching properties return 0, False or an empty string, and ignore writes, whenever
        ' mdVersion >= 19.
        If mdVersion >= 19 Then
            mhEmployeeID = 0
            mhIndex = 21
            mhGUID = 25
            mhName = 41
            mhAddress1 = 87
            ' Formats 19 to 25 keep the narrow address, SSN and routing fields. Format 26 widens
            ' them, which pushes every later field down. For example, Address2 moves from 118 to
            ' 138 because Address1 grows from 31 to 51 bytes.
            If mdVersion < 26 Then
                mhAddress2 = 118
                mhCity = 149
                mhState = 170
                mhZipcode = 173
                mhCountry = 186
                mhSocialSecurityNumber = 202
                mhInactive = 214
                mhEmployeeType = 215
                mhCustomField = 224
                mhPension = 429
                mhPayFrequency = 430
                mhDeferred = 432
                mhW2IDState = 433
                mhW2IDLocal = 436
                mhStateFilingStatus = 445
                mhLocalFilingStatus = 447
                mhFederalFilingStatus = 449
                mhFederalAllowances = 451
                mhStateAllowances = 453
                mhLocalAllowances = 455
                mhAdditionalFederalWithholding = 457
                mhAdditionalStateWithholding = 477
                mhAdditionalLocalWithholding = 497
                mhPayType = 517
                mhDateHired = 519
                mhDateTerminated = 523
                mhTelephone = 527
                mhSalesRep = 548
                mhIsEmployee = 549
                mhPayMethod = 550
                mhHoursPerPayPeriod = 552
                mhHourlyBillingRate = 572
                mheTimeEmpID = 592
                mheTimeBadgeNum = 600
                mheTimeDept = 610
                mheTimePayClass = 631
                mheTimeHomeTimeClock = 647
                mheTimeProfile = 663
                mhSpecialAllowance1 = 679
                mhSpecialAllowance2 = 681
                mhExtra401k = 683
                mhExtraSpecial1 = 703
                mhExtraSpecial2 = 723
                mhEMail = 743
                mhDirectDepositActive = 808
                ' Four 76-byte direct-deposit blocks end at 809 + 4 * 76 = 1113, which is where
                ' EmployeeLastName starts.
                mhDirDepFirstIndex = 809
                mhEmployeeLastName = 1113
                mhEmployeeFirstName = 1134
                mhEmployeeMiddleInitial = 1150
                mhLastUpdateCounter = 1152
                mhEmployeeSuffix = 1156
                mhBirthDate = 1161
                mhGender = 1165
                mhIsMedInsAvail = 1167
                mhRehireDate = 1168
                mhIsW2ViaEmail = 1172
                mhExtraSIMPLE = 1173
                mhExtraR401k = 1193
                mhExtraIRA = 1213
                mhExtraRIRA = 1233
                mhExtra403b = 1253
                mhExtraR403b = 1273
                mhExtra457b = 1293
                mhExtra408k = 1313
                mhUses401k = 1333
                mhUsesSIMPLE = 1334
                mhUsesR401k = 1335
                mhUsesIRA = 1336
                mhUsesRIRA = 1337
                mhUses403b = 1338
                mhUsesR403b = 1339
                mhUses457b = 1340
                mhUses408k = 1341
                mhVacationAmount = 1342
                mhSickAmount = 1362
                mhExtVacAccrualMethod = 1382
                mhExtSickAccrualMethod = 1386
                mhExtraMEDFSA = 1390
                mhExtraDEPJOINTFSA = 1410
                mhExtraDEPFSA = 1430
                mhExtraADOPTFSA = 1450
                mhLastVacAccrualDate = 1470
                mhLastSickAccrualDate = 1474
                mhDEPFSAStatus = 1478
                mhVacationAccrualCap = 1482
                mhSickTimeAccrualCap = 1502
                mhNickname = 1522
                mhPhoneWork = 1538
                mhPhoneMobile = 1559
                mhEMailHome = 1580
                mhEthnicOrigin = 1645
                mhMaritalStatus = 1647
                mhEmergencyName = 1649
                mhEmergencyRelationship = 1665
                mhEmergencyPhone1 = 1681
                mhEmergencyPhone2 = 1702
                mhEmploymentStatus = 1723
                mhJobTitle = 1725
                mhJobCode = 1766
                mhSupervisorGUID = 1787
                mhDivision = 1803
                mhLocation = 1854
                mhDepartment = 1905
                mhI9VerificationStatus = 1956
                mhI9VerificationDate = 1958
                mhNextReviewDate = 1962
                mhPhotoGUID = 1966
            Else
                mhAddress2 = 138
                mhCity = 189
                mhState = 210
                mhZipcode = 213
                mhCountry = 226
                mhSocialSecurityNumber = 242
                mhInactive = 267
                mhEmployeeType = 268
                mhCustomField = 277
                mhPension = 482
                mhPayFrequency = 483
                mhDeferred = 485
                mhW2IDState = 486
                mhW2IDLocal = 489
                mhStateFilingStatus = 498
                mhLocalFilingStatus = 500
                mhFederalFilingStatus = 502
                mhFederalAllowances = 504
                mhStateAllowances = 506
                mhLocalAllowances = 508
                mhAdditionalFederalWithholding = 510
                mhAdditionalStateWithholding = 530
                mhAdditionalLocalWithholding = 550
                mhPayType = 570
                mhDateHired = 572
                mhDateTerminated = 576
                mhTelephone = 580
                mhSalesRep = 601
                mhIsEmployee = 602
                mhPayMethod = 603
                mhHoursPerPayPeriod = 605
                mhHourlyBillingRate = 625
                mheTimeEmpID = 645
                mheTimeBadgeNum = 653
                mheTimeDept = 663
                mheTimePayClass = 684
                mheTimeHomeTimeClock = 700
                mheTimeProfile = 716
                mhSpecialAllowance1 = 732
                mhSpecialAllowance2 = 734
                mhSpecialAllowance3 = 736
                mhSpecialAllowance4 = 738
                mhSpecialAllowance5 = 740
                mhExtra401k = 742
                mhExtraSpecial1 = 762
                mhExtraSpecial2 = 782
                mhExtraSpecial3 = 802
                mhExtraSpecial4 = 822
                mhExtraSpecial5 = 842
                mhEMail = 862
                mhDirectDepositActive = 927
                ' Four 122-byte direct-deposit blocks end at 928 + 488 = 1416, which is where
                ' EmployeeLastName starts.
                mhDirDepFirstIndex = 928
                mhEmployeeLastName = 1416
                mhEmployeeFirstName = 1437
                mhEmployeeMiddleInitial = 1453
                mhLastUpdateCounter = 1455
                mhEmployeeSuffix = 1459
                mhBirthDate = 1464
                mhGender = 1468
                mhIsMedInsAvail = 1470
                mhRehireDate = 1471
                mhIsW2ViaEmail = 1475
                mhExtraSIMPLE = 1476
                mhExtraR401k = 1496
                mhExtraIRA = 1516
                mhExtraRIRA = 1536
                mhExtra403b = 1556
                mhExtraR403b = 1576
                mhExtra457b = 1596
                mhExtra408k = 1616
                mhUses401k = 1636
                mhUsesSIMPLE = 1637
                mhUsesR401k = 1638
                mhUsesIRA = 1639
                mhUsesRIRA = 1640
                mhUses403b = 1641
                mhUsesR403b = 1642
                mhUses457b = 1643
                mhUses408k = 1644
                mhVacationAmount = 1645
                mhSickAmount = 1665
                mhExtVacAccrualMethod = 1685
                mhExtSickAccrualMethod = 1689
                mhExtraMEDFSA = 1693
                mhExtraDEPJOINTFSA = 1713
                mhExtraDEPFSA = 1733
                mhExtraADOPTFSA = 1753
                mhLastVacAccrualDate = 1773
                mhLastSickAccrualDate = 1777
                mhDEPFSAStatus = 1781
                mhVacationAccrualCap = 1785
                mhSickTimeAccrualCap = 1805
                mhNickname = 1825
                mhPhoneWork = 1841
                mhPhoneMobile = 1862
                mhEMailHome = 1883
                mhEthnicOrigin = 1948
                mhMaritalStatus = 1950
                mhEmergencyName = 1952
                mhEmergencyRelationship = 1968
                mhEmergencyPhone1 = 1984
                mhEmergencyPhone2 = 2005
                mhEmploymentStatus = 2026
                mhJobTitle = 2028
                mhJobCode = 2069
                mhSupervisorGUID = 2090
                mhDivision = 2106
                mhLocation = 2157
                mhDepartment = 2208
                mhI9VerificationStatus = 2259
                mhI9VerificationDate = 2261
                mhNextReviewDate = 2265
                mhPhotoGUID = 2269
                ' This is a fractional comparison. Format 26.1 adds seven tax fields directly
                ' after the 16-byte PhotoGUID (2269 + 16 = 2285); plain 26 marks all seven with
                ' -1. In 26.1 the widths are 4 bytes for each dependents Integer, 1 byte for
                ' FedUseHigherWH and 20 bytes for each Double.
                If mdVersion >= 26.1 Then
                    mhStateDependents = 2285
                    mhLocalDependents = 2289
                    mhFedUseHigherWH = 2293
                    mhFedDependentAmt = 2294
                    mhFedOtherIncomeAmt = 2314
                    mhFedDeductionAmt = 2334
                    mhBasedOnTaxDate = 2354
                Else
                    mhStateDependents = -1
                    mhLocalDependents = -1
                    mhFedUseHigherWH = -1
                    mhFedDependentAmt = -1
                    mhFedOtherIncomeAmt = -1
                    mhFedDeductionAmt = -1
                    mhBasedOnTaxDate = -1
                End If
            End If
            ' These arrays are not in the record from format 19 on.
            mhCurrentPayrollUnused = -1
            mhCurrentPayrollEE = -1
            mhCurrentPayrollER = -1
            mhCurrentPayrollWeeks = -1
            mhCurrentPayrollHoursLevel = -1
            mhCurrentPayrollPayLevel = -1
            mhPayrollFirstIndex = -1
            mhEEAmountFirstIndex = -1
            mhERAmountFirstIndex = -1
            mhPayRateAmount = -1
            mhAcctDataFirstIndex = -1
        ElseIf mdVersion >= 16 Then
            mhEmployeeID = 0
            mhIndex = 21
            mhGUID = 25
            mhName = 41
            mhAddress1 = 87
            mhAddress2 = 118
            mhCity = 149
            mhState = 170
            mhZipcode = 173
            mhCountry = 186
            mhSocialSecurityNumber = 202
            mhInactive = 214
            mhEmployeeType = 215
            mhCustomField = 224
            mhCurrentPayrollUnused = 429
            mhCurrentPayrollEE = 441
            mhCurrentPayrollER = 801
            mhCurrentPayrollWeeks = 921
            mhCurrentPayrollHoursLevel = 923
            mhCurrentPayrollPayLevel = 1163
            mhPayrollFirstIndex = 1403
            mhPension = 9195
            mhPayFrequency = 9196
            mhDeferred = 9198
            mhEEAmountFirstIndex = 9199
            mhERAmountFirstIndex = 11090
            mhW2IDState = 11700
            mhW2IDLocal = 11703
            mhStateFilingStatus = 11712
            mhLocalFilingStatus = 11714
            mhFederalFilingStatus = 11716
            mhFederalAllowances = 11718
            mhStateAllowances = 11720
            mhLocalAllowances = 11722
            mhAdditionalFederalWithholding = 11724
            mhAdditionalStateWithholding = 11736
            mhAdditionalLocalWithholding = 11748
            mhPayType = 11760
            mhDateHired = 11762
            mhDateTerminated = 11766
            mhTelephone = 11770
            mhPayRateAmount = 11791
            mhSalesRep = 12031
            mhIsEmployee = 12032
            mhAcctDataFirstIndex = 12033
            mhPayMethod = 12133
            mhHoursPerPayPeriod = 12135
            mhHourlyBillingRate = 12147
            mheTimeEmpID = 12159
            mheTimeBadgeNum = 12167
            mheTimeDept = 12177
            mheTimePayClass = 12198
            mheTimeHomeTimeClock = 12214
            mheTimeProfile = 12230
            mhSpecialAllowance1 = 12246
            mhSpecialAllowance2 = 12248
            mhExtra401k = 12250
            mhExtraSpecial1 = 12262
            mhExtraSpecial2 = 12274
            mhEMail = 12286
            mhDirectDepositActive = 12351
            mhDirDepFirstIndex = 12352
            mhEmployeeLastName = 12624
            mhEmployeeFirstName = 12645
            mhEmployeeMiddleInitial = 12661
            mhLastUpdateCounter = 12663
            mhEmployeeSuffix = 12667
            mhBirthDate = 12672
            mhGender = 12676
            mhIsMedInsAvail = 12678
            mhRehireDate = 12679
            mhIsW2ViaEmail = 12683
            mhExtraSIMPLE = 12684
            mhExtraR401k = 12696
            mhExtraIRA = 12708
            mhExtraRIRA = 12720
            mhExtra403b = 12732
            mhExtraR403b = 12744
            mhExtra457b = 12756
            mhExtra408k = 12768
            mhUses401k = 12780
            mhUsesSIMPLE = 12781
            mhUsesR401k = 12782
            mhUsesIRA = 12783
            mhUsesRIRA = 12784
            mhUses403b = 12785
            mhUsesR403b = 12786
            mhUses457b = 12787
            mhUses408k = 12788
            mhVacationAmount = 12789
            mhSickAmount = 12801
            mhExtVacAccrualMethod = 12813
            mhExtSickAccrualMethod = 12817
            mhExtraMEDFSA = 12821
            mhExtraDEPJOINTFSA = 12833
            mhExtraDEPFSA = 12845
            mhExtraADOPTFSA = 12857
            mhLastVacAccrualDate = 12869
            mhLastSickAccrualDate = 12873
            mhDEPFSAStatus = 12877
            mhVacationAccrualCap = 12881
            mhSickTimeAccrualCap = 12893
            ' Format 17 adds the fields from Nickname to PhotoGUID after SickTimeAccrualCap. For
            ' format 16 the mdVersion < 17 block further down sets them to -1.
            If mdVersion >= 17 Then
                mhNickname = 12905
                mhPhoneWork = 12921
                mhPhoneMobile = 12942
                mhEMailHome = 12963
                mhEthnicOrigin = 13028
                mhMaritalStatus = 13030
                mhEmergencyName = 13032
                mhEmergencyRelationship = 13048
                mhEmergencyPhone1 = 13064
                mhEmergencyPhone2 = 13085
                mhEmploymentStatus = 13106
                mhJobTitle = 13108
                mhJobCode = 13149
                mhSupervisorGUID = 13170
                mhDivision = 13186
                mhLocation = 13237
                mhDepartment = 13288
                mhI9VerificationStatus = 13339
                mhI9VerificationDate = 13341
                mhNextReviewDate = 13345
                mhPhotoGUID = 13349
            End If
        ElseIf mdVersion >= 14 Then
            ' Formats 14 and 15 match format 16 up to the name slot, but the name is 40 bytes
            ' wide. Everything from Address1 onward therefore sits 6 bytes earlier (81 instead of
            ' 87). EE slots are 46 bytes: 9193 + 31 * 46 = 10619, which is the ER start.
            mhEmployeeID = 0
            mhIndex = 21
            mhGUID = 25
            mhName = 41
            mhAddress1 = 81
            mhAddress2 = 112
            mhCity = 143
            mhState = 164
            mhZipcode = 167
            mhCountry = 180
            mhSocialSecurityNumber = 196
            mhInactive = 208
            mhEmployeeType = 209
            mhCustomField = 218
            mhCurrentPayrollUnused = 423
            mhCurrentPayrollEE = 435
            mhCurrentPayrollER = 795
            mhCurrentPayrollWeeks = 915
            mhCurrentPayrollHoursLevel = 917
            mhCurrentPayrollPayLevel = 1157
            mhPayrollFirstIndex = 1397
            mhPension = 9189
            mhPayFrequency = 9190
            mhDeferred = 9192
            mhEEAmountFirstIndex = 9193
            mhERAmountFirstIndex = 10619
            mhW2IDState = 11079
            mhW2IDLocal = 11082
            mhStateFilingStatus = 11091
            mhLocalFilingStatus = 11093
            mhFederalFilingStatus = 11095
            mhFederalAllowances = 11097
            mhStateAllowances = 11099
            mhLocalAllowances = 11101
            mhAdditionalFederalWithholding = 11103
            mhAdditionalStateWithholding = 11115
            mhAdditionalLocalWithholding = 11127
            mhPayType = 11139
            mhDateHired = 11141
            mhDateTerminated = 11145
            mhTelephone = 11149
            mhPayRateAmount = 11170
            mhSalesRep = 11410
            mhIsEmployee = 11411
            mhAcctDataFirstIndex = 11412
            mhPayMethod = 11512
            mhHoursPerPayPeriod = 11514
            mhHourlyBillingRate = 11526
            mheTimeEmpID = 11538
            mheTimeBadgeNum = 11546
            mheTimeDept = 11556
            mheTimePayClass = 11577
            mheTimeHomeTimeClock = 11593
            mheTimeProfile = 11609
            mhSpecialAllowance1 = 11625
            mhSpecialAllowance2 = 11627
            mhExtra401k = 11629
            mhExtraSpecial1 = 11641
            mhExtraSpecial2 = 11653
            mhEMail = 11665
            mhDirectDepositActive = 11730
            mhDirDepFirstIndex = 11731
            mhEmployeeLastName = 12003
            mhEmployeeFirstName = 12024
            mhEmployeeMiddleInitial = 12040
            mhLastUpdateCounter = 12042
        ElseIf mdVersion >= 13 Then
            ' Format 13 has no custom fields in the header. They sit after the twenty pay rates at
            ' 10966 + 20 * 12 = 11206.
            mhEmployeeID = 0
            mhIndex = 21
            mhGUID = 25
            mhName = 41
            mhAddress1 = 81
            mhAddress2 = 112
            mhCity = 143
            mhState = 164
            mhZipcode = 167
            mhCountry = 180
            mhSocialSecurityNumber = 196
            mhInactive = 208
            mhEmployeeType = 209
            mhCurrentPayrollUnused = 218
            mhCurrentPayrollEE = 230
            mhCurrentPayrollER = 590
            mhCurrentPayrollWeeks = 710
            mhCurrentPayrollHoursLevel = 712
            mhCurrentPayrollPayLevel = 952
            mhPayrollFirstIndex = 1192
            mhPension = 8984
            mhPayFrequency = 8985
            mhDeferred = 8987
            mhEEAmountFirstIndex = 9034
            mhERAmountFirstIndex = 10414
            mhW2IDState = 10874
            mhW2IDLocal = 10877
            mhStateFilingStatus = 10887
            mhLocalFilingStatus = 10889
            mhFederalFilingStatus = 10891
            mhFederalAllowances = 10893
            mhStateAllowances = 10895
            mhLocalAllowances = 10897
            mhAdditionalFederalWithholding = 10899
            mhAdditionalStateWithholding = 10911
            mhAdditionalLocalWithholding = 10923
            mhPayType = 10935
            mhDateHired = 10937
            mhDateTerminated = 10941
            mhTelephone = 10945
            mhPayRateAmount = 10966
            mhCustomField = 11206
            mhSalesRep = 11411
            mhIsEmployee = 11412
            mhAcctDataFirstIndex = 11413
            mhPayMethod = 11513
            mhHoursPerPayPeriod = 11515
            mhHourlyBillingRate = 11527
            mheTimeEmpID = 11539
            mheTimeBadgeNum = 11547
            mheTimeDept = 11557
            mheTimePayClass = 11578
            mheTimeHomeTimeClock = 11594
            mheTimeProfile = 11610
            mhSpecialAllowance1 = 11626
            mhSpecialAllowance2 = 11628
            mhExtra401k = 11630
            mhExtraSpecial1 = 11642
            mhExtraSpecial2 = 11654
            mhEMail = 11666
            mhDirectDepositActive = 11731
            mhDirDepFirstIndex = 11732
            mhEmployeeLastName = 12004
            mhEmployeeFirstName = 12025
            mhEmployeeMiddleInitial = 12041
        ElseIf mdVersion >= 11 Then
            ' Formats 11 and 12 use 8-byte Double slots. The current block runs 218 to 226 for
            ' unused, 226 to 466 for EE, 466 to 546 for ER, 546 to 548 for weeks, 548 to 708 for
            ' hours, and 708 to 868 for pay levels. Eight 650-byte quarters then end at 868 + 5200
            ' = 6068, which is Pension.
            mhEmployeeID = 0
            mhIndex = 21
            mhGUID = 25
            mhName = 41
            mhAddress1 = 81
            mhAddress2 = 112
            mhCity = 143
            mhState = 164
            mhZipcode = 167
            mhCountry = 180
            mhSocialSecurityNumber = 196
            mhInactive = 208
            mhEmployeeType = 209
            mhCurrentPayrollUnused = 218
            mhCurrentPayrollEE = 226
            mhCurrentPayrollER = 466
            mhCurrentPayrollWeeks = 546
            mhCurrentPayrollHoursLevel = 548
            mhCurrentPayrollPayLevel = 708
            mhPayrollFirstIndex = 868
            mhPension = 6068
            mhPayFrequency = 6069
            mhDeferred = 6071
            mhEEAmountFirstIndex = 6104
            mhERAmountFirstIndex = 7064
            mhW2IDState = 7384
            mhW2IDLocal = 7387
            mhStateFilingStatus = 7397
            mhLocalFilingStatus = 7399
            mhFederalFilingStatus = 7401
            mhFederalAllowances = 7403
            mhStateAllowances = 7405
            mhLocalAllowances = 7407
            mhAdditionalFederalWithholding = 7409
            mhAdditionalStateWithholding = 7417
            mhAdditionalLocalWithholding = 7425
            mhPayType = 7433
            mhDateHired = 7435
            mhDateTerminated = 7439
            mhTelephone = 7443
            mhPayRateAmount = 7464
            mhCustomField = 7624
            mhSalesRep = 7929
            mhIsEmployee = 7830
            mhAcctDataFirstIndex = 7831
            mhPayMethod = 7931
            mhHoursPerPayPeriod = 7933
            mhHourlyBillingRate = 7941
            mheTimeEmpID = 7949
            mheTimeBadgeNum = 7957
            mheTimeDept = 7967
            mheTimePayClass = 7988
            mheTimeHomeTimeClock = 8004
            mheTimeProfile = 8020
            mhSpecialAllowance1 = 8036
            mhSpecialAllowance2 = 8038
            mhExtra401k = 8040
            mhExtraSpecial1 = 8048
            mhExtraSpecial2 = 8056
            mhEMail = 8064
            mhDirectDepositActive = 8129
            mhDirDepFirstIndex = 8130
            mhEmployeeLastName = 8386
            mhEmployeeFirstName = 8407
            mhEmployeeMiddleInitial = 8423
        ElseIf mdVersion >= 9 Then
            ' Formats 9 and 10 have no Index or GUID in the header, so Name starts at 21, directly
            ' after the 21-byte EmployeeID. Format 10 adds direct deposit and puts GUID after the
            ' four 60-byte blocks: 9338 + 240 = 9578.
            mhEmployeeID = 0
            mhIndex = -1
            mhName = 21
            mhAddress1 = 61
            mhAddress2 = 92
            mhCity = 123
            mhState = 144
            mhZipcode = 147
            mhCountry = 160
            mhSocialSecurityNumber = 176
            mhInactive = 188
            mhEmployeeType = 189
            mhCurrentPayrollUnused = 198
            mhCurrentPayrollEE = 206
            mhCurrentPayrollER = 446
            mhCurrentPayrollWeeks = 526
            mhCurrentPayrollHoursLevel = 528
            mhCurrentPayrollPayLevel = 688
            mhPayrollFirstIndex = 848
            mhPension = 6048
            mhPayFrequency = 6049
            mhDeferred = 6051
            mhEEAmountFirstIndex = 6108
            mhERAmountFirstIndex = 7788
            mhW2IDState = 8348
            mhW2IDLocal = 8351
            mhStateFilingStatus = 8361
            mhLocalFilingStatus = 8363
            mhFederalFilingStatus = 8365
            mhFederalAllowances = 8367
            mhStateAllowances = 8369
            mhLocalAllowances = 8371
            mhAdditionalFederalWithholding = 8373
            mhAdditionalStateWithholding = 8381
            mhAdditionalLocalWithholding = 8389
            mhPayType = 8397
            mhDateHired = 8399
            mhDateTerminated = 8405
            mhTelephone = 8411
            mhPayRateAmount = 8432
            mhCustomField = 8592
            mhSalesRep = 8797
            mhIsEmployee = 8798
            mhAcctDataFirstIndex = 8799
            mhPayMethod = 9139
            mhHoursPerPayPeriod = 9141
            mhHourlyBillingRate = 9149
            mheTimeEmpID = 9157
            mheTimeBadgeNum = 9165
            mheTimeDept = 9175
            mheTimePayClass = 9196
            mheTimeHomeTimeClock = 9212
            mheTimeProfile = 9228
            mhSpecialAllowance1 = 9244
            mhSpecialAllowance2 = 9246
            mhExtra401k = 9248
            mhExtraSpecial1 = 9256
            mhExtraSpecial2 = 9264
            mhEMail = 9272
            If mdVersion >= 10 Then
                mhDirectDepositActive = 9337
                mhDirDepFirstIndex = 9338
                mhGUID = 9578
                mhEmployeeLastName = 9594
                mhEmployeeFirstName = 9615
                mhEmployeeMiddleInitial = 9631
            End If
        Else
            ' Formats below 9 have a 31-byte name (21 + 31 = 52 for Address1), a DateLastRaise
            ' field, and no EMail.
            mhEmployeeID = 0
            mhIndex = -1
            mhName = 21
            mhAddress1 = 52
            mhAddress2 = 83
            mhCity = 114
            mhState = 135
            mhZipcode = 138
            mhCountry = 151
            mhSocialSecurityNumber = 167
            mhInactive = 179
            mhEmployeeType = 180
            mhCurrentPayrollUnused = 189
            mhCurrentPayrollEE = 197
            mhCurrentPayrollER = 437
            mhCurrentPayrollWeeks = 517
            mhCurrentPayrollHoursLevel = 519
            mhCurrentPayrollPayLevel = 679
            mhPayrollFirstIndex = 839
            mhPension = 6039
            mhPayFrequency = 6040
            mhDeferred = 6042
            mhEEAmountFirstIndex = 6099
            mhERAmountFirstIndex = 7779
            mhW2IDState = 8339
            mhW2IDLocal = 8342
            mhStateFilingStatus = 8352
            mhLocalFilingStatus = 8354
            mhFederalFilingStatus = 8356
            mhFederalAllowances = 8358
            mhStateAllowances = 8360
            mhLocalAllowances = 8362
            mhAdditionalFederalWithholding = 8364
            mhAdditionalStateWithholding = 8372
            mhAdditionalLocalWithholding = 8380
            mhPayType = 8388
            mhDateHired = 8390
            mhDateTerminated = 8394
            mhDateLastRaise = 8398
            mhTelephone = 8402
            mhPayRateAmount = 8423
            mhCustomField = 8583
            mhSalesRep = 8788
            mhIsEmployee = 8789
            mhAcctDataFirstIndex = 8790
            mhPayMethod = 9110
            mhHoursPerPayPeriod = 9112
            mhHourlyBillingRate = 9120
            mheTimeEmpID = 9128
            mheTimeBadgeNum = 9136
            mheTimeDept = 9146
            mheTimePayClass = 9167
            mheTimeHomeTimeClock = 9183
            mheTimeProfile = 9199
            mhSpecialAllowance1 = 9215
            mhSpecialAllowance2 = 9217
            mhExtra401k = 9219
            mhExtraSpecial1 = 9227
            mhExtraSpecial2 = 9235
            mhEMail = -1
        End If

        ' These blocks fill in -1 for fields that appear only from a given format on. None of the
        ' branches above sets these fields for the older formats.
        If mdVersion < 17 Then
            mhNickname = -1
            mhPhoneWork = -1
            mhPhoneMobile = -1
            mhEMailHome = -1
            mhEthnicOrigin = -1
            mhMaritalStatus = -1
            mhEmergencyName = -1
            mhEmergencyRelationship = -1
            mhEmergencyPhone1 = -1
            mhEmergencyPhone2 = -1
            mhEmploymentStatus = -1
            mhJobTitle = -1
            mhJobCode = -1
            mhSupervisorGUID = -1
            mhDivision = -1
            mhLocation = -1
            mhDepartment = -1
            mhI9VerificationStatus = -1
            mhI9VerificationDate = -1
            mhNextReviewDate = -1
            mhPhotoGUID = -1
        End If

        ' Suffix, birth date, the retirement and FSA extras, the Uses flags and the accrual fields
        ' start at format 16.
        If mdVersion < 16 Then
            mhEmployeeSuffix = -1
            mhBirthDate = -1
            mhGender = -1
            mhIsMedInsAvail = -1
            mhRehireDate = -1
            mhIsW2ViaEmail = -1
            mhExtraSIMPLE = -1
            mhExtraR401k = -1
            mhExtraIRA = -1
            mhExtraRIRA = -1
            mhExtra403b = -1
            mhExtraR403b = -1
            mhExtra457b = -1
            mhExtra408k = -1
            mhUses401k = -1
            mhUsesSIMPLE = -1
            mhUsesR401k = -1
            mhUsesIRA = -1
            mhUsesRIRA = -1
            mhUses403b = -1
            mhUsesR403b = -1
            mhUses457b = -1
            mhUses408k = -1
            mhVacationAmount = -1
            mhSickAmount = -1
            mhExtVacAccrualMethod = -1
            mhExtSickAccrualMethod = -1
            mhExtraMEDFSA = -1
            mhExtraDEPJOINTFSA = -1
            mhExtraDEPFSA = -1
            mhExtraADOPTFSA = -1
            mhLastVacAccrualDate = -1
            mhLastSickAccrualDate = -1
            mhDEPFSAStatus = -1
            mhVacationAccrualCap = -1
            mhSickTimeAccrualCap = -1
        End If

        ' LastUpdateCounter starts at format 14.
        If mdVersion < 14 Then
            mhLastUpdateCounter = -1
        End If

        'Get around a weird bug in 1.0 file
        If mdVersion < 10 Then
            ' With a first index of -10000, every direct-deposit address stays negative. The
            ' highest is -10000 + 3 * 60 + 52 = -9768.
            mhDirectDepositActive = -2
            mhDirDepFirstIndex = -10000
            mhGUID = -1
            mhEmployeeLastName = -1
            mhEmployeeFirstName = -1
            mhEmployeeMiddleInitial = -1
        End If

        ' DateLastRaise is laid out only in formats below 9, at 8398.
        If mdVersion >= 9 Then
            mhDateLastRaise = -1
        End If

        ' This is the width of one Double slot in the array layouts: 20 bytes from format 19, 12
        ' bytes from 13 to 18, and 8 bytes before that. The same widths separate the single Double
        ' fields, for example 457, 477 and 497 for the three additional-withholding fields in
        ' format 19, and 7409, 7417 and 7425 in format 11.
        If mdVersion >= 19 Then
            mhPayrollPayBlockSize = 20
        ElseIf mdVersion >= 13 Then
            mhPayrollPayBlockSize = 12
        Else
            mhPayrollPayBlockSize = 8
        End If

        ' From format 11 a GL account entry is a 1-byte flag plus a 4-byte Integer, 5 bytes in
        ' all. Before that it is 17 bytes. For twenty entries in format 16, 12033 + 100 = 12133,
        ' which is PayMethod.
        If mdVersion >= 11 Then
            mhAcctDataBlockSize = 5
        Else
            mhAcctDataBlockSize = 17
        End If

        ' Block layout: AccountType Short at 0 to 2, RoutingAccount, RoutingNumber, PrenoteStatus
        ' Short, a 16-byte PrenoteGUID, a 4-byte PrenoteStatusDate, AmountPercentDist as one
        ' Double slot, and a 4-byte AllocationMethod. The block size is the last offset plus 4,
        ' for example 118 + 4 = 122.
        If mdVersion >= 26 Then
            mhDirDepAccountType = 0
            mhDirDepRoutingAccount = 2
            mhDirDepRoutingNumber = 51
            mhDirDepPrenoteStatus = 76
            mhDirDepPrenoteGUID = 78
            mhDirDepPrenoteStatusDate = 94
            mhDirDepAmountPercentDist = 98
            mhDirDepAllocationMethod = 118
            mhDirDepBlockSize = 122
        ElseIf mdVersion >= 19 Then
            mhDirDepAccountType = 0
            mhDirDepRoutingAccount = 2
            mhDirDepRoutingNumber = 20
            mhDirDepPrenoteStatus = 30
            mhDirDepPrenoteGUID = 32
            mhDirDepPrenoteStatusDate = 48
            mhDirDepAmountPercentDist = 52
            mhDirDepAllocationMethod = 72
            mhDirDepBlockSize = 76
        ElseIf mdVersion >= 13 Then
            mhDirDepAccountType = 0
            mhDirDepRoutingAccount = 2
            mhDirDepRoutingNumber = 20
            mhDirDepPrenoteStatus = 30
            mhDirDepPrenoteGUID = 32
            mhDirDepPrenoteStatusDate = 48
            mhDirDepAmountPercentDist = 52
            mhDirDepAllocationMethod = 64
            mhDirDepBlockSize = 68
        ElseIf mdVersion >= 11 Then
            mhDirDepAccountType = 0
            mhDirDepRoutingAccount = 2
            mhDirDepRoutingNumber = 20
            mhDirDepPrenoteStatus = 30
            mhDirDepPrenoteGUID = 32
            mhDirDepPrenoteStatusDate = 48
            mhDirDepAmountPercentDist = 52
            mhDirDepAllocationMethod = 60
            mhDirDepBlockSize = 64
        Else
            'Directory structure prior to 1.1
            mhDirDepAccountType = 0
            mhDirDepRoutingAccount = 2
            mhDirDepRoutingNumber = 20
            mhDirDepPrenoteStatus = 30
            mhDirDepPrenoteGUID = 32
            mhDirDepPrenoteStatusDate = 48
            mhDirDepAmountPercentDist = 52
            mhDirDepAllocationMethod = -1
            mhDirDepBlockSize = 60
        End If

        ' EE and ER slot layout: a UseCustom byte at 0, a 4-byte account Integer at 1 to 5, a
        ' CalcOn byte at 5, then CalcName up to the Amount Double, a 2-byte AdvField, six Adjust
        ' bytes and a final 4-byte Integer. For format 16: 6 + 31 = 37, 37 + 12 = 49, 49 + 2 = 51,
        ' 51 + 6 = 57, and 57 + 4 = 61.
        If mdVersion >= 16 Then
            mhEEUseCustom = 0
            mhEEGLAccountIndex = 1
            mhEECalcOn = 5
            mhEECalcName = 6
            mhEEAmount = 37
            mhEEAdvField = 49
            mhEEAdjust = 51
            mhEEUnused = 57
            mhEEAmountBlockSize = 61

            mhERUseCustom = 0
            mhERLiabilityAccountIndex = 1
            mhERCalcOn = 5
            mhERCalcName = 6
            mhERAmount = 37
            mhERAdvField = 49
            mhERAdjust = 51
            mhERExpenseAccountIndex = 57
            mhERAmountBlockSize = 61
        ElseIf mdVersion >= 13 Then
            ' Same order as format 16 with a 16-byte name: 6 + 16 = 22, then 22 + 12 = 34.
            mhEEUseCustom = 0
            mhEEGLAccountIndex = 1
            mhEECalcOn = 5
            mhEECalcName = 6
            mhEEAmount = 22
            mhEEAdvField = 34
            mhEEAdjust = 36
            mhEEUnused = 42
            mhEEAmountBlockSize = 46

            mhERUseCustom = 0
            mhERLiabilityAccountIndex = 1
            mhERCalcOn = 5
            mhERCalcName = 6
            mhERAmount = 22
            mhERAdvField = 34
            mhERAdjust = 36
            mhERExpenseAccountIndex = 42
            mhERAmountBlockSize = 46
        ElseIf mdVersion >= 11 Then
            ' There is no Amount member, so Adjust follows the 16-byte name directly: 6 + 16 = 22.
            mhEEUseCustom = 0
            mhEEGLAccountIndex = 1
            mhEECalcOn = 5
            mhEECalcName = 6
            mhEEAmount = -1
            mhEEAdvField = -1
            mhEEAdjust = 22
            mhEEUnused = 28
            mhEEAmountBlockSize = 32

            mhERUseCustom = 0
            mhERLiabilityAccountIndex = 1
            mhERCalcOn = 5
            mhERCalcName = 6
            mhERAmount = -1
            mhERAdvField = -1
            mhERAdjust = 22
            mhERExpenseAccountIndex = 28
            mhERAmountBlockSize = 32
        Else
            'Prior to 1.1
            mhEEUseCustom = 0
            ' There is no account Integer. CalcOn moves to 17 and the slot is 56 bytes.
            mhEEGLAccountIndex = -1
            mhEECalcOn = 17
            mhEECalcName = 18
            mhEEAmount = -1
            mhEEAdvField = -1
            mhEEAdjust = 34
            mhEEUnused = 40
            mhEEAmountBlockSize = 56

            mhERUseCustom = 0
            mhERLiabilityAccountIndex = -1
            mhERCalcOn = 17
            mhERCalcName = 18
            mhERAmount = -1
            mhERAdvField = -1
            mhERAdjust = 34
            mhERExpenseAccountIndex = 40
            mhERAmountBlockSize = 56
        End If

        ' Layout of one quarter block: an unused Double at 0, 30 EE Doubles, 10 ER Doubles, a
        ' 2-byte Weeks Short, then 20 hours levels and 20 pay levels. From format 13 this gives 12
        ' + 30 * 12 = 372, then 372 + 120 = 492, Weeks at 492 to 494, 494 + 240 = 734, and 734 +
        ' 240 = 974. The same arithmetic with 8-byte slots gives 650. The current-period block
        ' uses this same layout.
        If mdVersion >= 13 Then
            mhPayrollUnused = 0
            mhPayrollEE = 12
            mhPayrollER = 372
            mhPayrollWeeks = 492
            mhPayrollHoursLevel = 494
            mhPayrollPayLevel = 734
            mhPayrollBlockSize = 974
        Else
            mhPayrollUnused = 0
            mhPayrollEE = 8
            mhPayrollER = 248
            mhPayrollWeeks = 328
            mhPayrollHoursLevel = 330
            mhPayrollPayLevel = 490
            mhPayrollBlockSize = 650
        End If

        ' Width of the Name slot. Address1 starts right after it: 41 + 46 = 87 from format 16, 41
        ' + 40 = 81 for formats 11 to 15, and 21 + 31 = 52 below format 9.
        If mdVersion >= 16 Then
            mhEmployeeNameLen = 46
        ElseIf mdVersion >= 9 Then
            mhEmployeeNameLen = 40
        Else
            mhEmployeeNameLen = 31
        End If
    End Sub

End Class
