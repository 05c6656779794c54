Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class CompanyInformationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal CompanyIndex As Integer,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal ArchiveDescription As String,  _
                    ByVal City As String,  _
                    ByVal CompanyEBPStatus As String,  _
                    ByVal CompanyName As String,  _
                    ByVal CompanySpecial1GUID As String,  _
                    ByVal CompanyType As Global.System.Nullable(Of Short),  _
                    ByVal Contact As String,  _
                    ByVal Country As String,  _
                    ByVal DateLastAccessTest As Global.System.Nullable(Of Date),  _
                    ByVal DBN As String,  _
                    ByVal DBNGUIDKey As String,  _
                    ByVal DBNServer As String,  _
                    ByVal DirDepAccountNumber As String,  _
                    ByVal DirDepAccountType As Global.System.Nullable(Of Short),  _
                    ByVal DirDepActive As Global.System.Nullable(Of Boolean),  _
                    ByVal DirDepAuthorized As Global.System.Nullable(Of Integer),  _
                    ByVal DirDepCashAccount As Global.System.Nullable(Of Integer),  _
                    ByVal DirDepCreditLimit As Global.System.Nullable(Of Double),  _
                    ByVal DirDepFeeExpAccount As Global.System.Nullable(Of Integer),  _
                    ByVal DirDepNextPayRDate As Global.System.Nullable(Of Date),  _
                    ByVal DirDepPayRDay As Global.System.Nullable(Of Short),  _
                    ByVal DirDepPayRDayTwo As Global.System.Nullable(Of Short),  _
                    ByVal DirDepPayRFrequency As Global.System.Nullable(Of Short),  _
                    ByVal DirDepPreNoteGUID As String,  _
                    ByVal DirDepPreNtStat As Global.System.Nullable(Of Short),  _
                    ByVal DirDepPreNtStatDate As Global.System.Nullable(Of Date),  _
                    ByVal DirDepRoutingNumber As String,  _
                    ByVal Email As String,  _
                    ByVal eTimeIndex As String,  _
                    ByVal ExpirationInterval As Global.System.Nullable(Of Integer),  _
                    ByVal ExtendedType As Global.System.Nullable(Of Short),  _
                    ByVal FaxNumber As String,  _
                    ByVal FEIN As String,  _
                    ByVal FPPSEnabled As Global.System.Nullable(Of Integer),  _
                    ByVal IntervalType As Global.System.Nullable(Of Integer),  _
                    ByVal IsCashBasis As Global.System.Nullable(Of Boolean),  _
                    ByVal LastArchiveDate As Global.System.Nullable(Of Date),  _
                    ByVal LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal LoginAdminResetOnly As Global.System.Nullable(Of Boolean),  _
                    ByVal LoginAttempts As Global.System.Nullable(Of Short),  _
                    ByVal LoginIsLockoutInHrs As Global.System.Nullable(Of Boolean),  _
                    ByVal LoginLockoutDuration As Global.System.Nullable(Of Short),  _
                    ByVal LoginLockoutEnabled As Global.System.Nullable(Of Boolean),  _
                    ByVal Name As String,  _
                    ByVal OldDirDepCreditLimit As Global.System.Nullable(Of Double),  _
                    ByVal PhoneNumber As String,  _
                    ByVal PostingType As Global.System.Nullable(Of Short),  _
                    ByVal SEIN As String,  _
                    ByVal State As String,  _
                    ByVal SUIN As String,  _
                    ByVal UseETime As Global.System.Nullable(Of Boolean),  _
                    ByVal UseAuditTrail As Global.System.Nullable(Of Boolean),  _
                    ByVal Version As Global.System.Nullable(Of Integer),  _
                    ByVal WebSite As String,  _
                    ByVal Zipcode As String,  _
                    ByVal Original_CompanyIndex As Integer,  _
                    ByVal Original_Address1 As String,  _
                    ByVal Original_Address2 As String,  _
                    ByVal Original_ArchiveDescription As String,  _
                    ByVal Original_City As String,  _
                    ByVal Original_CompanyEBPStatus As String,  _
                    ByVal Original_CompanyName As String,  _
                    ByVal Original_CompanySpecial1GUID As String,  _
                    ByVal Original_CompanyType As Global.System.Nullable(Of Short),  _
                    ByVal Original_Contact As String,  _
                    ByVal Original_Country As String,  _
                    ByVal Original_DateLastAccessTest As Global.System.Nullable(Of Date),  _
                    ByVal Original_DBN As String,  _
                    ByVal Original_DBNGUIDKey As String,  _
                    ByVal Original_DBNServer As String,  _
                    ByVal Original_DirDepAccountNumber As String,  _
                    ByVal Original_DirDepAccountType As Global.System.Nullable(Of Short),  _
                    ByVal Original_DirDepActive As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_DirDepAuthorized As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DirDepCashAccount As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DirDepCreditLimit As Global.System.Nullable(Of Double),  _
                    ByVal Original_DirDepFeeExpAccount As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DirDepNextPayRDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DirDepPayRDay As Global.System.Nullable(Of Short),  _
                    ByVal Original_DirDepPayRDayTwo As Global.System.Nullable(Of Short),  _
                    ByVal Original_DirDepPayRFrequency As Global.System.Nullable(Of Short),  _
                    ByVal Original_DirDepPreNoteGUID As String,  _
                    ByVal Original_DirDepPreNtStat As Global.System.Nullable(Of Short),  _
                    ByVal Original_DirDepPreNtStatDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DirDepRoutingNumber As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_eTimeIndex As String,  _
                    ByVal Original_ExpirationInterval As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ExtendedType As Global.System.Nullable(Of Short),  _
                    ByVal Original_FaxNumber As String,  _
                    ByVal Original_FEIN As String,  _
                    ByVal Original_FPPSEnabled As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IntervalType As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IsCashBasis As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_LastArchiveDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LoginAdminResetOnly As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_LoginAttempts As Global.System.Nullable(Of Short),  _
                    ByVal Original_LoginIsLockoutInHrs As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_LoginLockoutDuration As Global.System.Nullable(Of Short),  _
                    ByVal Original_LoginLockoutEnabled As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Name As String,  _
                    ByVal Original_OldDirDepCreditLimit As Global.System.Nullable(Of Double),  _
                    ByVal Original_PhoneNumber As String,  _
                    ByVal Original_PostingType As Global.System.Nullable(Of Short),  _
                    ByVal Original_SEIN As String,  _
                    ByVal Original_State As String,  _
                    ByVal Original_SUIN As String,  _
                    ByVal Original_UseETime As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_UseAuditTrail As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Version As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WebSite As String,  _
                    ByVal Original_Zipcode As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CompanyIndex,Integer)
            If (Address1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Address1,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Address2,String)
            End If
            If (ArchiveDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ArchiveDescription,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(City,String)
            End If
            If (CompanyEBPStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CompanyEBPStatus,String)
            End If
            If (CompanyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CompanyName,String)
            End If
            If (CompanySpecial1GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CompanySpecial1GUID,String)
            End If
            If (CompanyType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CompanyType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Contact Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Contact,String)
            End If
            If (Country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Country,String)
            End If
            If (DateLastAccessTest.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DateLastAccessTest.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DBN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DBN,String)
            End If
            If (DBNGUIDKey Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DBNGUIDKey,String)
            End If
            If (DBNServer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DBNServer,String)
            End If
            If (DirDepAccountNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(DirDepAccountNumber,String)
            End If
            If (DirDepAccountType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DirDepAccountType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DirDepActive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DirDepActive.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DirDepAuthorized.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DirDepAuthorized.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (DirDepCashAccount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(DirDepCashAccount.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DirDepCreditLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(DirDepCreditLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DirDepFeeExpAccount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(DirDepFeeExpAccount.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DirDepNextPayRDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DirDepNextPayRDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DirDepPayRDay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DirDepPayRDay.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DirDepPayRDayTwo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DirDepPayRDayTwo.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DirDepPayRFrequency.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DirDepPayRFrequency.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DirDepPreNoteGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DirDepPreNoteGUID,String)
            End If
            If (DirDepPreNtStat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DirDepPreNtStat.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DirDepPreNtStatDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DirDepPreNtStatDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DirDepRoutingNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DirDepRoutingNumber,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Email,String)
            End If
            If (eTimeIndex Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(eTimeIndex,String)
            End If
            If (ExpirationInterval.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ExpirationInterval.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ExtendedType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ExtendedType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (FaxNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(FaxNumber,String)
            End If
            If (FEIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(FEIN,String)
            End If
            If (FPPSEnabled.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(FPPSEnabled.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (IntervalType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(IntervalType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (IsCashBasis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(IsCashBasis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (LastArchiveDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(LastArchiveDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (LoginAdminResetOnly.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(LoginAdminResetOnly.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (LoginAttempts.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(LoginAttempts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (LoginIsLockoutInHrs.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(LoginIsLockoutInHrs.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (LoginLockoutDuration.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(LoginLockoutDuration.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (LoginLockoutEnabled.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(LoginLockoutEnabled.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Name,String)
            End If
            If (OldDirDepCreditLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(OldDirDepCreditLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PhoneNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(PhoneNumber,String)
            End If
            If (PostingType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(PostingType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (SEIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(SEIN,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(State,String)
            End If
            If (SUIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(SUIN,String)
            End If
            If (UseETime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(UseETime.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (UseAuditTrail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(UseAuditTrail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Version.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Version.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (WebSite Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(WebSite,String)
            End If
            If (Zipcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Zipcode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_CompanyIndex,Integer)
            If (Original_Address1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Address1,String)
            End If
            If (Original_Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Address2,String)
            End If
            If (Original_ArchiveDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_ArchiveDescription,String)
            End If
            If (Original_City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_City,String)
            End If
            If (Original_CompanyEBPStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_CompanyEBPStatus,String)
            End If
            If (Original_CompanyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_CompanyName,String)
            End If
            If (Original_CompanySpecial1GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_CompanySpecial1GUID,String)
            End If
            If (Original_CompanyType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_CompanyType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_Contact Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Contact,String)
            End If
            If (Original_Country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Country,String)
            End If
            If (Original_DateLastAccessTest.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_DateLastAccessTest.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_DBN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_DBN,String)
            End If
            If (Original_DBNGUIDKey Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_DBNGUIDKey,String)
            End If
            If (Original_DBNServer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_DBNServer,String)
            End If
            If (Original_DirDepAccountNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_DirDepAccountNumber,String)
            End If
            If (Original_DirDepAccountType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_DirDepAccountType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepActive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_DirDepActive.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepAuthorized.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_DirDepAuthorized.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepCashAccount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_DirDepCashAccount.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepCreditLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_DirDepCreditLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepFeeExpAccount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_DirDepFeeExpAccount.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepNextPayRDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_DirDepNextPayRDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepPayRDay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_DirDepPayRDay.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepPayRDayTwo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_DirDepPayRDayTwo.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepPayRFrequency.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_DirDepPayRFrequency.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepPreNoteGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_DirDepPreNoteGUID,String)
            End If
            If (Original_DirDepPreNtStat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_DirDepPreNtStat.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepPreNtStatDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_DirDepPreNtStatDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_DirDepRoutingNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_DirDepRoutingNumber,String)
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Email,String)
            End If
            If (Original_eTimeIndex Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_eTimeIndex,String)
            End If
            If (Original_ExpirationInterval.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_ExpirationInterval.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtendedType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_ExtendedType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_FaxNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_FaxNumber,String)
            End If
            If (Original_FEIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_FEIN,String)
            End If
            If (Original_FPPSEnabled.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_FPPSEnabled.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_IntervalType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_IntervalType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_IsCashBasis.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_IsCashBasis.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_LastArchiveDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_LastArchiveDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_LoginAdminResetOnly.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_LoginAdminResetOnly.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_LoginAttempts.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_LoginAttempts.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_LoginIsLockoutInHrs.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_LoginIsLockoutInHrs.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_LoginLockoutDuration.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_LoginLockoutDuration.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_LoginLockoutEnabled.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_LoginLockoutEnabled.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Name,String)
            End If
            If (Original_OldDirDepCreditLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_OldDirDepCreditLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_PhoneNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_PhoneNumber,String)
            End If
            If (Original_PostingType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_PostingType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_SEIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_SEIN,String)
            End If
            If (Original_State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_State,String)
            End If
            If (Original_SUIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_SUIN,String)
            End If
            If (Original_UseETime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_UseETime.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_UseAuditTrail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_UseAuditTrail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_Version.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Version.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_WebSite Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_WebSite,String)
            End If
            If (Original_Zipcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Zipcode,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
