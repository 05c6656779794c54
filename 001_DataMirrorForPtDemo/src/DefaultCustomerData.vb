Option Strict Off
Option Explicit On

<ComClass("EB6F6EF9-DDCD-4e66-B540-4A18FABE1ADE", "52DF9DBC-4B8B-4ca9-A969-873FBF25C761", "D8DBEE60-A617-4327-A66A-92357D4DD836")>  Public Class DefaultCustomerData

    Private ipbnumber As Short ' Passed to Initialize method.
    Private iCompanyVersion As Double ' Version of the company file, set in Initialize

    ' Positions of the fields in the CST file.  They differ for each version and are set in SetCstVarsForThisCstFile
    Private Account_NbrPos As Short
    Private DbPrntPrm As Short
    ' sets the position of the first group of items for AgingDays and AgingHeading properties.
    Dim iAgingDaysAgingHeadingBasePos As Short
    Private ARAccountIndexPos As Short
    Private DirDepTick As Short
    Private CashAccountIndexPos As Short
    Private CustInFec As Short
    Private DbPrntCod As Short
    Private ARCredLimit As Short
    Private CreditChkSts As Short
    Private CredChkSMsg As Short
    ' sets the position of the first group of items for CustomFieldLabel and CustomFieldEnabled properties.
    Dim iCustFldBasePos As Short
    Private DbPrntDpm As Short
    Private CustIdDefPstR As Short
    Private DefReserved As Short
    Private RegDATEOPT As Short
    Private ARDiscWthD As Short
    Private DefDisacct As Short
    Private ArDiscRate As Short
    Private ARDueEOMon As Short
    Private ARDueDayNM As Short
    ' sets the position of the first group of items for the DunningDays property.
    Dim iDunningBasePos As Short
    ' sets the position of the first group of items for the DunningMessage property.
    Private iDunningMsgBasePos As Short
    Private ArFINch As Short
    Private ArFINchSt As Short
    Private ARFinChBit As Short
    Private ARFinChDays As Short
    Private DefFINacct As Short
    Private ArFINchInc As Short
    Private ArFINchMin As Short
    Private ArFINchLimit As Short
    Private ArFINchWarn As Short
    Private DefSalAcct As Short
    Private GUID_field As Short
    Private Index_field As Short
    ' sets the position of the first group of items for the ItemTaxType properties.
    Dim iItemTaxTypeBasePos As Short
    Private DiraLstUsd As Short
    Private DiraUpdCtr As Short
    Private Merchant_IDPos As Short
    Private Merchant_TIDPos As Short
    Private ARNetDays As Short
    Private NumNxtCCM As Short
    Private NumNxtEMA As Short
    Private NumNxtEMAInv As Short
    Private NumNxtEMAQuote As Short
    Private NumNxtInv As Short
    Private NumNxtPro As Short
    Private NumNxtQuot As Short
    Private NumNxtSlsNo As Short
    Private iPayMthdBasePos As Short
    Private ARPrepaid As Short
    Private ARPrnAddr As Short
    Private ARPrntAny As Short
    Private ARPrntBal As Short
    Private ARPrnWarn As Short
    Private ARPrntInv As Short
    Private ARPrntMin As Short
    Private ARprnNegBal As Short
    Private ARPrntOD As Short
    Private ARPrnZerBal As Short
    Private DefTaxacct As Short
    Private Unused2_dbl As Short
    Private UserIdToMerchantPos As Short
    Private UserPswToMerchantPos As Short
    Private MirchKmsKeyId As Short
    Private MirchIdLen As Short
    Private MirchKmsId As Short
    Private MirchKeyLen As Short
    Private MirchKmsKey As Short
    Dim OffSet As Short = 0 ' Offset of the description within an ItemTaxType entry
    Dim TaxTableLength As Short = 21 ' Length of the description; the taxable flag follows it

    '
    ' Public method to retrieve the requested values from the CST file and convert accordingly. 
    '
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        Dim pb_number As Short
        pb_number = pbNumber

        ' The number is stored before the range check, so a rejected call still replaces the
        ' number every property passes to the helpers.
        ipbnumber = pb_number
        ' A negative number returns False without reading the version or setting positions. The
        ' positions then stay as the last successful call left them, or 0 on a new object, which
        ' points every field at the start of the record.
        If pb_number < 0 Then
            Initialize = False
            Exit Function
        End If

        ' Get the version of the company file
        iCompanyVersion = BtrieveSlots(pb_number).Version

        ' Set the field positions for this version
        SetCstVarsForThisCstFile()

        ' The version is read only here, so the positions fit the file as it was when Initialize
        ' ran. A file whose version changes needs another call.
        Initialize = True

    End Function

    '
    ' Clear Record values
    ' notes: Clears the file and resets the amount fields.
    '
    Public Function ClearRecord() As Short
        Dim pb_number As Short

        pb_number = ipbnumber

        ' ClearFile runs first, and the PutPerDouble calls must stay after it so clearing does not
        ' undo them.
        ClearFile(pb_number)
        ' Only the seven Double amounts are written explicitly here. Integer, flag and string
        ' fields are left to ClearFile.
        PutPerDouble((pb_number), ARCredLimit, 0)
        PutPerDouble((pb_number), ArDiscRate, 0)
        PutPerDouble((pb_number), ArFINch, 0)
        PutPerDouble((pb_number), ArFINchInc, 0)
        PutPerDouble((pb_number), ArFINchMin, 0)
        PutPerDouble((pb_number), ArFINchLimit, 0)
        PutPerDouble((pb_number), ARPrntMin, 0)
        ' The return value is always 0.
        ClearRecord = 0

    End Function
    ' Property Definitions
    Public Property Account_Nbr() As String
        Get

            Dim Temp_Account_Nbr As String

            Temp_Account_Nbr = ""
            Account_Nbr = Temp_Account_Nbr.ToString

        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    Public Property AgeByDueDate() As Boolean
        Get
            AgeByDueDate = GetPerBoolean((ipbnumber), DbPrntPrm)
        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), DbPrntPrm, Value)

        End Set

    End Property

    ''' <summary>
    ''' Element n of four starts at iAgingDaysAgingHeadingBasePos + (n - 1) × 18 and begins with the
    ''' 2-byte day count. For element 3 in version 21 that is 4183 + 36 = 4219.
    ''' </summary>
    Public Property AgingDays(ByVal Index As Short) As Short
        Get
            Dim ary_element As Short
            Dim val As Short

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 4, Index)

            ' Retrieve value from cst file
            val = GetPerInteger((ipbnumber), iAgingDaysAgingHeadingBasePos + (ary_element - 1) * 18)

            AgingDays = val

        End Get
        Set(ByVal Value As Short)
            Dim ary_element As Short

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 4, Index)

            PutPerInteger((ipbnumber), iAgingDaysAgingHeadingBasePos + (ary_element - 1) * 18, Value)

        End Set
    End Property

    ''' <summary>
    ''' The heading follows the day count at +2 and is 16 characters long, which fills the 18-byte
    ''' entry. Element 3 in version 21 covers 4221 to 4236.
    ''' </summary>
    Public Property AgingHeading(ByVal Index As Short) As String
        Get
            Dim ary_element As Short, Value As String

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 4, Index)

            ' Retrieve value from cst file
            Value = GetPerString((ipbnumber), iAgingDaysAgingHeadingBasePos + (ary_element - 1) * 18 + 2, 16)

            AgingHeading = Value

        End Get
        Set(ByVal Value As String)
            Dim ary_element As Short

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 4, Index)

            PutPerString((ipbnumber), iAgingDaysAgingHeadingBasePos + (ary_element - 1) * 18 + 2, Value, 16)

        End Set
    End Property
    ''' <summary>
    ''' Account index fields are 4-byte slots, read with GetPerIntegerAsLong and written with
    ''' PutPerLong. In version 21 this slot runs from 4167 to 4171, where the cash account index
    ''' starts.
    ''' </summary>
    Public Property ARAccountIndex() As Integer
        Get
            ARAccountIndex = GetPerIntegerAsLong((ipbnumber), ARAccountIndexPos)

        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), ARAccountIndexPos, Value)

        End Set
    End Property
    ''' <summary>
    ''' From version 13 this shares its position with LastAccountUsed, so setting it changes
    ''' LastAccountUsed.
    ''' </summary>
    Public Property AssignDepositTicketIDs() As Boolean
        Get
            AssignDepositTicketIDs = GetPerBoolean((ipbnumber), DirDepTick)
        End Get
        Set(ByVal Value As Boolean)

            PutPerBoolean((ipbnumber), DirDepTick, Value)
        End Set
    End Property
    Public Property CashAccountIndex() As Integer
        Get
            CashAccountIndex = GetPerIntegerAsLong((ipbnumber), CashAccountIndexPos)
        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), CashAccountIndexPos, Value)

        End Set
    End Property
    Public Property ChargeFinanceCharges() As Boolean
        Get
            ChargeFinanceCharges = GetPerBoolean((ipbnumber), CustInFec)
        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), CustInFec, Value)


        End Set
    End Property
    Public Property COD() As Boolean
        Get
            COD = GetPerBoolean((ipbnumber), DbPrntCod)

        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), DbPrntCod, Value)

        End Set
    End Property

    Public Property CreditLimit() As Double
        Get
            CreditLimit = GetPerDouble((ipbnumber), ARCredLimit)
        End Get
        Set(ByVal Value As Double)
            PutPerDouble((ipbnumber), ARCredLimit, Value)
        End Set
    End Property
    Public Property CreditStatus() As Integer
        Get
            CreditStatus = GetPerIntegerAsLong((ipbnumber), CreditChkSts)
        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), CreditChkSts, Value)

        End Set
    End Property
    ''' <summary>
    ''' This field is positioned only from version 21. Older layouts pass -1 to the helpers.
    ''' </summary>
    Public Property CreditStatusMsg() As String
        Get
            CreditStatusMsg = GetPerString((ipbnumber), CredChkSMsg, 251)

        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), CredChkSMsg, Value, 251)
        End Set
    End Property
    ''' <summary>
    ''' The enabled flag is byte 17 of the 18-byte entry, right after the 17-character label. For
    ''' element 2 in version 21 that is 5507 + 18 + 17 = 5542.
    ''' </summary>
    Public Property CustomFieldEnabled(ByVal Index As Short) As Boolean
        Get
            Dim ary_element As Short
            Dim val As Boolean

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 5, Index)

            ' Retrieve value from cst file
            val = GetPerBoolean((ipbnumber), iCustFldBasePos + (ary_element - 1) * 18 + 17)

            CustomFieldEnabled = val
        End Get
        Set(ByVal Value As Boolean)
            Dim ary_element As Short

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 5, Index)

            PutPerBoolean((ipbnumber), iCustFldBasePos + (ary_element - 1) * 18 + 17, Value)
        End Set
    End Property
    ''' <summary>
    ''' The label starts each 18-byte entry. Element 2 in version 21 starts at 5525.
    ''' </summary>
    Public Property CustomFieldLabel(ByVal Index As Short) As String
        Get
            Dim ary_element As Short
            Dim MiscLabel As String

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 5, Index)

            ' Retrieve value from cst file
            MiscLabel = GetPerString((ipbnumber), iCustFldBasePos + (ary_element - 1) * 18, 17)

            CustomFieldLabel = MiscLabel


        End Get
        Set(ByVal Value As String)
            Dim ary_element As Short

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 5, Index)

            PutPerString((ipbnumber), iCustFldBasePos + (ary_element - 1) * 18, Value, 17)

        End Set
    End Property
    Public Property DefaultPayMethod() As String
        Get
            DefaultPayMethod = GetPerString((ipbnumber), DbPrntDpm, 21)

        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), DbPrntDpm, Value, 21)
        End Set
    End Property
    Public Property DefPrtStatementType() As Integer
        Get
            DefPrtStatementType = GetPerIntegerAsLong((ipbnumber), CustIdDefPstR)

        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), CustIdDefPstR, Value)
        End Set
    End Property
    Public Property DepositDateOptions() As Integer
        Get
            DepositDateOptions = GetPerIntegerAsLong((ipbnumber), RegDATEOPT)
        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), RegDATEOPT, Value)

        End Set
    End Property
    ''' <summary>
    ''' This is a 2-byte count read with GetPerInteger. In version 21 it sits between net days at
    ''' 4653 and the discount rate at 4657.
    ''' </summary>
    Public Property DiscountDays() As Short
        Get
            DiscountDays = GetPerInteger((ipbnumber), ARDiscWthD)

        End Get
        Set(ByVal Value As Short)
            PutPerInteger((ipbnumber), ARDiscWthD, Value)

        End Set
    End Property
    Public Property DiscountGLAccountIndex() As Integer
        Get
            DiscountGLAccountIndex = GetPerIntegerAsLong((ipbnumber), DefDisacct)
        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), DefDisacct, Value)
        End Set
    End Property
    Public Property DiscountPercent() As Double
        Get
            DiscountPercent = GetPerDouble((ipbnumber), ArDiscRate)
        End Get
        Set(ByVal Value As Double)
            PutPerDouble((ipbnumber), ArDiscRate, Value)
        End Set
    End Property
    Public Property DueAtEndOfMonth() As Boolean
        Get
            DueAtEndOfMonth = GetPerBoolean((ipbnumber), ARDueEOMon)
        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), ARDueEOMon, Value)

        End Set
    End Property


    Public Property DueOnDayOfNextMonth() As Boolean
        Get
            DueOnDayOfNextMonth = GetPerBoolean((ipbnumber), ARDueDayNM)
        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), ARDueDayNM, Value)

        End Set
    End Property


    ''' <summary>
    ''' Day counts are 2 bytes apart. Element 4 in version 21 is at 4617 + 6 = 4623.
    ''' </summary>
    Public Property DunningDays(ByVal Index As Short) As Short
        Get
            Dim ary_element As Short
            Dim val As Short

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 4, Index)

            ' Retrieve value from cst file
            val = GetPerInteger((ipbnumber), iDunningBasePos + (ary_element - 1) * 2)

            DunningDays = val
        End Get
        Set(ByVal Value As Short)
            Dim ary_element As Short

            ' Determine which element of the array on the Cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 4, Index)

            PutPerInteger((ipbnumber), iDunningBasePos + (ary_element - 1) * 2, Value)

        End Set
    End Property
    ''' <summary>
    ''' Slots are 80 bytes apart, and 16 characters are read or written from the start of each slot.
    ''' Element 2 in version 21 starts at 4297 + 80 = 4377.
    ''' </summary>
    Public Property DunningMessage(ByVal Index As Short) As String
        Get
            Dim ary_element As Short, val As String

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 4, Index)

            ' Retrieve value from cst file
            val = GetPerString((ipbnumber), iDunningMsgBasePos + (ary_element - 1) * 80, 16)

            DunningMessage = val
        End Get
        Set(ByVal Value As String)
            Dim ary_element As Short

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 4, Index)

            PutPerString((ipbnumber), iDunningMsgBasePos + (ary_element - 1) * 80, Value, 16)

        End Set
    End Property
    Public Property FCAnnualInterestRate() As Double
        Get
            FCAnnualInterestRate = GetPerDouble((ipbnumber), ArFINch)
        End Get
        Set(ByVal Value As Double)
            PutPerDouble((ipbnumber), ArFINch, Value)

        End Set
    End Property
    Public Property FCAppearsAs() As String
        Get
            FCAppearsAs = GetPerString((ipbnumber), ArFINchSt, 21)

        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), ArFINchSt, Value, 21)
        End Set
    End Property
    Public Property FCChargeInterest() As Boolean
        Get
            FCChargeInterest = GetPerBoolean((ipbnumber), ARFinChBit)
        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), ARFinChBit, Value)

        End Set
    End Property
    Public Property FCDays() As Short
        Get
            FCDays = GetPerInteger((ipbnumber), ARFinChDays)
        End Get
        Set(ByVal Value As Short)
            PutPerInteger((ipbnumber), ARFinChDays, Value)
        End Set
    End Property
    Public Property FCGLAccountIndex() As Integer
        Get
            FCGLAccountIndex = GetPerIntegerAsLong((ipbnumber), DefFINacct)
        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), DefFINacct, Value)

        End Set
    End Property
    Public Property FCInterestAbove() As Double
        Get
            FCInterestAbove = GetPerDouble((ipbnumber), ArFINchInc)

        End Get
        Set(ByVal Value As Double)
            PutPerDouble((ipbnumber), ArFINchInc, Value)

        End Set
    End Property
    Public Property FCMinimum() As Double
        Get
            FCMinimum = GetPerDouble((ipbnumber), ArFINchMin)
        End Get
        Set(ByVal Value As Double)
            PutPerDouble((ipbnumber), ArFINchMin, Value)

        End Set
    End Property
    Public Property FCOverdueLimit() As Double
        Get
            FCOverdueLimit = GetPerDouble((ipbnumber), ArFINchLimit)
        End Get
        Set(ByVal Value As Double)
            PutPerDouble((ipbnumber), ArFINchLimit, Value)

        End Set
    End Property
    Public Property FCWarningMessage() As String
        Get
            FCWarningMessage = GetPerString((ipbnumber), ArFINchWarn, 80)
        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), ArFINchWarn, Value, 80)

        End Set
    End Property
    Public Property GLSalesAccountIndex() As Integer
        Get
            GLSalesAccountIndex = GetPerIntegerAsLong((ipbnumber), DefSalAcct)
        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), DefSalAcct, Value)

        End Set
    End Property
    ''' <summary>
    ''' GUID goes through the table string helpers instead of GetPerString and takes no length
    ''' argument. Versions before 14 pass position -1.
    ''' </summary>
    Public Property GUID() As String
        Get
            GUID = GetTableString((ipbnumber), GUID_field)
        End Get
        Set(ByVal Value As String)
            PutTableString((ipbnumber), GUID_field, Value)
        End Set
    End Property
    ''' <summary>
    ''' Index_field is 0 in every layout, so this is always the first 2 bytes of the record.
    ''' </summary>
    Public Property Index() As Short
        Get
            Index = GetPerInteger((ipbnumber), Index_field)

        End Get

        Set(ByVal Value As Short)
            PutPerInteger((ipbnumber), Index_field, Value)
        End Set
    End Property
    ''' <summary>
    ''' The entry count given to GetElementNumber is 26 before version 13 and 27 from then on,
    ''' matching the table size in SetCstVarsForThisCstFile. The description is 21 characters at
    ''' base + (n - 1) × 23 + OffSet.
    ''' </summary>
    Public Property ItemTaxTypeDescription(ByVal Index As Short) As String
        Get
            Dim ary_element As Short
            Dim Value As String

            Dim temp As Short
            ' Number of tax type entries: 26 before version 13, 27 from version 13 on.
            If iCompanyVersion < 13 Then
                temp = 26
            Else
                temp = 27
            End If

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, temp, Index)
            ' Retrieve value from cst file
            Value = GetPerString((ipbnumber), iItemTaxTypeBasePos + (ary_element - 1) * 23 + OffSet, 21)

            ItemTaxTypeDescription = Value


        End Get
        Set(ByVal Value As String)
            Dim ary_element As Short
            Dim temp As Short
            ' Number of tax type entries: 26 before version 13, 27 from version 13 on.
            If iCompanyVersion < 13 Then
                temp = 26
            Else
                temp = 27
            End If

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, temp, Index)
            PutPerString((ipbnumber), iItemTaxTypeBasePos + (ary_element - 1) * 23 + OffSet, Value, 21)

        End Set
    End Property

    ''' <summary>
    ''' The taxable flag sits at TaxTableLength, right after the 21-character description. Element 2
    ''' in version 21 is at 4886 + 23 + 21 = 4930.
    ''' </summary>
    Public Property ItemTaxTypeTaxable(ByVal Index As Short) As Boolean
        Get
            Dim ary_element As Short
            Dim val As Boolean
            Dim temp As Short
            ' Number of tax type entries: 26 before version 13, 27 from version 13 on.
            If iCompanyVersion < 13 Then
                temp = 26
            Else
                temp = 27
            End If

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, temp, Index)
            ' Retrieve value from cst file
            val = GetPerBoolean((ipbnumber), iItemTaxTypeBasePos + (ary_element - 1) * 23 + TaxTableLength)

            ItemTaxTypeTaxable = val
        End Get
        Set(ByVal Value As Boolean)
            Dim ary_element As Short
            Dim temp As Short

            ' Number of tax type entries: 26 before version 13, 27 from version 13 on.
            If iCompanyVersion < 13 Then
                temp = 26
            Else
                temp = 27
            End If

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, temp, Index)
            PutPerBoolean((ipbnumber), iItemTaxTypeBasePos + (ary_element - 1) * 23 + TaxTableLength, Value)

        End Set
    End Property
    ''' <summary>
    ''' From version 13 this shares its position with AssignDepositTicketIDs.
    ''' </summary>
    Public Property LastAccountUsed() As Integer
        Get
            LastAccountUsed = GetPerIntegerAsLong((ipbnumber), DiraLstUsd)


        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), DiraLstUsd, Value)


        End Set
    End Property
    Public Property LastUpdateCounter() As Integer
        Get

            LastUpdateCounter = GetPerIntegerAsLong((ipbnumber), DiraUpdCtr)

        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), DiraUpdCtr, Value)

        End Set
    End Property
    Public Property Merchant_ID() As String
        Get
            Merchant_ID = String.Empty.ToString
        End Get
        Set(ByVal Value As String)

        End Set

    End Property
    Public Property Merchant_TID() As String
        Get
            Merchant_TID = String.Empty.ToString

        End Get
        Set(ByVal Value As String)

        End Set
    End Property
    Public Property MerchantKmsKeyId() As Integer
        Get
            MerchantKmsKeyId = GetPerIntegerAsLong((ipbnumber), MirchKmsKeyId)

        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), MirchKmsKeyId, Value)

        End Set
    End Property
    Public Property MerchantID() As String
        Get

            MerchantID = GetPerString((ipbnumber), MirchKmsId, 32)

        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), MirchKmsId, Value, 32)

        End Set
    End Property
    ''' <summary>
    ''' This is a single byte read with GetPerChar, so lengths range from 0 to 255.
    ''' </summary>
    Public Property MerchantIdLength() As Byte
        Get
            MerchantIdLength = GetPerChar((ipbnumber), MirchIdLen)

        End Get
        Set(ByVal Value As Byte)

            PutPerChar((ipbnumber), MirchIdLen, Value)

        End Set
    End Property
    Public Property MerchantKey() As String
        Get

            MerchantKey = GetPerString((ipbnumber), MirchKmsKey, 32)

        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), MirchKmsKey, Value, 32)

        End Set
    End Property
    ''' <summary>
    ''' This is a single byte at the position just before the 32-character key, so lengths range
    ''' from 0 to 255.
    ''' </summary>
    Public Property MerchantKeyLength() As Byte
        Get
            MerchantKeyLength = GetPerChar((ipbnumber), MirchKeyLen)

        End Get
        Set(ByVal Value As Byte)
            PutPerChar((ipbnumber), MirchKeyLen, Value)

        End Set
    End Property
    Public Property NetDueDays() As Short
        Get
            NetDueDays = GetPerInteger((ipbnumber), ARNetDays)
        End Get
        Set(ByVal Value As Short)
            PutPerInteger((ipbnumber), ARNetDays, Value)
        End Set
    End Property
    Public Property NextCCM() As String
        Get
            NextCCM = GetPerString((ipbnumber), NumNxtCCM, 21)
        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), NumNxtCCM, Value, 21)

        End Set
    End Property
    Public Property NextEmailCCM() As String
        Get
            NextEmailCCM = GetPerString((ipbnumber), NumNxtEMA, 21)

        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), NumNxtEMA, Value, 21)
        End Set
    End Property

    Public Property NextEmailQuote() As String
        Get
            NextEmailQuote = GetPerString((ipbnumber), NumNxtEMAQuote, 21)

        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), NumNxtEMAQuote, Value, 21)

        End Set
    End Property
    Public Property NextEmailInvoice() As String
        Get
            NextEmailInvoice = GetPerString((ipbnumber), NumNxtEMAInv, 21)

        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), NumNxtEMAInv, Value, 21)
        End Set
    End Property
    Public Property NextInvoiceNumber() As String
        Get
            NextInvoiceNumber = GetPerString((ipbnumber), NumNxtInv, 21)
        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), NumNxtInv, Value, 21)
        End Set
    End Property
    Public Property NextProposal() As String
        Get
            NextProposal = GetPerString((ipbnumber), NumNxtPro, 21)
        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), NumNxtPro, Value, 21)

        End Set
    End Property
    Public Property NextQuoteNumber() As String
        Get
            NextQuoteNumber = GetPerString((ipbnumber), NumNxtQuot, 21)

        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), NumNxtQuot, Value, 21)
        End Set
    End Property
    Public Property NextSONumber() As String
        Get
            NextSONumber = GetPerString((ipbnumber), NumNxtSlsNo, 21)
        End Get
        Set(ByVal Value As String)
            PutPerString((ipbnumber), NumNxtSlsNo, Value, 21)
        End Set
    End Property

    ''' <summary>
    ''' This reads one Boolean at the start of each of the five 18-byte custom field entries and
    ''' counts the True results, so the result is 0 to 5.
    ''' </summary>
    Public ReadOnly Property NLabels() As Short
        Get
            Dim ary_element As Short, sOn As Boolean
            Dim nl As Short = 0

            NLabels = 0

            ' Count the custom field labels that are set
            For ary_element = 1 To 5
                sOn = GetPerBoolean((ipbnumber), iCustFldBasePos + (ary_element - 1) * 18)
                If sOn = True Then
                    nl = nl + 1
                End If
            Next
            NLabels = nl
        End Get

    End Property
    ''' <summary>
    ''' The ten 21-character slots are contiguous. Element 10 in version 21 starts at 5622 + 9 × 21
    ''' = 5811.
    ''' </summary>
    Public Property PaymentMethod(ByVal Index As Short) As String
        Get
            Dim ary_element As Short
            Dim Value As String

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 10, Index)

            Value = GetPerString((ipbnumber), iPayMthdBasePos + (ary_element - 1) * 21, 21)

            PaymentMethod = Value
        End Get
        Set(ByVal Value As String)
            Dim ary_element As Short

            ' Determine which element of the array on the cst file corresponds to the requested value of Index
            ary_element = GetElementNumber(1, 10, Index)

            PutPerString((ipbnumber), iPayMthdBasePos + (ary_element - 1) * 21, Value, 21)
        End Set

    End Property
    Public Property Prepaid() As Boolean
        Get
            Prepaid = GetPerBoolean((ipbnumber), ARPrepaid)

        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), ARPrepaid, Value)

        End Set
    End Property
    Public Property PrintAddress() As Boolean
        Get
            PrintAddress = GetPerBoolean((ipbnumber), ARPrnAddr)
        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), ARPrnAddr, Value)

        End Set
    End Property
    Public Property PrintAnyActivity() As Boolean
        Get
            PrintAnyActivity = GetPerBoolean((ipbnumber), ARPrntAny)

        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), ARPrntAny, Value)

        End Set
    End Property
    Public Property PrintBalancesAtLeast() As Boolean
        Get
            PrintBalancesAtLeast = GetPerBoolean((ipbnumber), ARPrntBal)
        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), ARPrntBal, Value)

        End Set
    End Property
    Public Property PrintFCWarning() As Boolean
        Get
            PrintFCWarning = GetPerBoolean((ipbnumber), ARPrnWarn)

        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), ARPrnWarn, Value)

        End Set
    End Property
    Public Property PrintInvoicesAtLeast() As Boolean
        Get
            PrintInvoicesAtLeast = GetPerBoolean((ipbnumber), ARPrntInv)

        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), ARPrntInv, Value)

        End Set
    End Property
    Public Property PrintMinimumBalance() As Double
        Get
            PrintMinimumBalance = GetPerDouble((ipbnumber), ARPrntMin)
        End Get
        Set(ByVal Value As Double)
            PutPerDouble((ipbnumber), ARPrntMin, Value)
        End Set

    End Property
    Public Property PrintNegativeBalance() As Boolean
        Get
            PrintNegativeBalance = GetPerBoolean((ipbnumber) _
           , ARprnNegBal)

        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), ARprnNegBal, Value)
        End Set
    End Property
    ''' <summary>
    ''' This property shares its byte with PrintNegativeBalance. The getter returns the byte as one
    ''' character, so 65 reads back as "A".
    ''' </summary>
    Public Property PrintNegativeBalanceChar() As String
        Get
            PrintNegativeBalanceChar = ChrW(GetPerChar((ipbnumber), ARprnNegBal)).ToString()

        End Get
        Set(ByVal Value As String)
            Dim wrk_char As Byte
            ' Any value that does not equal the looked-up string stores 78.
            If Value = StringLookup.GetString(676585500) Then
                wrk_char = 65 ' "A"
            Else
                wrk_char = 78 ' "N"
            End If
            PutPerChar((ipbnumber), ARprnNegBal, wrk_char)

        End Set
    End Property
    Public Property PrintOverdueDays() As Short
        Get
            PrintOverdueDays = GetPerInteger((ipbnumber), ARPrntOD)

        End Get
        Set(ByVal Value As Short)
            PutPerInteger((ipbnumber), ARPrntOD, Value)

        End Set
    End Property
    Public Property PrintZeroBalance() As Boolean
        Get
            PrintZeroBalance = GetPerBoolean((ipbnumber) _
           , ARPrnZerBal)

        End Get
        Set(ByVal Value As Boolean)
            PutPerBoolean((ipbnumber), ARPrnZerBal, Value)

        End Set
    End Property
    ''' <summary>
    ''' This property shares its byte with PrintZeroBalance. The getter returns the byte as one
    ''' character, so 78 reads back as "N".
    ''' </summary>
    Public Property PrintZeroBalanceChar() As String
        Get
            PrintZeroBalanceChar = ChrW(GetPerChar((ipbnumber), ARPrnZerBal)).ToString()

        End Get
        Set(ByVal Value As String)
            Dim wrk_char As Byte
            ' Any value that does not equal the looked-up string stores 78.
            If Value = StringLookup.GetString(676585500) Then
                wrk_char = 65 ' "A"
            Else
                wrk_char = 78 ' "N"
            End If
            PutPerChar((ipbnumber), ARPrnZerBal, wrk_char)
        End Set
    End Property
    Public Property TaxAccountIndex() As Integer
        Get
            TaxAccountIndex = GetPerIntegerAsLong((ipbnumber), DefTaxacct)

        End Get
        Set(ByVal Value As Integer)
            PutPerLong((ipbnumber), DefTaxacct, Value)

        End Set
    End Property
    Public Property Unused2(ByVal index As Short) As Byte
        Get
            GetElementNumber(1, 20, index)

            Unused2 = GetPerChar((ipbnumber), Unused2_dbl)

        End Get
        Set(ByVal Value As Byte)
            GetElementNumber(1, 20, index)

            ' Set value to the cst file
            PutPerChar((ipbnumber), Unused2_dbl, Value)

        End Set
    End Property
    Public Property UserIdToMerchant() As String
        Get

            UserIdToMerchant = String.Empty.ToString

        End Get
        Set(ByVal Value As String)

        End Set
    End Property
    Public Property UserPswToMerchant() As String
        Get
            UserPswToMerchant = String.Empty.ToString

        End Get
        Set(ByVal Value As String)
        End Set
    End Property

