Option Strict Off
Option Explicit On

''' <summary>
''' ComClass exposes the public members to COM clients under fixed class, interface and event
''' identifiers, so changing these GUIDs detaches existing registrations.
''' </summary>
<Global.Microsoft.VisualBasic.ComClass("C0AA3308-BFF2-4681-B204-D4382B3370E4", "EF75562F-6B7A-443c-808B-2FB643609FDD", "F18C17B6-79E3-4890-98BB-120D0103A776")> _
Public Class DefaultVendorData

    '* VAIndex is always set to 1 when this record is constructed.
    '* Its containing record is VendorData at this object's VADRec
    Private VAIndex As Short
    ''' <summary>
    ''' Holds the Version read from the slot in Initialize. Because it is a Double, a value such as
    ''' 20.5 passes the 19 test but not the 21 test in AssignIndexes and gets the layout without
    ''' RecentMethod.
    ''' </summary>
    Private VADRec As Double

    '* Index constants for each Item
    Private iAgeByDueDate As Short
    Private iAgingDays As Short
    Private iAPAccountIndex As Short
    Private iCashAccountIndex As Short
    Private iCOD As Short
    Private iCreditLimit As Short
    Private iCustomFieldEnabled As Short
    Private iDiscountDays As Short
    Private iDiscountGLAccountIndex As Short
    Private iDiscountPercent As Short
    Private iDueAtEndOfMonth As Short
    Private iDueOnDayOfNextMonth As Short
    Private iGUID As Short
    Private iIndex As Short
    Private iInternal2 As Short
    Private iLastPONumber As Short
    Private iLastUpdateCounter As Short
    Private iNetDueDays As Short
    Private iNextCheck As Short
    Private iNextEmailPO As Short
    Private iNextTicket As Short
    Private iPrepaid As Short
    Private iPurchaseAccountIndex As Short
    Private iRecentMethod As Short
    Private iTail As Short
    Private iTailLen As Short
    Private iTERMSCHARGEINTEREST As Short
    Private iWriteCheckCashAccountIndex As Short

    ''' <summary>
    ''' Binds this object to slot pbNumber and loads the offset map for that slot's version. A
    ''' negative number returns False before Version is read, so the offsets are left as they were.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        VAIndex = pbNumber
        If VAIndex < 0 Then
            Initialize = False
            Exit Function
        End If
        ' Version has to be read before AssignIndexes, since every branch there tests VADRec.
        VADRec = BtrieveSlots(VAIndex).Version
        AssignIndexes()
        Initialize = True
    End Function

    ''' <summary>
    ''' Runs ClearRef on the slot, then writes 0 into CreditLimit and DiscountPercent through
    ''' SetDbl, so those two read back as 0 after clearing.
    ''' </summary>
    Public Function ClearRecord() As Short
        ClearRef(VAIndex)
        SetDbl(VAIndex, iCreditLimit, 0)
        SetDbl(VAIndex, iDiscountPercent, 0)
    End Function

    Public Property AgeByDueDate() As Boolean
        Get
            AgeByDueDate = GetBool(VAIndex, iAgeByDueDate)
        End Get
        Set(ByVal value As Boolean)
            SetBool(VAIndex, iAgeByDueDate, value)
        End Set
    End Property

    ''' <summary>
    ''' Four aging buckets of 18 bytes each start at iAgingDays, each a 2-byte day count followed by
    ''' a 16-character heading. Index goes through Cbound with bounds 1 and 4 before use. For bucket
    ''' 3 in the version 19+ layout the day count sits at 3827 + 2 * 18 = 3863.
    ''' </summary>
    Public Property AgingDays(ByVal Index As Short) As Short
        Get
            Dim i As Short
            i = Cbound(1, 4, Index)
            AgingDays = GetInt(VAIndex, iAgingDays + (i - 1) * 18)
        End Get
        Set(ByVal value As Short)
            Dim i As Short
            i = Cbound(1, 4, Index)
            SetInt(VAIndex, iAgingDays + (i - 1) * 18, value)
        End Set
    End Property

    Public Property AgingHeading(ByVal Index As Short) As String
        Get
            Dim i As Short
            i = Cbound(1, 4, Index)
            ' The heading follows the 2-byte day count inside the same bucket, hence the +2, so
            ' bucket 1 in the 19+ layout reads 16 characters from 3829. The four buckets end at
            ' 3827 + 72 = 3899, exactly where iAgeByDueDate begins.
            AgingHeading = GetStr(VAIndex, iAgingDays + (i - 1) * 18 + 2, 16)
        End Get
        Set(ByVal value As String)
            Dim i As Short
            i = Cbound(1, 4, Index)
            SetStr(VAIndex, iAgingDays + (i - 1) * 18 + 2, value, 16)
        End Set
    End Property

    ''' <summary>
    ''' Account indexes are 4-byte values at consecutive offsets, e.g. 3811, 3815, 3819 and 3823 in
    ''' the 19+ layout.
    ''' </summary>
    Public Property APAccountIndex() As Integer
        Get
            APAccountIndex = GetLong(VAIndex, iAPAccountIndex)
        End Get
        Set(ByVal value As Integer)
            SetLong(VAIndex, iAPAccountIndex, value)
        End Set
    End Property

    Public Property CashAccountIndex() As Integer
        Get
            CashAccountIndex = GetLong(VAIndex, iCashAccountIndex)
        End Get
        Set(ByVal value As Integer)
            SetLong(VAIndex, iCashAccountIndex, value)
        End Set
    End Property

    Public Property COD() As Boolean
        Get
            COD = GetBool(VAIndex, iCOD)
        End Get
        Set(ByVal value As Boolean)
            SetBool(VAIndex, iCOD, value)
        End Set
    End Property

    Public Property CreditLimit() As Double
        Get
            CreditLimit = GetDbl(VAIndex, iCreditLimit)
        End Get
        Set(ByVal value As Double)
            SetDbl(VAIndex, iCreditLimit, value)
        End Set
    End Property

    ''' <summary>
    ''' Five custom-field entries of 18 bytes start at iCustomFieldEnabled: a 17-character label at
    ''' +0 and the enabled flag in the last byte at +17. Entry 2 in the 19+ layout has its flag at
    ''' 4027 + 18 + 17 = 4062, and the five entries end at 4117, where iPurchaseAccountIndex begins.
    ''' </summary>
    Public Property CustomFieldEnabled(ByVal Index As Short) As Boolean
        Get
            Dim i As Short
            i = Cbound(1, 5, Index)
            CustomFieldEnabled = GetBool(VAIndex, iCustomFieldEnabled + (i - 1) * 18 + 17)
        End Get
        Set(ByVal value As Boolean)
            Dim i As Short
            i = Cbound(1, 5, Index)
            SetBool(VAIndex, iCustomFieldEnabled + (i - 1) * 18 + 17, value)
        End Set
    End Property

    Public Property CustomFieldLabel(ByVal Index As Short) As String
        Get
            Dim i As Short
            i = Cbound(1, 5, Index)
            ' The label takes the first 17 bytes of the entry, so it shares the stride with
            ' CustomFieldEnabled and stops just before the flag byte.
            CustomFieldLabel = GetStr(VAIndex, iCustomFieldEnabled + (i - 1) * 18, 17)
        End Get
        Set(ByVal value As String)
            Dim i As Short
            i = Cbound(1, 5, Index)
            SetStr(VAIndex, iCustomFieldEnabled + (i - 1) * 18, value, 17)
        End Set
    End Property

    ''' <summary>
    ''' Day counts are 2-byte values, so NetDueDays and DiscountDays sit two apart, e.g. 3941 and
    ''' 3943 in the 19+ layout.
    ''' </summary>
    Public Property DiscountDays() As Short
        Get
            DiscountDays = GetInt(VAIndex, iDiscountDays)
        End Get
        Set(ByVal value As Short)
            SetInt(VAIndex, iDiscountDays, value)
        End Set
    End Property

    Public Property DiscountGLAccountIndex() As Integer
        Get
            DiscountGLAccountIndex = GetLong(VAIndex, iDiscountGLAccountIndex)
        End Get
        Set(ByVal value As Integer)
            SetLong(VAIndex, iDiscountGLAccountIndex, value)
        End Set
    End Property

    Public Property DiscountPercent() As Double
        Get
            DiscountPercent = GetDbl(VAIndex, iDiscountPercent)
        End Get
        Set(ByVal value As Double)
            SetDbl(VAIndex, iDiscountPercent, value)
        End Set
    End Property

    Public Property DueAtEndOfMonth() As Boolean
        Get
            DueAtEndOfMonth = GetBool(VAIndex, iDueAtEndOfMonth)
        End Get
        Set(ByVal value As Boolean)
            SetBool(VAIndex, iDueAtEndOfMonth, value)
        End Set
    End Property

    Public Property DueOnDayOfNextMonth() As Boolean
        Get
            DueOnDayOfNextMonth = GetBool(VAIndex, iDueOnDayOfNextMonth)
        End Get
        Set(ByVal value As Boolean)
            SetBool(VAIndex, iDueOnDayOfNextMonth, value)
        End Set
    End Property

    ''' <summary>
    ''' Only layouts from version 14 on place GUID, at offset 2 right after the 2-byte Index. It
    ''' spans 16 bytes up to LastUpdateCounter at 18, and earlier layouts give both -1.
    ''' </summary>
    Public Property GUID() As String
        Get
            GUID = GetGUID(VAIndex, iGUID)
        End Get
        Set(ByVal value As String)
            SetGUID(VAIndex, iGUID, value)
        End Set
    End Property

    ''' <summary>
    ''' Index sits at offset 0 in every layout.
    ''' </summary>
    Public Property Index() As Short
        Get
            Index = GetInt(VAIndex, iIndex)
        End Get
        Set(ByVal value As Short)
            SetInt(VAIndex, iIndex, value)
        End Set
    End Property

    Public Property Internal2() As String
        Get
            Internal2 = GetStr(VAIndex, iInternal2, 9)
        End Get
        Set(ByVal value As String)
            SetStr(VAIndex, iInternal2, value, 9)
        End Set
    End Property

    Public Property LastPONumber() As String
        Get
            LastPONumber = GetStr(VAIndex, iLastPONumber, 21)
        End Get
        Set(ByVal value As String)
            SetStr(VAIndex, iLastPONumber, value, 21)
        End Set
    End Property

    Public Property LastUpdateCounter() As Integer
        Get
            LastUpdateCounter = GetLong(VAIndex, iLastUpdateCounter)
        End Get
        Set(ByVal value As Integer)
            SetLong(VAIndex, iLastUpdateCounter, value)
        End Set
    End Property

    Public Property NetDueDays() As Short
        Get
            NetDueDays = GetInt(VAIndex, iNetDueDays)
        End Get
        Set(ByVal value As Short)
            SetInt(VAIndex, iNetDueDays, value)
        End Set
    End Property

    Public Property NextCheck() As String
        Get
            NextCheck = GetStr(VAIndex, iNextCheck, 21)
        End Get
        Set(ByVal value As String)
            SetStr(VAIndex, iNextCheck, value, 21)
        End Set
    End Property

    Public Property NextEmailPO() As String
        Get
            NextEmailPO = GetStr(VAIndex, iNextEmailPO, 21)
        End Get
        Set(ByVal value As String)
            SetStr(VAIndex, iNextEmailPO, value, 21)
        End Set
    End Property

    ''' <summary>
    ''' LastPONumber, NextCheck, NextTicket and NextEmailPO are all 21-character strings. In the 19+
    ''' layout NextTicket at 4121 plus 21 gives 4142, the start of NextEmailPO, which in turn ends
    ''' at 4163.
    ''' </summary>
    Public Property NextTicket() As String
        Get
            NextTicket = GetStr(VAIndex, iNextTicket, 21)
        End Get
        Set(ByVal value As String)
            SetStr(VAIndex, iNextTicket, value, 21)
        End Set
    End Property

    ''' <summary>
    ''' Counts, over the five custom-field entries, those for which GetBool at the entry's starting
    ''' offset returns True. scratch starts at 0, so the result runs from 0 to 5.
    ''' </summary>
    Public ReadOnly Property NLabels() As Short
        Get
            Dim scratch As Short, j As Short
            For j = 1 To 5
                ' j steps through the entries at the same 18-byte stride the label and flag
                ' properties use.
                If GetBool(VAIndex, iCustomFieldEnabled + (j - 1) * 18) Then scratch = scratch + 1
            Next
            NLabels = scratch
        End Get
    End Property

    Public Property Prepaid() As Boolean
        Get
            Prepaid = GetBool(VAIndex, iPrepaid)
        End Get
        Set(ByVal value As Boolean)
            SetBool(VAIndex, iPrepaid, value)
        End Set
    End Property

    ''' <summary>
    ''' Only layouts of version 21 and later place RecentMethod, as a 4-byte value at 4163. Every
    ''' older version leaves its offset at -1.
    ''' </summary>
    Public Property RecentMethod() As Integer
        Get
            RecentMethod = GetLong(VAIndex, iRecentMethod)
        End Get
        Set(ByVal value As Integer)
            SetLong(VAIndex, iRecentMethod, value)
        End Set
    End Property

    Public Property PurchaseAccountIndex() As Integer
        Get
            PurchaseAccountIndex = GetLong(VAIndex, iPurchaseAccountIndex)
        End Get
        Set(ByVal value As Integer)
            SetLong(VAIndex, iPurchaseAccountIndex, value)
        End Set
    End Property
    ''' <summary>
    ''' Exposes the bytes from iTail onward one at a time with a 1-based Index. Cbound is given 1
    ''' and iTailLen as bounds, and subtracting 1 makes Index 1 read iTail itself. In the 21+ layout
    ''' Index 5 reads the byte at 4167 + 4 = 4171.
    ''' </summary>
    Public Property Tail(ByVal Index As Short) As Byte
        Get
            Dim i As Short
            '====== -1 deliberately skips off by one error
            i = Cbound(1, iTailLen, Index) - 1
            Tail = GetByte(VAIndex, iTail + i)
        End Get
        Set(ByVal value As Byte)
            Dim i As Short
            '====== -1 deliberately skips off by one error
            i = Cbound(1, iTailLen, Index) - 1
            SetByte(VAIndex, iTail + i, value)
        End Set
    End Property

    Public Property TermsChargeInterest() As Boolean
        Get
            TermsChargeInterest = GetBool(VAIndex, iTERMSCHARGEINTEREST)
        End Get
        Set(ByVal value As Boolean)
            SetBool(VAIndex, iTERMSCHARGEINTEREST, value)
        End Set
    End Property

    Public Property WriteCheckCashAccountIndex() As Integer
        Get
            WriteCheckCashAccountIndex = GetLong(VAIndex, iWriteCheckCashAccountIndex)
        End Get
        Set(ByVal value As Integer)
            SetLong(VAIndex, iWriteCheckCashAccountIndex, value)
        End Set
    End Property

    ''' <summary>
    ''' Picks one offset table by testing VADRec from the newest threshold down, so the first match
    ''' wins: 19 and up, 17, 16, 14, 13, 11, 8, then everything below 8. Within a table,
    ''' neighbouring offsets follow from field widths, e.g. PurchaseAccountIndex at 4117 plus 4
    ''' bytes gives NextTicket at 4121.
    ''' </summary>
    Private Sub AssignIndexes()
        Dim scratch As Double
        scratch = VADRec
        ' Pre-sets RecentMethod to -1 for any version under 21. Only the 21+ sub-branch below
        ' gives it a real offset.
        If scratch >= 21 Then
        Else
            iRecentMethod = -1
        End If
        If VADRec >= 19 Then
            iIndex = 0
            iGUID = 2
            iLastUpdateCounter = 18
            iAPAccountIndex = 3811
            iCashAccountIndex = 3815
            iWriteCheckCashAccountIndex = 3819
            iDiscountGLAccountIndex = 3823
            iAgingDays = 3827
            iAgeByDueDate = 3899
            iNextCheck = 3900
            iNetDueDays = 3941
            iDiscountDays = 3943
            iDiscountPercent = 3945
            iCreditLimit = 3965
            iTERMSCHARGEINTEREST = 3985
            iCOD = 3986
            iPrepaid = 3987
            iDueOnDayOfNextMonth = 3988
            iDueAtEndOfMonth = 3989
            iInternal2 = 3990
            iLastPONumber = 4006
            iCustomFieldEnabled = 4027
            iPurchaseAccountIndex = 4117
            iNextTicket = 4121
            iNextEmailPO = 4142
            ' From version 21 a 4-byte RecentMethod takes 4163, which pushes the tail start to
            ' 4167 and changes iTailLen from 3698 to 3949.
            If VADRec >= 21 Then
                iRecentMethod = 4163
                iTail = 4167
                iTailLen = 3949
            Else
                iTail = 4163
                iTailLen = 3698
            End If
        ElseIf VADRec >= 17 Then
            iIndex = 0
            iGUID = 2
            iLastUpdateCounter = 18
            iAPAccountIndex = 7921
            iCashAccountIndex = 7925
            iWriteCheckCashAccountIndex = 7929
            iDiscountGLAccountIndex = 7933
            iAgingDays = 7937
            iAgeByDueDate = 8009
            iNextCheck = 8010
            iNetDueDays = 8051
            iDiscountDays = 8053
            iDiscountPercent = 8055
            iCreditLimit = 8067
            iTERMSCHARGEINTEREST = 8079
            iCOD = 8080
            iPrepaid = 8081
            iDueOnDayOfNextMonth = 8082
            iDueAtEndOfMonth = 8083
            iInternal2 = 8091
            iLastPONumber = 8100
            iCustomFieldEnabled = 8121
            iPurchaseAccountIndex = 8211
            iNextTicket = 8215
            iNextEmailPO = 8236
            iTail = 8257
            iTailLen = 3306
        ElseIf VADRec >= 16 Then
            iIndex = 0
            iGUID = 2
            iLastUpdateCounter = 18
            iAPAccountIndex = 6901
            iCashAccountIndex = 6905
            iWriteCheckCashAccountIndex = 6909
            iDiscountGLAccountIndex = 6913
            iAgingDays = 6917
            iAgeByDueDate = 6989
            iNextCheck = 6990
            iNetDueDays = 7031
            iDiscountDays = 7033
            iDiscountPercent = 7035
            iCreditLimit = 7047
            iTERMSCHARGEINTEREST = 7059
            iCOD = 7060
            iPrepaid = 7061
            iDueOnDayOfNextMonth = 7062
            iDueAtEndOfMonth = 7063
            iInternal2 = 7071
            iLastPONumber = 7080
            iCustomFieldEnabled = 7101
            iPurchaseAccountIndex = 7191
            iNextTicket = 7195
            iNextEmailPO = 7216
            iTail = 7237
            iTailLen = 3389
        ElseIf VADRec >= 14 Then
            iIndex = 0
            iGUID = 2
            iLastUpdateCounter = 18
            iAPAccountIndex = 4813
            iCashAccountIndex = 4817
            iWriteCheckCashAccountIndex = 4821
            iDiscountGLAccountIndex = 4825
            iAgingDays = 4829
            iAgeByDueDate = 4901
            iNextCheck = 4902
            iNetDueDays = 4943
            iDiscountDays = 4945
            iDiscountPercent = 4947
            iCreditLimit = 4959
            iTERMSCHARGEINTEREST = 4971
            iCOD = 4972
            iPrepaid = 4973
            iDueOnDayOfNextMonth = 4974
            iDueAtEndOfMonth = 4975
            iInternal2 = 4983
            iLastPONumber = 4992
            iCustomFieldEnabled = 5013
            iPurchaseAccountIndex = 5103
            If VADRec >= 15 Then
                iNextTicket = 5107
                iNextEmailPO = 5128
            Else
                iNextTicket = -1
                iNextEmailPO = -1
            End If
            iTail = 5149
            iTailLen = 3389
        ElseIf VADRec >= 13 Then
            iIndex = 0
            iGUID = -1
            iLastUpdateCounter = -1
            iAPAccountIndex = 4793
            iCashAccountIndex = 4797
            iWriteCheckCashAccountIndex = 4801
            iDiscountGLAccountIndex = 4805
            iAgingDays = 4809
            iAgeByDueDate = 4881
            iNextCheck = 4882
            iNetDueDays = 4923
            iDiscountDays = 4925
            iDiscountPercent = 4927
            iCreditLimit = 4939
            iTERMSCHARGEINTEREST = 4951
            iCOD = 4952
            iPrepaid = 4953
            iDueOnDayOfNextMonth = 4954
            iDueAtEndOfMonth = 4955
            iInternal2 = 4963
            iLastPONumber = 4972
            iCustomFieldEnabled = 4993
            iPurchaseAccountIndex = 5083
            iNextTicket = -1
            iNextEmailPO = -1
            iTail = 5087
            iTailLen = 3431
        ElseIf VADRec >= 11 Then
            iIndex = 0
            iGUID = -1
            iLastUpdateCounter = -1
            iAPAccountIndex = 2
            iCashAccountIndex = 6
            iWriteCheckCashAccountIndex = 10
            iDiscountGLAccountIndex = 14
            iAgingDays = 18
            iAgeByDueDate = 90
            iNextCheck = 91
            iNetDueDays = 132
            iDiscountDays = 134
            iDiscountPercent = 136
            iCreditLimit = 144
            iTERMSCHARGEINTEREST = 152
            iCOD = 153
            iPrepaid = 154
            iDueOnDayOfNextMonth = 155
            iDueAtEndOfMonth = 156
            iInternal2 = 164
            iLastPONumber = 173
            iCustomFieldEnabled = 194
            iPurchaseAccountIndex = 284
            iNextTicket = -1
            iNextEmailPO = -1
            iTail = 288
            iTailLen = 2778
        ElseIf VADRec >= 8 Then
            iIndex = 0
            iGUID = -1
            iLastUpdateCounter = -1
            iAPAccountIndex = -1
            iCashAccountIndex = -1
            iWriteCheckCashAccountIndex = -1
            iDiscountGLAccountIndex = -1
            iAgingDays = 66
            iAgeByDueDate = 138
            iNextCheck = 139
            iNetDueDays = 180
            iDiscountDays = 182
            iDiscountPercent = 184
            iCreditLimit = 192
            iTERMSCHARGEINTEREST = -1
            iCOD = 201
            iPrepaid = 202
            iDueOnDayOfNextMonth = 203
            iDueAtEndOfMonth = 204
            iLastPONumber = 205
            iCustomFieldEnabled = 221
            iPurchaseAccountIndex = -1
            iNextTicket = -1
            iNextEmailPO = -1
            iTail = 348
            iTailLen = 4194
        Else
            iIndex = 0
            iGUID = -1
            iLastUpdateCounter = -1
            iAPAccountIndex = -1
            iCashAccountIndex = -1
            iWriteCheckCashAccountIndex = -1
            iDiscountGLAccountIndex = -1
            iAgingDays = 50
            iAgeByDueDate = 122
            iNextCheck = 123
            iNetDueDays = 166
            iDiscountDays = 168
            iDiscountPercent = 170
            iCreditLimit = 178
            iTERMSCHARGEINTEREST = -1
            iCOD = 187
            iPrepaid = 188
            iDueOnDayOfNextMonth = 189
            iDueAtEndOfMonth = 190
            iLastPONumber = 206
            iInternal2 = 212
            iCustomFieldEnabled = 227
            iPurchaseAccountIndex = -1
            iNextTicket = -1
            iNextEmailPO = -1
            iTail = 348
            iTailLen = 4194
        End If
    End Sub

End Class
