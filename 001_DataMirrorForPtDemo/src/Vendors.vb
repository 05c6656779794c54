''' <summary>
''' COM-visible wrapper around the active record of one namespace object, reaching every field
''' through version-dependent byte offsets. The three ComClass GUIDs are the class, interface and
''' event IDs; changing any of them breaks COM clients already registered against them.
''' </summary>
<ComClass("07744929-444A-4b51-9960-4018906E0FC3", "76253CF4-8BD4-456f-9EC1-84594D182CAB", "DCDEAD24-0B56-4525-B9AA-9874FACDC25B")>
Public Class Vendors

    ' The NameSpace(MHD) Object that this object is
    ' being used to process.

    Private miNamespaceObject As Short

    ' Object Members
    Private mdVersion As Double

    ' Field locations
    Private MHDB_IDXACCTNUM As Short
    Private MHDB_IDXCODTERMS As Short
    Private MHDB_IDXCONTACT As Short
    Private MHDB_IDXCREDLIMIT As Short
    Private MHDB_IDXCURRBAL As Short
    Private MHDB_CUSTOMFIELDCOUNTER As Short
    Private MHDB_IDXDEFAULTCASHACCT As Short
    Private MHDB_IDXDEFAULTPAYMETHOD As Short
    Private MHDB_IDXDISCOUNTDAYS As Short
    Private MHDB_IDXDISCOUNTPERCENT As Short
    Private MHDB_IDXENDMONTH As Short
    Private MHDB_IDXDUENEXTMONTH As Short
    Private MHDB_IDXEMAIL As Short
    Private MHDB_DEFAULTVENDORADDY As Short
    Private MHDB_IDXFAX As Short
    Private MHDB_IDXFORMDELIVERY As Short
    Private MHDB_IDXFORMDELIVERY2 As Short
    Private MHDB_IDXI As Short
    Private MHDB_IDXINACTIVE As Short
    Private MHDB_IDXINVAMTAMT As Short
    Private MHDB_IDXINVAMTDATE As Short
    Private MHDB_IDXLASTPAYAMT As Short
    Private MHDB_IDXLASTPAYDATE As Short
    Private MHDB_UPDATECOUNTER As Short
    Private MHDB_LASTSAVEDAT As Short
    Private MHDB_IDXNETDUEDAYS As Short
    Private MHDB_IDXNOTES As Short
    Private MHDB_LISTPAYMENTADDY As Short
    Private MHDB_TEMPLINK As Short
    Private MHDB_LISTPURCHASEORDERADDY As Short
    Private MHDB_IDXPREPAIDTERMS As Short
    Private MHDB_IDXPURCHACCT As Short
    Private MHDB_IDXPURCHACCTNUM As Short
    Private MHDB_FIRSTYRECNUM As Short
    Private MHDB_LISTSHIPTOADDY As Short
    Private MHDB_IDXSHIPVIA As Short
    Private MHDB_IDXSHIPVIAREFNO As Short
    Private MHDB_IDXTAXID As Short
    Private MHDB_IDXPHONE1 As Short
    Private MHDB_IDXURL As Short
    Private MHDB_IDXTYPE1099 As Short
    Private MHDB_IDXUSEPAYDEFAULTS As Short
    Private MHDB_IDXSTDTERMS As Short
    Private MHDB_IDXC As Short
    Private MHDB_IDXV As Short
    Private MHDB_IDXNEXTACCTNUM As Short
    Private MHDB_IDXN As Short
    Private MHDB_IDXSINCEDATE As Short
    Private MHDB_IDXTAB As Short
    Private MHDB_USEBILLPAY As Short
    Private MHDB_MESSAGEMEMO As Short
    ''' <summary>
    ''' Not offsets. PERIODWIDTH is the byte stride between period slots and NAMELENGTH is the
    ''' VendorName length; both are set with the offsets.
    ''' </summary>
    Private MHDB_PERIODWIDTH As Short
    Private MHDB_NAMELENGTH As Short

    ''' <summary>
    ''' COM creation needs a public parameterless constructor. The object is not usable until
    ''' Initialize returns True.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Sets every offset from mdVersion. The branches run from newest to oldest, so a version falls
    ''' into exactly one layout. Per the note below, -1 marks a field the layout does not have. The
    ''' period width and name length are set after the layout chain, on their own version
    ''' thresholds.
    ''' </summary>
    Private Sub GetFieldLocations()

        ' All field index values must be set for prior versions
        ' in case your software is interacting with older databases.
        ' Discontinued fields should be set to -1

        MHDB_IDXNOTES = -1
        MHDB_IDXUSEPAYDEFAULTS = -1
        MHDB_IDXDEFAULTPAYMETHOD = -1
        MHDB_IDXDEFAULTCASHACCT = -1
        MHDB_LASTSAVEDAT = -1

        If (mdVersion >= 21) Then

            ' Offsets must match the stored layout byte for byte, and the widths the accessors
            ' pass account for each gap. For example: VendorType 77 + 9 = Contact 86; Telephone2
            ' 2222 + 21 = ShipVia 2243; + 21 = AccountNumber 2264; + 26 = VendorIndex 2290; + 4 =
            ' Email 2294; + 65 = Web 2359; + 256 = 2615. Money fields span 20 bytes:
            ' DiscountPercent 1964, CreditLimit 1984, CODTerms 2004.
            MHDB_IDXV = 0
            MHDB_IDXI = 21
            MHDB_IDXN = 37
            MHDB_IDXC = -1
            MHDB_IDXTAB = 77
            MHDB_IDXCONTACT = 86
            MHDB_IDXPHONE1 = 107
            MHDB_IDXFAX = 128
            MHDB_IDXTAXID = 149
            MHDB_IDXSTDTERMS = 192
            MHDB_IDXPURCHACCT = -1
            MHDB_IDXPURCHACCTNUM = 193
            MHDB_IDXCURRBAL = 206
            MHDB_IDXSINCEDATE = 226
            MHDB_FIRSTYRECNUM = 230
            MHDB_TEMPLINK = 1070
            MHDB_IDXTYPE1099 = 1910
            MHDB_IDXINVAMTDATE = 1912
            MHDB_IDXINVAMTAMT = 1916
            MHDB_IDXLASTPAYDATE = 1936
            MHDB_IDXLASTPAYAMT = 1940
            MHDB_IDXNETDUEDAYS = 1960
            MHDB_IDXDISCOUNTDAYS = 1962
            MHDB_IDXDISCOUNTPERCENT = 1964
            MHDB_IDXCREDLIMIT = 1984
            MHDB_IDXCODTERMS = 2004
            MHDB_IDXPREPAIDTERMS = 2005
            MHDB_IDXDUENEXTMONTH = 2006
            MHDB_IDXENDMONTH = 2007
            MHDB_IDXINACTIVE = 2016
            MHDB_CUSTOMFIELDCOUNTER = 2017
            MHDB_IDXURL = 2222
            MHDB_IDXSHIPVIA = 2243
            MHDB_IDXSHIPVIAREFNO = -1
            MHDB_IDXACCTNUM = 2264
            MHDB_IDXNEXTACCTNUM = 2290
            MHDB_IDXEMAIL = 2294
            MHDB_MESSAGEMEMO = 2359
            MHDB_DEFAULTVENDORADDY = 2615
            MHDB_IDXFORMDELIVERY = 2619
            MHDB_IDXFORMDELIVERY2 = 2623
            MHDB_LISTSHIPTOADDY = 2627
            MHDB_LISTPURCHASEORDERADDY = 2631
            MHDB_LISTPAYMENTADDY = 2635
            MHDB_USEBILLPAY = 2639

            If (mdVersion >= 21) Then
                ' The three Long payment-default fields fill 2640 to 2651. That is why the update
                ' counter is at 2652 here, rather than at 2640 as in the 19–20 layout.
                MHDB_IDXUSEPAYDEFAULTS = 2640
                MHDB_IDXDEFAULTPAYMETHOD = 2644
                MHDB_IDXDEFAULTCASHACCT = 2648
                MHDB_UPDATECOUNTER = 2652
            Else
                MHDB_IDXUSEPAYDEFAULTS = -1
                MHDB_IDXDEFAULTPAYMETHOD = -1
                MHDB_IDXDEFAULTCASHACCT = -1
                MHDB_UPDATECOUNTER = 2640
            End If

            ' LastSavedAt follows the 4-byte update counter: 2652 + 4 = 2656. Below 24.2 the field
            ' is not there and is set to -1.
            If (mdVersion >= 24.2) Then
                MHDB_LASTSAVEDAT = 2656
            Else
                MHDB_LASTSAVEDAT = -1
            End If

            ' From version 26 a 256-byte Notes field sits at 2652, where the update counter used
            ' to be. The counter moves to 2652 + 256 = 2908 and LastSavedAt to 2908 + 4 = 2912.
            ' This block must stay after the assignments above, because it overwrites them.
            If (mdVersion >= 26) Then
                MHDB_IDXNOTES = 2652
                MHDB_UPDATECOUNTER = 2908
                MHDB_LASTSAVEDAT = 2912
            End If

        ElseIf (mdVersion >= 19) Then

            ' The 19–20 layout matches the 21+ layout up to MHDB_USEBILLPAY at 2639. It has no
            ' payment-default fields, so the update counter sits right after that, at 2640.
            MHDB_IDXV = 0
            MHDB_IDXI = 21
            MHDB_IDXN = 37
            MHDB_IDXC = -1
            MHDB_IDXTAB = 77
            MHDB_IDXCONTACT = 86
            MHDB_IDXPHONE1 = 107
            MHDB_IDXFAX = 128
            MHDB_IDXTAXID = 149
            MHDB_IDXSTDTERMS = 192
            MHDB_IDXPURCHACCT = -1
            MHDB_IDXPURCHACCTNUM = 193
            MHDB_IDXCURRBAL = 206
            MHDB_IDXSINCEDATE = 226
            MHDB_FIRSTYRECNUM = 230
            MHDB_TEMPLINK = 1070
            MHDB_IDXTYPE1099 = 1910
            MHDB_IDXINVAMTDATE = 1912
            MHDB_IDXINVAMTAMT = 1916
            MHDB_IDXLASTPAYDATE = 1936
            MHDB_IDXLASTPAYAMT = 1940
            MHDB_IDXNETDUEDAYS = 1960
            MHDB_IDXDISCOUNTDAYS = 1962
            MHDB_IDXDISCOUNTPERCENT = 1964
            MHDB_IDXCREDLIMIT = 1984
            MHDB_IDXCODTERMS = 2004
            MHDB_IDXPREPAIDTERMS = 2005
            MHDB_IDXDUENEXTMONTH = 2006
            MHDB_IDXENDMONTH = 2007
            MHDB_IDXINACTIVE = 2016
            MHDB_CUSTOMFIELDCOUNTER = 2017
            MHDB_IDXURL = 2222
            MHDB_IDXSHIPVIA = 2243
            MHDB_IDXSHIPVIAREFNO = -1
            MHDB_IDXACCTNUM = 2264
            MHDB_IDXNEXTACCTNUM = 2290
            MHDB_IDXEMAIL = 2294
            MHDB_MESSAGEMEMO = 2359
            MHDB_DEFAULTVENDORADDY = 2615
            MHDB_IDXFORMDELIVERY = 2619
            MHDB_IDXFORMDELIVERY2 = 2623
            MHDB_LISTSHIPTOADDY = 2627
            MHDB_LISTPURCHASEORDERADDY = 2631
            MHDB_LISTPAYMENTADDY = 2635
            MHDB_USEBILLPAY = 2639

            MHDB_UPDATECOUNTER = 2640

        ElseIf (mdVersion >= 13) Then

            ' Shares offsets with 19+ up to CURRBAL at 206. From IDXSINCEDATE on, everything sits
            ' lower because money values are 12 bytes here instead of 20: 226 − 8 = 218.
            MHDB_IDXV = 0
            MHDB_IDXI = 21
            MHDB_IDXN = 37
            MHDB_IDXC = -1
            MHDB_IDXTAB = 77
            MHDB_IDXCONTACT = 86
            MHDB_IDXPHONE1 = 107
            MHDB_IDXFAX = 128
            MHDB_IDXTAXID = 149
            MHDB_IDXSTDTERMS = 192
            MHDB_IDXPURCHACCT = -1
            MHDB_IDXPURCHACCTNUM = 193
            MHDB_IDXCURRBAL = 206
            MHDB_IDXSINCEDATE = 218
            MHDB_FIRSTYRECNUM = 222
            MHDB_TEMPLINK = 726
            MHDB_IDXTYPE1099 = 1230
            MHDB_IDXINVAMTDATE = 1232
            MHDB_IDXINVAMTAMT = 1236
            MHDB_IDXLASTPAYDATE = 1248
            MHDB_IDXLASTPAYAMT = 1252
            MHDB_IDXNETDUEDAYS = 1264
            MHDB_IDXDISCOUNTDAYS = 1266
            MHDB_IDXDISCOUNTPERCENT = 1268
            MHDB_IDXCREDLIMIT = 1280
            MHDB_IDXCODTERMS = 1293
            MHDB_IDXPREPAIDTERMS = 1294
            MHDB_IDXDUENEXTMONTH = 1295
            MHDB_IDXENDMONTH = 1296
            MHDB_IDXINACTIVE = 1304
            MHDB_CUSTOMFIELDCOUNTER = 1305
            MHDB_IDXURL = 1510
            MHDB_IDXSHIPVIA = 1531
            MHDB_IDXSHIPVIAREFNO = -1
            MHDB_IDXACCTNUM = 1552
            MHDB_IDXNEXTACCTNUM = 1578
            MHDB_IDXEMAIL = 1582
            MHDB_MESSAGEMEMO = 1647
            MHDB_DEFAULTVENDORADDY = 1903
            MHDB_IDXFORMDELIVERY = 1907
            MHDB_IDXFORMDELIVERY2 = 1911
            MHDB_LISTSHIPTOADDY = 1915
            MHDB_LISTPURCHASEORDERADDY = 1919
            MHDB_LISTPAYMENTADDY = 1923
            MHDB_USEBILLPAY = 1927

            MHDB_UPDATECOUNTER = 1928

        ElseIf (mdVersion >= 11) Then

            ' For 11 and 12, VendorType is at 192 and the purchase account Long is at 463. The
            ' ship-via link is the small int at 1445 and ShipVia text is -1.
            MHDB_IDXV = 0
            MHDB_IDXI = 21
            MHDB_IDXN = 37
            MHDB_IDXC = 37
            MHDB_IDXTAB = 192
            MHDB_IDXCONTACT = 201
            MHDB_IDXPHONE1 = 222
            MHDB_IDXFAX = 243
            MHDB_IDXTAXID = 264
            MHDB_IDXSTDTERMS = 307
            MHDB_IDXPURCHACCT = -1
            MHDB_IDXPURCHACCTNUM = 463
            MHDB_IDXCURRBAL = 476
            MHDB_IDXSINCEDATE = 484
            MHDB_FIRSTYRECNUM = 488
            MHDB_TEMPLINK = 824
            MHDB_IDXTYPE1099 = 1160
            MHDB_IDXINVAMTDATE = 1162
            MHDB_IDXINVAMTAMT = 1166
            MHDB_IDXLASTPAYDATE = 1174
            MHDB_IDXLASTPAYAMT = 1178
            MHDB_IDXNETDUEDAYS = 1186
            MHDB_IDXDISCOUNTDAYS = 1188
            MHDB_IDXDISCOUNTPERCENT = 1190
            MHDB_IDXCREDLIMIT = 1198
            MHDB_IDXCODTERMS = 1207
            MHDB_IDXPREPAIDTERMS = 1208
            MHDB_IDXDUENEXTMONTH = 1209
            MHDB_IDXENDMONTH = 1210
            MHDB_IDXINACTIVE = 1218
            MHDB_CUSTOMFIELDCOUNTER = 1219
            MHDB_IDXURL = 1424
            MHDB_IDXSHIPVIA = -1
            MHDB_IDXSHIPVIAREFNO = 1445
            MHDB_IDXACCTNUM = 1451
            MHDB_IDXNEXTACCTNUM = 1477
            MHDB_IDXEMAIL = 1481
            MHDB_MESSAGEMEMO = 1546
            MHDB_DEFAULTVENDORADDY = 1802
            MHDB_IDXFORMDELIVERY = 1806
            MHDB_IDXFORMDELIVERY2 = -1
            MHDB_LISTSHIPTOADDY = -1
            MHDB_LISTPURCHASEORDERADDY = -1
            MHDB_LISTPAYMENTADDY = -1
            MHDB_USEBILLPAY = -1

            MHDB_UPDATECOUNTER = -1

        ElseIf (mdVersion >= 9) Then

            ' For 9 and 10 the GUID field is at 1798, after the other fields. The purchase account
            ' is the 16-byte text at 292, and the Long index is -1.
            MHDB_IDXV = 0
            MHDB_IDXI = 1798
            MHDB_IDXN = 21
            MHDB_IDXC = 21
            MHDB_IDXTAB = 176
            MHDB_IDXCONTACT = 185
            MHDB_IDXPHONE1 = 206
            MHDB_IDXFAX = 227
            MHDB_IDXTAXID = 248
            MHDB_IDXSTDTERMS = 291
            MHDB_IDXPURCHACCT = 292
            MHDB_IDXPURCHACCTNUM = -1
            MHDB_IDXCURRBAL = 472
            MHDB_IDXSINCEDATE = 480
            MHDB_FIRSTYRECNUM = 484
            MHDB_TEMPLINK = 820
            MHDB_IDXTYPE1099 = 1156
            MHDB_IDXINVAMTDATE = 1158
            MHDB_IDXINVAMTAMT = 1162
            MHDB_IDXLASTPAYDATE = 1170
            MHDB_IDXLASTPAYAMT = 1174
            MHDB_IDXNETDUEDAYS = 1182
            MHDB_IDXDISCOUNTDAYS = 1184
            MHDB_IDXDISCOUNTPERCENT = 1186
            MHDB_IDXCREDLIMIT = 1194
            MHDB_IDXCODTERMS = 1203
            MHDB_IDXPREPAIDTERMS = 1204
            MHDB_IDXDUENEXTMONTH = 1205
            MHDB_IDXENDMONTH = 1206
            MHDB_IDXINACTIVE = 1214
            MHDB_CUSTOMFIELDCOUNTER = 1215
            MHDB_IDXURL = 1420
            MHDB_IDXSHIPVIA = -1
            MHDB_IDXSHIPVIAREFNO = 1441
            MHDB_IDXACCTNUM = 1447
            MHDB_IDXNEXTACCTNUM = 1473
            MHDB_IDXEMAIL = 1477
            MHDB_MESSAGEMEMO = 1542
            MHDB_DEFAULTVENDORADDY = -1
            MHDB_IDXFORMDELIVERY = -1
            MHDB_IDXFORMDELIVERY2 = -1
            MHDB_LISTSHIPTOADDY = -1
            MHDB_LISTPURCHASEORDERADDY = -1
            MHDB_LISTPAYMENTADDY = -1
            MHDB_USEBILLPAY = -1

            MHDB_UPDATECOUNTER = -1

        Else

            ' Below 9 there is no GUID field (IDXI is -1), and the name, 31 bytes here, starts at
            ' 21.
            MHDB_IDXV = 0
            MHDB_IDXI = -1
            MHDB_IDXN = 21
            MHDB_IDXC = 21
            MHDB_IDXTAB = 167
            MHDB_IDXCONTACT = 176
            MHDB_IDXPHONE1 = 197
            MHDB_IDXFAX = 218
            MHDB_IDXTAXID = 239
            MHDB_IDXSTDTERMS = 282
            MHDB_IDXPURCHACCT = 429
            MHDB_IDXPURCHACCTNUM = -1
            MHDB_IDXCURRBAL = 454
            MHDB_IDXSINCEDATE = 462
            MHDB_FIRSTYRECNUM = 466
            MHDB_TEMPLINK = 802
            MHDB_IDXTYPE1099 = 1138
            MHDB_IDXINVAMTDATE = 1140
            MHDB_IDXINVAMTAMT = 1144
            MHDB_IDXLASTPAYDATE = 1152
            MHDB_IDXLASTPAYAMT = 1156
            MHDB_IDXNETDUEDAYS = 1164
            MHDB_IDXDISCOUNTDAYS = 1166
            MHDB_IDXDISCOUNTPERCENT = 1168
            MHDB_IDXCREDLIMIT = 1176
            MHDB_IDXCODTERMS = 1185
            MHDB_IDXPREPAIDTERMS = 1186
            MHDB_IDXDUENEXTMONTH = 1187
            MHDB_IDXENDMONTH = 1188
            MHDB_IDXINACTIVE = 1196
            MHDB_CUSTOMFIELDCOUNTER = 1197
            MHDB_IDXURL = 1402
            MHDB_IDXSHIPVIA = -1
            MHDB_IDXSHIPVIAREFNO = 1423
            MHDB_IDXACCTNUM = 1429
            MHDB_IDXNEXTACCTNUM = 1455
            MHDB_IDXEMAIL = 1459
            MHDB_MESSAGEMEMO = 1524
            MHDB_DEFAULTVENDORADDY = -1
            MHDB_IDXFORMDELIVERY = -1
            MHDB_IDXFORMDELIVERY2 = -1
            MHDB_LISTSHIPTOADDY = -1
            MHDB_LISTPURCHASEORDERADDY = -1
            MHDB_LISTPAYMENTADDY = -1
            MHDB_USEBILLPAY = -1

            MHDB_UPDATECOUNTER = -1

        End If

        ' Each period slot is as wide as one money value in that layout: 20 bytes from version 19,
        ' 12 from 13, and 8 before that. Purchases and Payments are two back-to-back runs of 42
        ' slots, and the offsets agree with this. From 19, FIRSTYRECNUM 230 + 42 × 20 = 1070 =
        ' TEMPLINK, and 1070 + 840 = 1910 = IDXTYPE1099. From 13, 222 + 42 × 12 = 726 and 726 +
        ' 504 = 1230. From 11, 488 + 42 × 8 = 824 and 824 + 336 = 1160.
        If (mdVersion >= 19) Then
            MHDB_PERIODWIDTH = 20
        ElseIf (mdVersion >= 13) Then
            MHDB_PERIODWIDTH = 12
        Else
            MHDB_PERIODWIDTH = 8
        End If

        ' From version 9 the name is 40 bytes. In the 13+ layouts, 37 + 40 = 77, the VendorType
        ' offset.
        If (mdVersion >= 9) Then
            MHDB_NAMELENGTH = 40
        Else
            MHDB_NAMELENGTH = 31
        End If

    End Sub

    ' Methods

    ''' <summary>
    ''' Initializes the object.
    ''' </summary>
    ''' <param name="pbNumber">Index of the namespace object.</param>
    ''' <returns>True if initialized.</returns>
    Public Function Initialize(pbNumber As Short) As Boolean
        miNamespaceObject = pbNumber

        ' A negative index returns False before the slot table is touched, and every offset stays 0.
        ' Until Initialize returns True, all properties use offset 0 and the period width is 0, so
        ' every Payments and Purchases slot maps to the same address.
        If miNamespaceObject < 0 Then
            Return False
        End If

        ' The version is read once, here. Offsets are not recomputed if the session's version
        ' changes later; another Initialize call is needed to pick up a different layout.
        mdVersion = BtrieveSlots(miNamespaceObject).Version

        ' GetFieldLocations branches on mdVersion, so the version must be stored first.
        GetFieldLocations()

        Return True
    End Function

    ''' <summary>
    ''' Clears the Active Database Record.
    ''' </summary>
    ''' <returns>
    '''0 - Success;
    ''' </returns>
    Public Function ClearRecord() As Short

        MHDBClearRecord(miNamespaceObject)

        ' Set money fields to zero by default

        MHDBPutMoney(miNamespaceObject, MHDB_IDXCREDLIMIT, 0)
        MHDBPutMoney(miNamespaceObject, MHDB_IDXCURRBAL, 0)
        MHDBPutMoney(miNamespaceObject, MHDB_IDXDISCOUNTPERCENT, 0)

        MHDBPutMoney(miNamespaceObject, MHDB_IDXINVAMTAMT, 0)
        MHDBPutMoney(miNamespaceObject, MHDB_IDXLASTPAYAMT, 0)


        Dim ii As Short

        ' Zeroes the same 42 Payments slots and 42 Purchases slots the indexed properties expose.
        ' Needs a non-zero period width from GetFieldLocations; with width 0, all 84 writes hit
        ' one offset. The largest offset reached is 1890, well inside Short.
        For ii = 0 To 41
            MHDBPutMoney(miNamespaceObject, CShort(MHDB_TEMPLINK + (ii * MHDB_PERIODWIDTH)), 0)
            MHDBPutMoney(miNamespaceObject, CShort(MHDB_FIRSTYRECNUM + (ii * MHDB_PERIODWIDTH)), 0)
        Next

        ' Always returns 0; nothing from the MHDB calls is turned into another code here.
        Return 0

    End Function

    ' Properties

    ''' <summary>
    ''' Vendor's Account Number.
    ''' </summary>
    ''' <value>Vendor's account number.</value>
    ''' <returns>Vendor's account number.</returns>
    Public Property AccountNumber() As String
        Get
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXACCTNUM, 26)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXACCTNUM, value, 26)
        End Set
    End Property

    ''' <summary>
    ''' Cash on Delivery Terms.
    ''' </summary>
    ''' <value>Set to True if Cash on Delivery Terms.</value>
    ''' <returns>True if Cash on Delivery Terms.</returns>
    Public Property CODTerms() As Boolean
        Get
            Return CBool(MHDBGetBoolean(miNamespaceObject, MHDB_IDXCODTERMS))
        End Get
        Set(value As Boolean)
            MHDBPutBoolean(miNamespaceObject, MHDB_IDXCODTERMS, value)
        End Set
    End Property

    ''' <summary>
    ''' Vendor's Contact.
    ''' </summary>
    ''' <value>Vendor's Contact.</value>
    ''' <returns>Vendor's Contact.</returns>
    Public Property Contact() As String
        Get
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXCONTACT, 21)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXCONTACT, value, 21)
        End Set
    End Property

    ''' <summary>
    ''' Vendor's Credit Limit.
    ''' </summary>
    ''' <value>Vendor's Credit Limit.</value>
    ''' <returns>Vendor's Credit Limit.</returns>
    Public Property CreditLimit() As Double
        Get
            Return MHDBGetMoney(miNamespaceObject, MHDB_IDXCREDLIMIT)
        End Get
        Set(value As Double)
            MHDBPutMoney(miNamespaceObject, MHDB_IDXCREDLIMIT, value)
        End Set
    End Property

    ''' <summary>
    ''' Vendor's Current Balance.
    ''' </summary>
    ''' <value>Vendor's Current Balance.</value>
    ''' <returns>Vendor's Current Balance.</returns>
    Public Property CurrentBalance() As Double
        Get
            Return MHDBGetMoney(miNamespaceObject, MHDB_IDXCURRBAL)
        End Get
        Set(value As Double)
            MHDBPutMoney(miNamespaceObject, MHDB_IDXCURRBAL, value)
        End Set
    End Property

    ''' <summary>
    ''' Vendor's Custom Fields.
    ''' </summary>
    ''' <value>Vendor's Custom Fields</value>
    ''' <returns>Vendor's Custom Fields.</returns>
    Public Property CustomField(Index As Short) As String
        Get
            ' Custom fields are numbered 1 to 5 for callers, and subtracting 1 gives a zero-based
            ' slot. Each slot is 41 bytes, so the five end exactly at Telephone2's offset: 2017 +
            ' 5 × 41 = 2222 from version 19, and 1305 + 205 = 1510 for 13 to 18.
            Dim mi As Short = CShort(MHDBValidateIndex(1, 5, Index) - 1)

            Return MHDBGetAlpha(miNamespaceObject, CShort(MHDB_CUSTOMFIELDCOUNTER + (mi * 41)), 41)
        End Get
        Set(value As String)
            ' Same 1-to-5 mapping and 41-byte stride as the getter; keep the two in step.
            Dim mi As Short = CShort(MHDBValidateIndex(1, 5, Index) - 1)

            MHDBPutAlpha(miNamespaceObject, CShort(MHDB_CUSTOMFIELDCOUNTER + (mi * 41)), value, 41)
        End Set
    End Property

    ''' <summary>
    ''' Default Cash Account.
    ''' </summary>
    ''' <value>Link to an Index Record in the Assets Namespace</value>
    ''' <returns>Link to an Index Record in the Assets Namespace</returns>
    Public Property DefaultCashAcctRecNum() As Integer
        Get
            Return MHDBGetLong(miNamespaceObject, MHDB_IDXDEFAULTCASHACCT)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_IDXDEFAULTCASHACCT, value)
        End Set
    End Property

    ''' <summary>
    ''' Default Cash Payment Method.
    ''' </summary>
    ''' <value>Default Cash Payment Method</value>
    ''' <returns>Default Cash Payment Method</returns>
    Public Property DefaultPaymentMethod() As Integer
        Get
            Return MHDBGetLong(miNamespaceObject, MHDB_IDXDEFAULTPAYMETHOD)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_IDXDEFAULTPAYMETHOD, value)
        End Set
    End Property

    ''' <summary>
    '''  Discount Days.
    ''' </summary>
    ''' <value>Discount Days</value>
    ''' <returns>Discount Days</returns>
    Public Property DiscountDays() As Short
        Get
            Return MHDBGetSmallInt(miNamespaceObject, MHDB_IDXDISCOUNTDAYS)
        End Get
        Set(value As Short)
            MHDBPutSmallInt(miNamespaceObject, MHDB_IDXDISCOUNTDAYS, value)
        End Set
    End Property

    ''' <summary>
    ''' Discount Percent.
    ''' </summary>
    ''' <value>Discount Percent</value>
    ''' <returns>Discount Percent</returns>
    Public Property DiscountPercent() As Double
        Get
            Return MHDBGetMoney(miNamespaceObject, MHDB_IDXDISCOUNTPERCENT)
        End Get
        Set(value As Double)
            MHDBPutMoney(miNamespaceObject, MHDB_IDXDISCOUNTPERCENT, value)
        End Set
    End Property

    ''' <summary>
    ''' Due at End of Month.
    ''' </summary>
    ''' <value>TRUE if Due at End of Month</value>
    ''' <returns>TRUE if Due at End of Month</returns>
    Public Property DueAtEndOfMonth() As Boolean
        Get
            Return CBool(MHDBGetBoolean(miNamespaceObject, MHDB_IDXENDMONTH))
        End Get
        Set(value As Boolean)
            MHDBPutBoolean(miNamespaceObject, MHDB_IDXENDMONTH, value)
        End Set
    End Property

    ''' <summary>
    ''' Due on Day of Next Month.
    ''' </summary>
    ''' <value>TRUE if Due on Day of Next Month</value>
    ''' <returns>TRUE if Due on Day of Next Month</returns>
    Public Property DueOnDayOfNextMonth() As Boolean
        Get
            Return CBool(MHDBGetBoolean(miNamespaceObject, MHDB_IDXDUENEXTMONTH))
        End Get
        Set(value As Boolean)
            MHDBPutBoolean(miNamespaceObject, MHDB_IDXDUENEXTMONTH, value)
        End Set
    End Property

    ''' <summary>
    ''' Vendor's Email Address.
    ''' </summary>
    ''' <value>Vendor's Email Address</value>
    ''' <returns>Vendor's Email Address</returns>
    Public Property Email() As String
        Get
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXEMAIL, 65)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXEMAIL, value, 65)
        End Set
    End Property

    ''' <summary>
    ''' Long at MHDB_DEFAULTVENDORADDY; the offset is -1 below version 11.
    ''' </summary>
    Public Property EmployeeIndex() As Integer
        Get
            Return MHDBGetLong(miNamespaceObject, MHDB_DEFAULTVENDORADDY)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_DEFAULTVENDORADDY, value)
        End Set
    End Property

    ''' <summary>
    '''  Vendor's Fax.
    '''  
    ''' </summary>
    ''' <value> Vendor's Fax.</value>
    ''' <returns> Vendor's Fax.</returns>
    Public Property Fax() As String
        Get
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXFAX, 21)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXFAX, value, 21)
        End Set
    End Property

    ''' <summary>
    '''  Forms Delivery Flags.
    ''' </summary>
    ''' <value>Forms Delivery Flags.</value>
    ''' <returns>Forms Delivery Flags.</returns>
    Public Property FormsDeliveryFlags() As Integer
        Get
            Return MHDBGetLong(miNamespaceObject, MHDB_IDXFORMDELIVERY)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_IDXFORMDELIVERY, value)
        End Set
    End Property

    ''' <summary>
    '''  Forms Delivery Flags 2.
    ''' </summary>
    ''' <value>Forms Delivery Flags 2.</value>
    ''' <returns>Forms Delivery Flags 2.</returns>
    Public Property FormsDeliveryFlags2() As Integer
        Get
            Return MHDBGetLong(miNamespaceObject, MHDB_IDXFORMDELIVERY2)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_IDXFORMDELIVERY2, value)
        End Set
    End Property

    ''' <summary>
    '''  Unique GUID string.
    ''' </summary>
    ''' <value>Unique GUID string.</value>
    ''' <returns>Unique GUID string.</returns>
    Public Property GUID() As String
        Get
            ' Read with MHDBGetText, which takes no length. The offset is 21 from version 11, 1798
            ' for 9 and 10, and -1 below 9.
            Return MHDBGetText(miNamespaceObject, MHDB_IDXI)
        End Get
        Set(value As String)
            MHDBPutText(miNamespaceObject, MHDB_IDXI, value)
        End Set
    End Property

    ''' <summary>
    ''' Inactive.
    ''' </summary>
    ''' <value> TRUE if Inactive.</value>
    ''' <returns> TRUE if Inactive.</returns>
    Public Property Inactive() As Boolean
        Get
            Return CBool(MHDBGetBoolean(miNamespaceObject, MHDB_IDXINACTIVE))
        End Get
        Set(value As Boolean)
            MHDBPutBoolean(miNamespaceObject, MHDB_IDXINACTIVE, value)
        End Set
    End Property

    ''' <summary>
    ''' Last Invoice Amount.
    ''' </summary>
    ''' <value>Last Invoice Amount.</value>
    ''' <returns>Last Invoice Amount.</returns>
    Public Property LastInvoiceAmount() As Double
        Get
            Return MHDBGetMoney(miNamespaceObject, MHDB_IDXINVAMTAMT)
        End Get
        Set(value As Double)
            MHDBPutMoney(miNamespaceObject, MHDB_IDXINVAMTAMT, value)
        End Set
    End Property

    ''' <summary>
    ''' Last Invoice Date.
    ''' </summary>
    ''' <value>Last Invoice Date.</value>
    ''' <returns>Last Invoice Date.</returns>
    Public Property LastInvoiceDate() As Date
        Get
            Return MHDBGetDate(miNamespaceObject, MHDB_IDXINVAMTDATE)
        End Get
        Set(value As Date)
            MHDBPutDate(miNamespaceObject, MHDB_IDXINVAMTDATE, value)
        End Set
    End Property

    ''' <summary>
    ''' LastPaymentAmount.
    ''' </summary>
    ''' <value>Last Payment Amount.</value>
    ''' <returns>Last Payment Amount.</returns>
    Public Property LastPaymentAmount() As Double
        Get
            Return MHDBGetMoney(miNamespaceObject, MHDB_IDXLASTPAYAMT)
        End Get
        Set(value As Double)
            MHDBPutMoney(miNamespaceObject, MHDB_IDXLASTPAYAMT, value)
        End Set
    End Property

    ''' <summary>
    ''' Last Payment Date.
    ''' </summary>
    ''' <value>Last Payment Date.</value>
    ''' <returns>Last Payment Date.</returns>
    Public Property LastPaymentDate() As Date
        Get
            Return MHDBGetDate(miNamespaceObject, MHDB_IDXLASTPAYDATE)
        End Get
        Set(value As Date)
            MHDBPutDate(miNamespaceObject, MHDB_IDXLASTPAYDATE, value)
        End Set
    End Property

    ''' <summary>
    ''' Last Update Counter.
    ''' </summary>
    ''' <value>Not Used.</value>
    ''' <returns>Not Used.</returns>
    Public Property LastUpdateCounter() As Integer
        Get
            ' The offset is -1 below version 13. It is 1928 for 13 to 18, 2640 for 19 and 20, 2652
            ' from 21, and 2908 from 26.
            Return MHDBGetLong(miNamespaceObject, MHDB_UPDATECOUNTER)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_UPDATECOUNTER, value)
        End Set
    End Property

    ''' <summary>
    ''' Date Time string for when the record was last saved in UTC TimeZone.
    ''' </summary>
    ''' <value>Date Time string for when the record was last saved in UTC TimeZone.</value>
    ''' <returns>Date Time string for when the record was last saved in UTC TimeZone.</returns>
    Public Property LastSavedAt() As String
        Get
            ' Below version 24.2, MHDB_LASTSAVEDAT is -1 and is passed on as is. This property
            ' does no version check of its own, and neither do the other accessors.
            Return MHDBEncDateTime(MHDBGetTimestamp(miNamespaceObject, MHDB_LASTSAVEDAT))
        End Get
        Set(value As String)
            ' iTimeNum starts at 0, and whatever it holds after MHDBDecDateTime is the value
            ' stored.
            Dim iTimeNum As Long
            MHDBDecDateTime(value, iTimeNum)
            MHDBPutTimestamp(miNamespaceObject, MHDB_LASTSAVEDAT, iTimeNum)
        End Set
    End Property

    ''' <summary>
    ''' Net Due Days.
    ''' </summary>
    ''' <value>Net Due Days.</value>
    ''' <returns>Net Due Days.</returns>
    Public Property NetDueDays() As Short
        Get
            Return MHDBGetSmallInt(miNamespaceObject, MHDB_IDXNETDUEDAYS)
        End Get
        Set(value As Short)
            MHDBPutSmallInt(miNamespaceObject, MHDB_IDXNETDUEDAYS, value)
        End Set
    End Property

    ''' <summary>
    ''' Notes.
    ''' </summary>
    ''' <value>Notes.</value>
    ''' <returns>Notes.</returns>
    Public Property Notes() As String
        Get
            ' Only versions 26 and later place MHDB_IDXNOTES (256 bytes at 2652); older ones leave -1.
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXNOTES, 256)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXNOTES, value, 256)
        End Set
    End Property

    ''' <summary>
    ''' Vendor's Payments. This control array has 42 elements.
    ''' </summary>
    ''' <value>Vendor's Payment</value>
    ''' <returns>Vendor's Payment</returns>
    Public Property Payments(Index As Short) As Double
        Get
            ' Unlike CustomField, the index is zero-based (0 to 41) and is not shifted. Slot mi is
            ' at TEMPLINK + mi × width; from version 19, slot 41 is at 1070 + 41 × 20 = 1890.
            Dim mi As Short = MHDBValidateIndex(0, 41, Index)

            Return MHDBGetMoney(miNamespaceObject, CShort(MHDB_TEMPLINK + (mi * MHDB_PERIODWIDTH)))
        End Get
        Set(value As Double)
            ' Same zero-based mapping as the getter.
            Dim mi As Short = MHDBValidateIndex(0, 41, Index)

            MHDBPutMoney(miNamespaceObject, CShort(MHDB_TEMPLINK + (mi * MHDB_PERIODWIDTH)), value)
        End Set
    End Property

    ''' <summary>
    '''Payment Addr Type
    ''' </summary>
    ''' <value>Payment Addr Type</value>
    ''' <returns>Payment Addr Type</returns>
    Public Property PaymentAddrType() As Integer
        Get
            Return MHDBGetLong(miNamespaceObject, MHDB_LISTPAYMENTADDY)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_LISTPAYMENTADDY, value)
        End Set
    End Property

    ''' <summary>
    ''' P O Addr Type 
    ''' </summary>
    ''' <value>P O Addr Type </value>
    ''' <returns>P O Addr Type</returns>
    Public Property POAddrType() As Integer
        Get
            Return MHDBGetLong(miNamespaceObject, MHDB_LISTPURCHASEORDERADDY)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_LISTPURCHASEORDERADDY, value)
        End Set
    End Property

    ''' <summary>
    ''' Accept Prepaid Terms.
    ''' </summary>
    ''' <value>True if Accept Prepaid Terms.</value>
    ''' <returns>True if Accept Prepaid Terms</returns>
    Public Property PrepaidTerms() As Boolean
        Get
            Return CBool(MHDBGetBoolean(miNamespaceObject, MHDB_IDXPREPAIDTERMS))
        End Get
        Set(value As Boolean)
            MHDBPutBoolean(miNamespaceObject, MHDB_IDXPREPAIDTERMS, value)
        End Set
    End Property

    ''' <summary>
    ''' Purchase Account.
    ''' </summary>
    ''' <value>Purchase Account</value>
    ''' <returns>Purchase Account</returns>
    Public Property PurchaseAccount() As String
        Get
            ' 16-byte text present only below version 11. From 11 this offset is -1 and the
            ' account is the Long in PurchaseAccountIndex.
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXPURCHACCT, 16)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXPURCHACCT, value, 16)
        End Set
    End Property

    ''' <summary>
    ''' Purchase Account Record NUmber.
    ''' </summary>
    ''' <value>Purchase Account Record NUmber.</value>
    ''' <returns>Purchase Account Record NUmber.</returns>
    Public Property PurchaseAccountIndex() As Integer
        Get
            ' Offset exists only from version 11; below that it is -1 and PurchaseAccount holds
            ' the value.
            Return MHDBGetLong(miNamespaceObject, MHDB_IDXPURCHACCTNUM)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_IDXPURCHACCTNUM, value)
        End Set
    End Property

    ''' <summary>
    ''' Purchases. This control array has 42 elements.
    ''' </summary>
    ''' <value>Purchases.</value>
    ''' <returns>Purchases.</returns>
    Public Property Purchases(Index As Short) As Double
        Get
            ' Purchases use the run starting at FIRSTYRECNUM, which lies directly before the
            ' Payments run. From version 19, slot 0 is at 230 and slot 41 at 230 + 820 = 1050.
            Dim mi As Short = MHDBValidateIndex(0, 41, Index)

            Return MHDBGetMoney(miNamespaceObject, CShort(MHDB_FIRSTYRECNUM + (mi * MHDB_PERIODWIDTH)))
        End Get
        Set(value As Double)
            Dim mi As Short = MHDBValidateIndex(0, 41, Index)

            MHDBPutMoney(miNamespaceObject, CShort(MHDB_FIRSTYRECNUM + (mi * MHDB_PERIODWIDTH)), value)
        End Set
    End Property

    ''' <summary>
    ''' Shipments Addr Type 
    ''' </summary>
    ''' <value>Shipments Addr Type </value>
    ''' <returns>Shipments Addr Type </returns>
    Public Property ShipmentsAddrType() As Integer
        Get
            Return MHDBGetLong(miNamespaceObject, MHDB_LISTSHIPTOADDY)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_LISTSHIPTOADDY, value)
        End Set
    End Property

    ''' <summary>
    ''' Method of Shipping.
    ''' </summary>
    ''' <value>Method of Shipping.</value>
    ''' <returns>Method of Shipping. </returns>
    Public Property ShipVia() As String
        Get
            ' ShipVia text (21 bytes) has an offset only from version 13. Below 13 it is -1 and
            ' ShipViaIndex holds the ship-via link instead. In every layout exactly one of the two
            ' has an offset.
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXSHIPVIA, 21)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXSHIPVIA, value, 21)
        End Set
    End Property

    ''' <summary>
    ''' Link to Record Number of the ShipVia object.
    ''' This is not the index of the list.
    ''' </summary>
    ''' <value>Record index of the Ship Via object.</value>
    ''' <returns>Record index of the Ship Via object.</returns>
    Public Property ShipViaIndex() As Short
        Get
            ' Small-int link present only below version 13; from 13, MHDB_IDXSHIPVIAREFNO is -1.
            Return MHDBGetSmallInt(miNamespaceObject, MHDB_IDXSHIPVIAREFNO)
        End Get
        Set(value As Short)
            MHDBPutSmallInt(miNamespaceObject, MHDB_IDXSHIPVIAREFNO, value)
        End Set
    End Property

    ''' <summary>
    ''' The Vendor's tax identification number.
    ''' </summary>
    ''' <value>The Vendor's tax identification number.</value>
    ''' <returns>The Vendor's tax identification number.</returns>
    Public Property TaxIDNumber() As String
        Get
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXTAXID, 21)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXTAXID, value, 21)
        End Set
    End Property

    ''' <summary>
    ''' Vendor's Telephone 1.
    ''' </summary>
    ''' <value>Vendor's Telephone 1.</value>
    ''' <returns>Vendor's Telephone 1.</returns>
    Public Property Telephone1() As String
        Get
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXPHONE1, 21)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXPHONE1, value, 21)
        End Set
    End Property

    ''' <summary>
    ''' Vendor's Telephone 2
    ''' </summary>
    ''' <value>Vendor's Telephone 2</value>
    ''' <returns>Vendor's Telephone 2</returns>
    Public Property Telephone2() As String
        Get
            ' 21 bytes at MHDB_IDXURL that in every layout end where the next ship-via field
            ' starts: 2222 + 21 = 2243 from 13, and 1424 + 21 = 1445 for 11 and 12.
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXURL, 21)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXURL, value, 21)
        End Set
    End Property

    ''' <summary>
    ''' Type of 1099.
    ''' </summary>
    ''' <value>Type of 1099.</value>
    ''' <returns>Type of 1099.</returns>
    Public Property Type1099() As Short
        Get
            Return MHDBGetSmallInt(miNamespaceObject, MHDB_IDXTYPE1099)
        End Get
        Set(value As Short)
            MHDBPutSmallInt(miNamespaceObject, MHDB_IDXTYPE1099, value)
        End Set
    End Property

    ''' <summary>
    ''' Type of 1099.
    ''' </summary>
    ''' <param name="Type1099">Type of 1099 enumeration.</param>
    ''' <returns>Type of 1099</returns>
    Public ReadOnly Property Type1099Description(ByVal Type1099 As Short) As String
        Get

            ' Maps the argument only; nothing is read from the record, so this works before
            ' Initialize. Negative values and values above 4 both give an empty string.
            Select Case Type1099

                Case Is < 0
                    Return String.Empty
                Case 0
                    Return "No 1099"
                Case 1
                    Return "1099 MISC"
                Case 2
                    Return AR2
                Case 3
                    Return AR3
                Case 4
                    Return AR4
                Case Else

            End Select

            Return String.Empty
        End Get
    End Property

    ''' <summary>
    '''  Use Payment Defaults.
    ''' </summary>
    ''' <value> Use Payment Defaults.</value>
    ''' <returns> Use Payment Defaults.</returns>
    Public Property UsePaymentDefaults() As Integer
        Get
            ' Long at 2640 from version 21, together with DefaultPaymentMethod at 2644 and
            ' DefaultCashAcctRecNum at 2648. Older versions leave all three at -1.
            Return MHDBGetLong(miNamespaceObject, MHDB_IDXUSEPAYDEFAULTS)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_IDXUSEPAYDEFAULTS, value)
        End Set
    End Property

    ''' <summary>
    ''' Use Standard Terms.
    ''' </summary>
    ''' <value>True if Use Standard Terms</value>
    ''' <returns>True if Use Standard Terms</returns>
    Public Property UseStandardTerms() As Boolean
        Get
            Return CBool(MHDBGetBoolean(miNamespaceObject, MHDB_IDXSTDTERMS))
        End Get
        Set(value As Boolean)
            MHDBPutBoolean(miNamespaceObject, MHDB_IDXSTDTERMS, value)
        End Set
    End Property
    ''' <summary>
    ''' One-byte Boolean at MHDB_USEBILLPAY, present from version 13 and -1 below.
    ''' </summary>
    Public Property VendorUseBillPay() As Boolean
        Get
            Return CBool(MHDBGetBoolean(miNamespaceObject, MHDB_USEBILLPAY))
        End Get
        Set(value As Boolean)
            MHDBPutBoolean(miNamespaceObject, MHDB_USEBILLPAY, value)
        End Set
    End Property

    ''' <summary>
    '''  Vendor's ID.
    ''' </summary>
    ''' <value> Vendor's ID.</value>
    ''' <returns> Vendor's ID.</returns>
    Public Property VendorID() As String
        Get
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXV, 21)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXV, value, 21)
        End Set
    End Property

    ''' <summary>
    '''  Vendor's Record Number.
    ''' </summary>
    ''' <value> Vendor's Record Number.</value>
    ''' <returns> Vendor's Record Number.</returns>
    Public Property VendorIndex() As Integer
        Get
            ' 4-byte Long; from version 19, 2290 + 4 = 2294, the Email offset.
            Return MHDBGetLong(miNamespaceObject, MHDB_IDXNEXTACCTNUM)
        End Get
        Set(value As Integer)
            MHDBPutLong(miNamespaceObject, MHDB_IDXNEXTACCTNUM, value)
        End Set
    End Property

    ''' <summary>
    ''' Vendor's Name.
    ''' </summary>
    ''' <value>Vendor's Name.</value>
    ''' <returns>Vendor's Name.</returns>
    Public Property VendorName() As String
        Get
            ' The length comes from GetFieldLocations: 40 from version 9, 31 before.
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXN, MHDB_NAMELENGTH)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXN, value, MHDB_NAMELENGTH)
        End Set
    End Property

    ''' <summary>
    ''' Vendor Since Date.
    ''' </summary>
    ''' <value>Vendor Since Date.</value>
    ''' <returns>Vendor Since Date.</returns>
    Public Property VendorSinceDate() As Date
        Get
            Return MHDBGetDate(miNamespaceObject, MHDB_IDXSINCEDATE)
        End Get
        Set(value As Date)
            MHDBPutDate(miNamespaceObject, MHDB_IDXSINCEDATE, value)
        End Set
    End Property

    ''' <summary>
    '''  Vendor Type.
    ''' </summary>
    ''' <value> Vendor Type.</value>
    ''' <returns> Vendor Type.</returns>
    Public Property VendorType() As String
        Get
            Return MHDBGetAlpha(miNamespaceObject, MHDB_IDXTAB, 9)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_IDXTAB, value, 9)
        End Set
    End Property

    ''' <summary>
    '''  Vendor's Web Address.
    ''' </summary>
    ''' <value> Vendor's Web Address.</value>
    ''' <returns> Vendor's Web Address.</returns>
    Public Property Web() As String
        Get
            Return MHDBGetAlpha(miNamespaceObject, MHDB_MESSAGEMEMO, 256)
        End Get
        Set(value As String)
            MHDBPutAlpha(miNamespaceObject, MHDB_MESSAGEMEMO, value, 256)
        End Set
    End Property


End Class