#Region "Define Properties not in Structure like where the position of values are not the same for each version "
    Private Sub SetCstVarsForThisCstFile()
        ' The position of a property differs for each version.  
        Dim wrk_version As Double = iCompanyVersion
        ' The credit status message exists only in the version 21 layout. No ElseIf branch below
        ' assigns CredChkSMsg, so without this step older layouts would keep 0 or a position left
        ' by an earlier Initialize.
        Select Case wrk_version
            Case Is >= 21
            Case Else
                CredChkSMsg = -1
        End Select

        ' The branches test version floors from newest to oldest and the first match wins, so a
        ' new layout must go above the one it follows. A fractional version such as 18.5 takes the
        ' version 17 branch and its 18-and-later merchant fields. Each branch must assign every
        ' position the properties read, because an unassigned one keeps its value from the
        ' previous Initialize on this object, or 0.
        If iCompanyVersion >= 21 Then
            ' Index is at 0 in every layout. From version 14, the GUID fills bytes 2 through 17,
            ' just before the update counter at 18.
            Index_field = 0
            GUID_field = 2
            DiraUpdCtr = 18
            ARAccountIndexPos = 4167
            CashAccountIndexPos = 4171
            DefDisacct = 4175
            DefTaxacct = 4179
            ' There are four 18-byte aging entries, each a 2-byte day count plus a 16-character
            ' heading: 4183 + 4 × 18 = 4255.
            iAgingDaysAgingHeadingBasePos = 4183
            DbPrntPrm = 4255
            ' Document number fields are 21 characters: 4256 + 21 = 4277, which is the next
            ' position. NumNxtQuot 5597 + 21 = 5618 follows the same rule.
            NumNxtInv = 4256
            Unused2_dbl = 4277
            ' There are four 80-byte message slots: 4297 + 4 × 80 = 4617, which is where the
            ' dunning day counts begin.
            iDunningMsgBasePos = 4297
            ' There are four 2-byte day counts: 4617 + 4 × 2 = 4625, which is the next field.
            iDunningBasePos = 4617
            ARPrnZerBal = 4625
            ARprnNegBal = 4626
            ARPrntBal = 4627
            ARPrntInv = 4628
            ' Each amount gets 20 bytes from version 19: ARPrntMin 4629 to ARPrntOD 4649. The same
            ' pair is 12 bytes apart in versions 13 to 18 and 8 bytes apart before 13. Resizing
            ' one amount shifts every later position in that branch.
            ARPrntMin = 4629
            ARPrntOD = 4649
            ARPrntAny = 4651
            ARPrnAddr = 4652
            ARNetDays = 4653
            ARDiscWthD = 4655
            ArDiscRate = 4657
            ARCredLimit = 4677
            CustInFec = 4697
            DbPrntCod = 4698
            ARPrepaid = 4699
            ARDueDayNM = 4700
            ARDueEOMon = 4701
            DefFINacct = 4709
            ARFinChDays = 4713
            ARFinChBit = 4715
            ArFINch = 4716
            ArFINchLimit = 4736
            ArFINchInc = 4756
            ArFINchMin = 4776
            ARPrnWarn = 4796
            ArFINchWarn = 4797
            DefReserved = 4877
            ' From version 13 there are 27 tax type entries of 23 bytes each: 4886 + 27 × 23 =
            ' 5507, which is where the custom fields start.
            iItemTaxTypeBasePos = 4886
            ' There are five 18-byte custom field entries: 5507 + 5 × 18 = 5597.
            iCustFldBasePos = 5507
            NumNxtQuot = 5597
            DefSalAcct = 5618
            ' There are ten 21-character payment methods: 5622 + 10 × 21 = 5832.
            iPayMthdBasePos = 5622
            DbPrntDpm = 5832
            NumNxtSlsNo = 5853
            ArFINchSt = 5874
            Merchant_IDPos = -1
            Merchant_TIDPos = -1
            Account_NbrPos = -1
            UserIdToMerchantPos = -1
            UserPswToMerchantPos = -1
            MirchKmsKeyId = 5895
            MirchIdLen = 5899
            ' MerchantID and MerchantKey are 32-character fields, each preceded by a one-byte
            ' length. The ID length is at 5899 and the ID at 5900, and 5900 + 32 = 5932 is the key
            ' length.
            MirchKmsId = 5900
            MirchKeyLen = 5932
            MirchKmsKey = 5933
            RegDATEOPT = 5965
            DiraLstUsd = 5969
            NumNxtCCM = 5973
            NumNxtEMAInv = 5994
            NumNxtEMA = 6015
            NumNxtEMAQuote = 6036
            CreditChkSts = 6057
            CustIdDefPstR = 6061
            NumNxtPro = 6065
            ' The credit status message runs 251 characters from 6086.
            CredChkSMsg = 6086
            ' From version 13 on, AssignDepositTicketIDs and LastAccountUsed map to this same
            ' position, so writing one property changes what the other reads. Only the layouts
            ' before version 13 give the deposit-ticket flag a byte of its own.
            DirDepTick = DiraLstUsd
        ElseIf iCompanyVersion >= 19 Then
            ' This layout matches version 21 but sits 4 bytes earlier from ARAccountIndexPos on,
            ' and it has no credit status message.
            Index_field = 0
            GUID_field = 2
            DiraUpdCtr = 18
            ARAccountIndexPos = 4163
            CashAccountIndexPos = 4167
            DefDisacct = 4171
            DefTaxacct = 4175
            iAgingDaysAgingHeadingBasePos = 4179
            DbPrntPrm = 4251
            NumNxtInv = 4252
            Unused2_dbl = 4273
            iDunningMsgBasePos = 4293
            iDunningBasePos = 4613
            ARPrnZerBal = 4621
            ARprnNegBal = 4622
            ARPrntBal = 4623
            ARPrntInv = 4624
            ARPrntMin = 4625
            ARPrntOD = 4645
            ARPrntAny = 4647
            ARPrnAddr = 4648
            ARNetDays = 4649
            ARDiscWthD = 4651
            ArDiscRate = 4653
            ARCredLimit = 4673
            CustInFec = 4693
            DbPrntCod = 4694
            ARPrepaid = 4695
            ARDueDayNM = 4696
            ARDueEOMon = 4697
            DefFINacct = 4705
            ARFinChDays = 4709
            ARFinChBit = 4711
            ArFINch = 4712
            ArFINchLimit = 4732
            ArFINchInc = 4752
            ArFINchMin = 4772
            ARPrnWarn = 4792
            ArFINchWarn = 4793
            DefReserved = 4873
            iItemTaxTypeBasePos = 4882
            iCustFldBasePos = 5503
            NumNxtQuot = 5593
            DefSalAcct = 5614
            iPayMthdBasePos = 5618
            DbPrntDpm = 5828
            NumNxtSlsNo = 5849
            ArFINchSt = 5870
            Merchant_IDPos = -1
            Merchant_TIDPos = -1
            Account_NbrPos = -1
            UserIdToMerchantPos = -1
            UserPswToMerchantPos = -1
            MirchKmsKeyId = 5891
            MirchIdLen = 5895
            MirchKmsId = 5896
            MirchKeyLen = 5928
            MirchKmsKey = 5929
            RegDATEOPT = 5961
            DiraLstUsd = 5965
            NumNxtCCM = 5969
            NumNxtEMAInv = 5990
            NumNxtEMA = 6011
            NumNxtEMAQuote = 6032
            CreditChkSts = 6053
            CustIdDefPstR = 6057
            NumNxtPro = 6061
            DirDepTick = DiraLstUsd
        ElseIf iCompanyVersion >= 17 Then
            Index_field = 0
            GUID_field = 2
            DiraUpdCtr = 18
            ARAccountIndexPos = 8257
            CashAccountIndexPos = 8261
            DefDisacct = 8265
            DefTaxacct = 8269
            iAgingDaysAgingHeadingBasePos = 8273
            DbPrntPrm = 8345
            NumNxtInv = 8346
            Unused2_dbl = 8367
            iDunningMsgBasePos = 8387
            iDunningBasePos = 8707
            ARPrnZerBal = 8715
            ARprnNegBal = 8716
            ARPrntBal = 8717
            ARPrntInv = 8718
            ARPrntMin = 8719
            ARPrntOD = 8731
            ARPrntAny = 8733
            ARPrnAddr = 8734
            ARNetDays = 8735
            ARDiscWthD = 8737
            ArDiscRate = 8739
            ARCredLimit = 8751
            CustInFec = 8763
            DbPrntCod = 8764
            ARPrepaid = 8765
            ARDueDayNM = 8766
            ARDueEOMon = 8767
            DefFINacct = 8775
            ARFinChDays = 8779
            ARFinChBit = 8781
            ArFINch = 8782
            ArFINchLimit = 8794
            ArFINchInc = 8806
            ArFINchMin = 8818
            ARPrnWarn = 8830
            ArFINchWarn = 8831
            DefReserved = 8911
            iItemTaxTypeBasePos = 8920
            iCustFldBasePos = 9541
            NumNxtQuot = 9631
            DefSalAcct = 9652
            iPayMthdBasePos = 9656
            DbPrntDpm = 9866
            NumNxtSlsNo = 9887
            ArFINchSt = 9908
            ' Version 18 puts the key-id, length and key slots in the region starting at 9929,
            ' where version 17 has the five plain merchant fields. As a result, RegDATEOPT moves
            ' from 10088 to 9999.
            If iCompanyVersion >= 18 Then
                Merchant_IDPos = -1
                Merchant_TIDPos = -1
                Account_NbrPos = -1
                UserIdToMerchantPos = -1
                UserPswToMerchantPos = -1
                MirchKmsKeyId = 9929
                MirchIdLen = 9933
                MirchKmsId = 9934
                MirchKeyLen = 9966
                MirchKmsKey = 9967
                RegDATEOPT = 9999
                DiraLstUsd = 10003
                NumNxtCCM = 10007
                NumNxtEMAInv = 10028
                NumNxtEMA = 10049
                NumNxtEMAQuote = 10070
                CreditChkSts = 10091
                CustIdDefPstR = 10095
                NumNxtPro = 10099
            Else
                Merchant_IDPos = 9929
                Merchant_TIDPos = 9960
                Account_NbrPos = 9991
                UserIdToMerchantPos = 10022
                UserPswToMerchantPos = 10055
                MirchKmsKeyId = -1
                MirchIdLen = -1
                MirchKmsId = -1
                MirchKeyLen = -1
                MirchKmsKey = -1
                RegDATEOPT = 10088
                DiraLstUsd = 10092
                NumNxtCCM = 10096
                NumNxtEMAInv = 10117
                NumNxtEMA = 10138
                NumNxtEMAQuote = 10159
                CreditChkSts = 10180
                CustIdDefPstR = 10184
                NumNxtPro = 10188
            End If
            DirDepTick = DiraLstUsd
        ElseIf iCompanyVersion >= 16 Then
            Index_field = 0
            GUID_field = 2
            DiraUpdCtr = 18
            ARAccountIndexPos = 7237
            CashAccountIndexPos = 7241
            DefDisacct = 7245
            DefTaxacct = 7249
            iAgingDaysAgingHeadingBasePos = 7253
            DbPrntPrm = 7325
            NumNxtInv = 7326
            Unused2_dbl = 7347
            iDunningMsgBasePos = 7367
            iDunningBasePos = 7687
            ARPrnZerBal = 7695
            ARprnNegBal = 7696
            ARPrntBal = 7697
            ARPrntInv = 7698
            ARPrntMin = 7699
            ARPrntOD = 7711
            ARPrntAny = 7713
            ARPrnAddr = 7714
            ARNetDays = 7715
            ARDiscWthD = 7717
            ArDiscRate = 7719
            ARCredLimit = 7731
            CustInFec = 7743
            DbPrntCod = 7744
            ARPrepaid = 7745
            ARDueDayNM = 7746
            ARDueEOMon = 7747
            DefFINacct = 7755
            ARFinChDays = 7759
            ARFinChBit = 7761
            ArFINch = 7762
            ArFINchLimit = 7774
            ArFINchInc = 7786
            ArFINchMin = 7798
            ARPrnWarn = 7810
            ArFINchWarn = 7811
            DefReserved = 7891
            iItemTaxTypeBasePos = 7900
            iCustFldBasePos = 8521
            NumNxtQuot = 8611
            DefSalAcct = 8632
            iPayMthdBasePos = 8636
            DbPrntDpm = 8846
            NumNxtSlsNo = 8867
            ArFINchSt = 8888
            ' Layouts before version 17 assign no Mirch* position. MerchantKmsKeyId, MerchantID,
            ' MerchantIdLength, MerchantKey and MerchantKeyLength then use 0 or whatever an
            ' earlier Initialize left.
            Merchant_IDPos = 8909
            Merchant_TIDPos = 8940
            Account_NbrPos = 8971
            UserIdToMerchantPos = 9002
            UserPswToMerchantPos = 9035
            RegDATEOPT = 9068
            DiraLstUsd = 9072
            NumNxtCCM = 9076
            NumNxtEMAInv = 9097
            NumNxtEMA = 9118
            NumNxtEMAQuote = 9139
            CreditChkSts = 9160
            CustIdDefPstR = 9164
            NumNxtPro = 9168
            DirDepTick = DiraLstUsd
        ElseIf iCompanyVersion >= 14 Then
            Index_field = 0
            GUID_field = 2
            DiraUpdCtr = 18
            ARAccountIndexPos = 5149
            CashAccountIndexPos = 5153
            DefDisacct = 5157
            DefTaxacct = 5161
            iAgingDaysAgingHeadingBasePos = 5165
            DbPrntPrm = 5237
            NumNxtInv = 5238
            Unused2_dbl = 5259
            iDunningMsgBasePos = 5279
            iDunningBasePos = 5599
            ARPrnZerBal = 5607
            ARprnNegBal = 5608
            ARPrntBal = 5609
            ARPrntInv = 5610
            ARPrntMin = 5611
            ARPrntOD = 5623
            ARPrntAny = 5625
            ARPrnAddr = 5626
            ARNetDays = 5627
            ARDiscWthD = 5629
            ArDiscRate = 5631
            ARCredLimit = 5643
            CustInFec = 5655
            DbPrntCod = 5656
            ARPrepaid = 5657
            ARDueDayNM = 5658
            ARDueEOMon = 5659
            DefFINacct = 5667
            ARFinChDays = 5671
            ARFinChBit = 5673
            ArFINch = 5674
            ArFINchLimit = 5686
            ArFINchInc = 5698
            ArFINchMin = 5710
            ARPrnWarn = 5722
            ArFINchWarn = 5723
            DefReserved = 5803
            iItemTaxTypeBasePos = 5812
            iCustFldBasePos = 6433
            NumNxtQuot = 6523
            DefSalAcct = 6544
            iPayMthdBasePos = 6548
            DbPrntDpm = 6758
            NumNxtSlsNo = 6779
            ArFINchSt = 6800
            Merchant_IDPos = 6821
            Merchant_TIDPos = 6852
            Account_NbrPos = 6883
            UserIdToMerchantPos = 6914
            UserPswToMerchantPos = 6947
            RegDATEOPT = 6980
            DiraLstUsd = 6984
            NumNxtCCM = 6988
            NumNxtEMAInv = 7009
            NumNxtEMA = 7030
            NumNxtEMAQuote = 7051
            CreditChkSts = 7072
            CustIdDefPstR = 7076
            NumNxtPro = 7080
            DirDepTick = DiraLstUsd
        ElseIf iCompanyVersion >= 13 Then
            Index_field = 0
            ' Versions before 14 have no GUID or update counter.
            GUID_field = -1
            DiraUpdCtr = -1
            ARAccountIndexPos = 5129
            CashAccountIndexPos = 5133
            DefDisacct = 5137
            DefTaxacct = 5141
            iAgingDaysAgingHeadingBasePos = 5145
            DbPrntPrm = 5217
            NumNxtInv = 5218
            Unused2_dbl = 5239
            iDunningMsgBasePos = 5259
            iDunningBasePos = 5579
            ARPrnZerBal = 5587
            ARprnNegBal = 5588
            ARPrntBal = 5589
            ARPrntInv = 5590
            ARPrntMin = 5591
            ARPrntOD = 5603
            ARPrntAny = 5605
            ARPrnAddr = 5606
            ARNetDays = 5607
            ARDiscWthD = 5609
            ArDiscRate = 5611
            ARCredLimit = 5623
            CustInFec = 5635
            DbPrntCod = 5636
            ARPrepaid = 5637
            ARDueDayNM = 5638
            ARDueEOMon = 5639
            DefFINacct = 5647
            ARFinChDays = 5651
            ARFinChBit = 5653
            ArFINch = 5654
            ArFINchLimit = 5666
            ArFINchInc = 5678
            ArFINchMin = 5690
            ARPrnWarn = 5702
            ArFINchWarn = 5703
            DefReserved = 5783
            iItemTaxTypeBasePos = 5792
            iCustFldBasePos = 6413
            NumNxtQuot = 6503
            DefSalAcct = 6524
            iPayMthdBasePos = 6528
            DbPrntDpm = 6738
            NumNxtSlsNo = 6759
            ArFINchSt = 6780
            Merchant_IDPos = 6801
            Merchant_TIDPos = 6832
            Account_NbrPos = 6863
            UserIdToMerchantPos = 6894
            UserPswToMerchantPos = 6927
            RegDATEOPT = 6960
            DiraLstUsd = 6964
            NumNxtCCM = 6968
            NumNxtEMAInv = 6989
            NumNxtEMA = 7010
            NumNxtEMAQuote = 7031
            CreditChkSts = 7052
            CustIdDefPstR = 7056
            NumNxtPro = 7060
            DirDepTick = DiraLstUsd
        ElseIf iCompanyVersion >= 11 Then
            Index_field = 0
            GUID_field = -1
            DiraUpdCtr = -1
            ARAccountIndexPos = 2
            CashAccountIndexPos = 6
            DefDisacct = 10
            DefTaxacct = 14
            iAgingDaysAgingHeadingBasePos = 18
            DbPrntPrm = 90
            NumNxtInv = 91
            Unused2_dbl = 112
            iDunningMsgBasePos = 132
            iDunningBasePos = 452
            ARPrnZerBal = 460
            ARprnNegBal = 461
            ARPrntBal = 462
            ARPrntInv = 463
            ARPrntMin = 464
            ARPrntOD = 472
            ARPrntAny = 474
            ARPrnAddr = 475
            ARNetDays = 478
            ARDiscWthD = 480
            ArDiscRate = 482
            ARCredLimit = 490
            CustInFec = 498
            DbPrntCod = 499
            ARPrepaid = 500
            ARDueDayNM = 501
            ARDueEOMon = 502
            DefFINacct = 510
            ARFinChDays = 514
            ARFinChBit = 516
            ArFINch = 517
            ArFINchLimit = 525
            ArFINchInc = 533
            ArFINchMin = 541
            ARPrnWarn = 549
            ArFINchWarn = 550
            DefReserved = 630
            ' Before version 13 there are 26 entries: 639 + 26 × 23 = 1237, which matches
            ' iCustFldBasePos.
            iItemTaxTypeBasePos = 639
            iCustFldBasePos = 1237
            NumNxtQuot = 1327
            DefSalAcct = 1348
            iPayMthdBasePos = 1352
            DbPrntDpm = 1562
            NumNxtSlsNo = 1583
            ArFINchSt = 1604
            Merchant_IDPos = 1625
            Merchant_TIDPos = 1656
            Account_NbrPos = 1687
            UserIdToMerchantPos = 1718
            UserPswToMerchantPos = 1751
            DirDepTick = 1784
            RegDATEOPT = -1
            DiraLstUsd = -1
            NumNxtCCM = -1
            NumNxtEMAInv = -1
            NumNxtEMA = -1
            NumNxtEMAQuote = -1
            CreditChkSts = -1
            CustIdDefPstR = -1
            NumNxtPro = -1
        Else
            Index_field = 0
            GUID_field = -1
            DiraUpdCtr = -1
            ARAccountIndexPos = -1
            CashAccountIndexPos = -1
            DefDisacct = -1
            DefTaxacct = -1
            iAgingDaysAgingHeadingBasePos = 66
            DbPrntPrm = 138
            NumNxtInv = 139
            Unused2_dbl = 160
            iDunningMsgBasePos = 180
            iDunningBasePos = 500
            ARPrnZerBal = 508
            ARprnNegBal = 509
            ARPrntBal = 510
            ARPrntInv = 511
            ARPrntMin = 512
            ARPrntOD = 520
            ARPrntAny = 522
            ARPrnAddr = 523
            ARNetDays = 526
            ARDiscWthD = 528
            ArDiscRate = 530
            ARCredLimit = 538
            CustInFec = 546
            DbPrntCod = 547
            ARPrepaid = 548
            ARDueDayNM = 549
            ARDueEOMon = 550
            DefFINacct = 558
            ARFinChDays = 574
            ARFinChBit = 576
            ArFINch = 577
            ArFINchLimit = 585
            ArFINchInc = 593
            ArFINchMin = 601
            ARPrnWarn = 609
            ArFINchWarn = 610
            DefReserved = 690
            iItemTaxTypeBasePos = 699
            iCustFldBasePos = 1297
            NumNxtQuot = 1377
            DefSalAcct = 1398
            iPayMthdBasePos = 1414
            DbPrntDpm = 1624
            NumNxtSlsNo = 1645
            ArFINchSt = 1666
            Merchant_IDPos = 1687
            Merchant_TIDPos = 1718
            Account_NbrPos = 1749
            UserIdToMerchantPos = 1782
            UserPswToMerchantPos = 1815
            DirDepTick = 1848
            RegDATEOPT = -1
            DiraLstUsd = -1
            NumNxtCCM = -1
            NumNxtEMAInv = -1
            NumNxtEMA = -1
            NumNxtEMAQuote = -1
            CreditChkSts = -1
            CustIdDefPstR = -1
            NumNxtPro = -1
        End If

    End Sub

#End Region
End Class
