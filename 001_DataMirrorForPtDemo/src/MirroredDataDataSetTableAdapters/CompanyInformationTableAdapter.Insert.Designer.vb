Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class CompanyInformationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CompanyIndex As Integer, ByVal Address1 As String, ByVal Address2 As String, ByVal ArchiveDescription As String, ByVal City As String, ByVal CompanyEBPStatus As String, ByVal CompanyName As String, ByVal CompanySpecial1GUID As String, ByVal CompanyType As Global.System.Nullable(Of Short), ByVal Contact As String, ByVal Country As String, ByVal DateLastAccessTest As Global.System.Nullable(Of Date), ByVal DBN As String, ByVal DBNGUIDKey As String, ByVal DBNServer As String, ByVal DirDepAccountNumber As String, ByVal DirDepAccountType As Global.System.Nullable(Of Short), ByVal DirDepActive As Global.System.Nullable(Of Boolean), ByVal DirDepAuthorized As Global.System.Nullable(Of Integer), ByVal DirDepCashAccount As Global.System.Nullable(Of Integer), ByVal DirDepCreditLimit As Global.System.Nullable(Of Double), ByVal DirDepFeeExpAccount As Global.System.Nullable(Of Integer), ByVal DirDepNextPayRDate As Global.System.Nullable(Of Date), ByVal DirDepPayRDay As Global.System.Nullable(Of Short), ByVal DirDepPayRDayTwo As Global.System.Nullable(Of Short), ByVal DirDepPayRFrequency As Global.System.Nullable(Of Short), ByVal DirDepPreNoteGUID As String, ByVal DirDepPreNtStat As Global.System.Nullable(Of Short), ByVal DirDepPreNtStatDate As Global.System.Nullable(Of Date), ByVal DirDepRoutingNumber As String, ByVal Email As String, ByVal eTimeIndex As String, ByVal ExpirationInterval As Global.System.Nullable(Of Integer), ByVal ExtendedType As Global.System.Nullable(Of Short), ByVal FaxNumber As String, ByVal FEIN As String, ByVal FPPSEnabled As Global.System.Nullable(Of Integer), ByVal IntervalType As Global.System.Nullable(Of Integer), ByVal IsCashBasis As Global.System.Nullable(Of Boolean), ByVal LastArchiveDate As Global.System.Nullable(Of Date), ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal LoginAdminResetOnly As Global.System.Nullable(Of Boolean), ByVal LoginAttempts As Global.System.Nullable(Of Short), ByVal LoginIsLockoutInHrs As Global.System.Nullable(Of Boolean), ByVal LoginLockoutDuration As Global.System.Nullable(Of Short), ByVal LoginLockoutEnabled As Global.System.Nullable(Of Boolean), ByVal Name As String, ByVal OldDirDepCreditLimit As Global.System.Nullable(Of Double), ByVal PhoneNumber As String, ByVal PostingType As Global.System.Nullable(Of Short), ByVal SEIN As String, ByVal State As String, ByVal SUIN As String, ByVal UseETime As Global.System.Nullable(Of Boolean), ByVal UseAuditTrail As Global.System.Nullable(Of Boolean), ByVal Version As Global.System.Nullable(Of Integer), ByVal WebSite As String, ByVal Zipcode As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CompanyIndex,Integer)
            If (Address1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Address1,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Address2,String)
            End If
            If (ArchiveDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ArchiveDescription,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(City,String)
            End If
            If (CompanyEBPStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CompanyEBPStatus,String)
            End If
            If (CompanyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CompanyName,String)
            End If
            If (CompanySpecial1GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CompanySpecial1GUID,String)
            End If
            If (CompanyType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CompanyType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Contact Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Contact,String)
            End If
            If (Country Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Country,String)
            End If
            If (DateLastAccessTest.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DateLastAccessTest.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DBN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DBN,String)
            End If
            If (DBNGUIDKey Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DBNGUIDKey,String)
            End If
            If (DBNServer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DBNServer,String)
            End If
            If (DirDepAccountNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DirDepAccountNumber,String)
            End If
            If (DirDepAccountType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DirDepAccountType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DirDepActive.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DirDepActive.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DirDepAuthorized.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DirDepAuthorized.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (DirDepCashAccount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(DirDepCashAccount.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DirDepCreditLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(DirDepCreditLimit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DirDepFeeExpAccount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(DirDepFeeExpAccount.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DirDepNextPayRDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DirDepNextPayRDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DirDepPayRDay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DirDepPayRDay.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DirDepPayRDayTwo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DirDepPayRDayTwo.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DirDepPayRFrequency.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DirDepPayRFrequency.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DirDepPreNoteGUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DirDepPreNoteGUID,String)
            End If
            If (DirDepPreNtStat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DirDepPreNtStat.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DirDepPreNtStatDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DirDepPreNtStatDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DirDepRoutingNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DirDepRoutingNumber,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Email,String)
            End If
            If (eTimeIndex Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(eTimeIndex,String)
            End If
            If (ExpirationInterval.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ExpirationInterval.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ExtendedType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ExtendedType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (FaxNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(FaxNumber,String)
            End If
            If (FEIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(FEIN,String)
            End If
            If (FPPSEnabled.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(FPPSEnabled.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (IntervalType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(IntervalType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (IsCashBasis.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(IsCashBasis.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (LastArchiveDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(LastArchiveDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (LoginAdminResetOnly.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(LoginAdminResetOnly.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (LoginAttempts.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(LoginAttempts.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (LoginIsLockoutInHrs.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(LoginIsLockoutInHrs.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (LoginLockoutDuration.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(LoginLockoutDuration.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (LoginLockoutEnabled.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(LoginLockoutEnabled.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Name,String)
            End If
            If (OldDirDepCreditLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(OldDirDepCreditLimit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PhoneNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PhoneNumber,String)
            End If
            If (PostingType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(PostingType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (SEIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(SEIN,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(State,String)
            End If
            If (SUIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(SUIN,String)
            End If
            If (UseETime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(UseETime.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (UseAuditTrail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(UseAuditTrail.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Version.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Version.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (WebSite Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(WebSite,String)
            End If
            If (Zipcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Zipcode,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
