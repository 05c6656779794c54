Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class EmployeesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal EmployeeIndex As Integer, ByVal EmployeeID As String, ByVal Name As String, ByVal EmployeeType As String, ByVal EmploymentStatus As Global.System.Nullable(Of Short), ByVal eTimeEmpID As String, ByVal JobCode As String, ByVal PayType As Global.System.Nullable(Of Byte), ByVal AdditionalFederalWithholding As Global.System.Nullable(Of Double), ByVal AdditionalLocalWithholding As Global.System.Nullable(Of Double), ByVal AdditionalStateWithholding As Global.System.Nullable(Of Double), ByVal Address1 As String, ByVal Address2 As String, ByVal BasedOnTaxDate As Global.System.Nullable(Of Integer), ByVal BirthDate As Global.System.Nullable(Of Date), ByVal City As String, ByVal Country As String, ByVal CustomField1 As String, ByVal CustomField2 As String, ByVal CustomField3 As String, ByVal CustomField4 As String, ByVal CustomField5 As String, ByVal DateHired As Global.System.Nullable(Of Date), ByVal DateLastRaise As Global.System.Nullable(Of Date), ByVal DateTerminated As Global.System.Nullable(Of Date), ByVal Deferred As Global.System.Nullable(Of Boolean), ByVal Department As String, ByVal DirectDepositActive As Global.System.Nullable(Of Boolean), ByVal Division As String, ByVal DEPFSAStatus As Global.System.Nullable(Of Integer), ByVal Email As String, ByVal EmailHome As String, ByVal EmergencyName As String, ByVal EmergencyPhone1 As String, ByVal EmergencyPhone2 As String, ByVal EmergencyRelationship As String, ByVal EmployeeFirstName As String, ByVal EmployeeLastName As String, ByVal EmployeeMiddleInitial As String, ByVal EmployeeName As String, ByVal EmployeeSuffix As String, ByVal EthnicOrigin As Global.System.Nullable(Of Short), ByVal eTimeBadgeNum As String, ByVal eTimeDept As String, ByVal eTimeHomeTimeClock As String, ByVal eTimePayClass As String, ByVal eTimeProfile As String, ByVal Extra401k As Global.System.Nullable(Of Double), ByVal Extra403b As Global.System.Nullable(Of Double), ByVal Extra408k As Global.System.Nullable(Of Double), ByVal Extra457b As Global.System.Nullable(Of Double), ByVal ExtraADOPTFSA As Global.System.Nullable(Of Double), ByVal ExtraDEPFSA As Global.System.Nullable(Of Double), ByVal ExtraDEPJOINTFSA As Global.System.Nullable(Of Double), ByVal ExtraIRA As Global.System.Nullable(Of Double), ByVal ExtraMEDFSA As Global.System.Nullable(Of Double), ByVal ExtraR401k As Global.System.Nullable(Of Double), ByVal ExtraR403b As Global.System.Nullable(Of Double), ByVal ExtraRIRA As Global.System.Nullable(Of Double), ByVal ExtraSIMPLE As Global.System.Nullable(Of Double), ByVal ExtraSpecial1 As Global.System.Nullable(Of Double), ByVal ExtraSpecial2 As Global.System.Nullable(Of Double), ByVal ExtraSpecial3 As Global.System.Nullable(Of Double), ByVal ExtraSpecial4 As Global.System.Nullable(Of Double), ByVal ExtraSpecial5 As Global.System.Nullable(Of Double), ByVal ExtSickAccrualMethod As Global.System.Nullable(Of Integer), ByVal ExtVacAccrualMethod As Global.System.Nullable(Of Integer), ByVal FederalAllowances As Global.System.Nullable(Of Short), ByVal FedDeductionAmt As Global.System.Nullable(Of Double), ByVal FedDependentAmt As Global.System.Nullable(Of Double), ByVal FederalFilingStatus As Global.System.Nullable(Of Short), ByVal FedOtherIncomeAmt As Global.System.Nullable(Of Double), ByVal FedUseHigherWH As Global.System.Nullable(Of Boolean), ByVal Gender As Global.System.Nullable(Of Short), ByVal GUID As String, ByVal HourlyBillingRate As Global.System.Nullable(Of Double), ByVal HoursPerPayPeriod As Global.System.Nullable(Of Double), ByVal I9VerificationDate As Global.System.Nullable(Of Date), ByVal I9VerificationStatus As Global.System.Nullable(Of Short), ByVal Inactive As Global.System.Nullable(Of Boolean), ByVal IsEmployee As Global.System.Nullable(Of Boolean), ByVal IsMedInsAvail As Global.System.Nullable(Of Boolean), ByVal IsW2ViaEMail As Global.System.Nullable(Of Boolean), ByVal JobTitle As String, ByVal LastSickAccrualDate As Global.System.Nullable(Of Date), ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal LastVacAccrualDate As Global.System.Nullable(Of Date), ByVal LocalAllowances As Global.System.Nullable(Of Short), ByVal LocalDependents As Global.System.Nullable(Of Integer), ByVal LocalFilingStatus As Global.System.Nullable(Of Short), ByVal Location As String, ByVal MaritalStatus As Global.System.Nullable(Of Short), ByVal NextReviewDate As Global.System.Nullable(Of Date), ByVal Nickname As String, ByVal PayFrequency As Global.System.Nullable(Of Byte), ByVal PayMethod As Global.System.Nullable(Of Short), ByVal Pension As Global.System.Nullable(Of Boolean), ByVal PhoneMobile As String, ByVal PhoneWork As String, ByVal PhotoGUID As String, ByVal RehireDate As Global.System.Nullable(Of Date), ByVal SalesRep As Global.System.Nullable(Of Boolean), ByVal SickAmount As Global.System.Nullable(Of Double), ByVal SickTimeAccrualCap As Global.System.Nullable(Of Double), ByVal SocialSecurityNumber As String, ByVal SpecialAllowances1 As Global.System.Nullable(Of Short), ByVal SpecialAllowances2 As Global.System.Nullable(Of Short), ByVal SpecialAllowances3 As Global.System.Nullable(Of Short), ByVal SpecialAllowances4 As Global.System.Nullable(Of Short), ByVal SpecialAllowances5 As Global.System.Nullable(Of Short), ByVal State As String, ByVal StateAllowances As Global.System.Nullable(Of Short), ByVal StateDependents As Global.System.Nullable(Of Integer), ByVal StateFilingStatus As Global.System.Nullable(Of Short), ByVal SupervisorGUID As String, ByVal Telephone As String, ByVal Uses401k As Global.System.Nullable(Of Boolean), ByVal Uses403b As Global.System.Nullable(Of Boolean), ByVal Uses408k As Global.System.Nullable(Of Boolean), ByVal Uses457b As Global.System.Nullable(Of Boolean), ByVal UsesIRA As Global.System.Nullable(Of Boolean), ByVal UsesR401k As Global.System.Nullable(Of Boolean), ByVal UsesR403b As Global.System.Nullable(Of Boolean), ByVal UsesRIRA As Global.System.Nullable(Of Boolean), ByVal UsesSIMPLE As Global.System.Nullable(Of Boolean), ByVal VacationAccrualCap As Global.System.Nullable(Of Double), ByVal VacationAmount As Global.System.Nullable(Of Double), ByVal W2IDLocal As String, ByVal W2IDState As String, ByVal Zipcode As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(EmployeeIndex,Integer)
            If (EmployeeID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(EmployeeID,String)
            End If
            If (Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Name,String)
            End If
            If (EmployeeType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(EmployeeType,String)
            End If
            If (EmploymentStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(EmploymentStatus.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (eTimeEmpID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(eTimeEmpID,String)
            End If
            If (JobCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(JobCode,String)
            End If
            If (PayType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PayType.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (AdditionalFederalWithholding.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AdditionalFederalWithholding.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (AdditionalLocalWithholding.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AdditionalLocalWithholding.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AdditionalStateWithholding.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(AdditionalStateWithholding.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Address1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Address1,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Address2,String)
            End If
            If (BasedOnTaxDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(BasedOnTaxDate.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (BirthDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(BirthDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(City,String)
            End If
            If (Country Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Country,String)
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CustomField1,String)
            End If
            If (CustomField2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CustomField2,String)
            End If
            If (CustomField3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CustomField3,String)
            End If
            If (CustomField4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CustomField4,String)
            End If
            If (CustomField5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CustomField5,String)
            End If
            If (DateHired.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DateHired.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DateLastRaise.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DateLastRaise.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DateTerminated.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DateTerminated.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Deferred.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Deferred.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Department Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Department,String)
            End If
            If (DirectDepositActive.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DirectDepositActive.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Division Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Division,String)
            End If
            If (DEPFSAStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DEPFSAStatus.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Email,String)
            End If
            If (EmailHome Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(EmailHome,String)
            End If
            If (EmergencyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(EmergencyName,String)
            End If
            If (EmergencyPhone1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(EmergencyPhone1,String)
            End If
            If (EmergencyPhone2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(EmergencyPhone2,String)
            End If
            If (EmergencyRelationship Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(EmergencyRelationship,String)
            End If
            If (EmployeeFirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(EmployeeFirstName,String)
            End If
            If (EmployeeLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(EmployeeLastName,String)
            End If
            If (EmployeeMiddleInitial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(EmployeeMiddleInitial,String)
            End If
            If (EmployeeName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(EmployeeName,String)
            End If
            If (EmployeeSuffix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(EmployeeSuffix,String)
            End If
            If (EthnicOrigin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(EthnicOrigin.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (eTimeBadgeNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(eTimeBadgeNum,String)
            End If
            If (eTimeDept Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(eTimeDept,String)
            End If
            If (eTimeHomeTimeClock Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(eTimeHomeTimeClock,String)
            End If
            If (eTimePayClass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(eTimePayClass,String)
            End If
            If (eTimeProfile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(eTimeProfile,String)
            End If
            If (Extra401k.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Extra401k.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Extra403b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Extra403b.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Extra408k.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Extra408k.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Extra457b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Extra457b.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ExtraADOPTFSA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ExtraADOPTFSA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ExtraDEPFSA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ExtraDEPFSA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ExtraDEPJOINTFSA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ExtraDEPJOINTFSA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ExtraIRA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ExtraIRA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ExtraMEDFSA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ExtraMEDFSA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ExtraR401k.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(ExtraR401k.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ExtraR403b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ExtraR403b.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ExtraRIRA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ExtraRIRA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ExtraSIMPLE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(ExtraSIMPLE.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ExtraSpecial1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ExtraSpecial1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ExtraSpecial2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ExtraSpecial2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ExtraSpecial3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ExtraSpecial3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ExtraSpecial4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ExtraSpecial4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ExtraSpecial5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(ExtraSpecial5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ExtSickAccrualMethod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(ExtSickAccrualMethod.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (ExtVacAccrualMethod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(ExtVacAccrualMethod.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (FederalAllowances.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(FederalAllowances.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (FedDeductionAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(FedDeductionAmt.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (FedDependentAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(FedDependentAmt.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (FederalFilingStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(FederalFilingStatus.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (FedOtherIncomeAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(FedOtherIncomeAmt.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (FedUseHigherWH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(FedUseHigherWH.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Gender.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Gender.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(GUID,String)
            End If
            If (HourlyBillingRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(HourlyBillingRate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (HoursPerPayPeriod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(HoursPerPayPeriod.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (I9VerificationDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(I9VerificationDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (I9VerificationStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(I9VerificationStatus.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Inactive.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(Inactive.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (IsEmployee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(IsEmployee.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (IsMedInsAvail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(IsMedInsAvail.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (IsW2ViaEMail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(IsW2ViaEMail.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (JobTitle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(JobTitle,String)
            End If
            If (LastSickAccrualDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(LastSickAccrualDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (LastVacAccrualDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(LastVacAccrualDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (LocalAllowances.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(LocalAllowances.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (LocalDependents.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(LocalDependents.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (LocalFilingStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(LocalFilingStatus.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Location Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(Location,String)
            End If
            If (MaritalStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(MaritalStatus.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (NextReviewDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(NextReviewDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Nickname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(Nickname,String)
            End If
            If (PayFrequency.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(PayFrequency.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (PayMethod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(PayMethod.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Pension.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(Pension.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (PhoneMobile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(PhoneMobile,String)
            End If
            If (PhoneWork Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(PhoneWork,String)
            End If
            If (PhotoGUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(PhotoGUID,String)
            End If
            If (RehireDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(RehireDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (SalesRep.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(SalesRep.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (SickAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(SickAmount.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (SickTimeAccrualCap.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(SickTimeAccrualCap.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (SocialSecurityNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(SocialSecurityNumber,String)
            End If
            If (SpecialAllowances1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(SpecialAllowances1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (SpecialAllowances2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(SpecialAllowances2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (SpecialAllowances3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(SpecialAllowances3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (SpecialAllowances4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(SpecialAllowances4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (SpecialAllowances5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(SpecialAllowances5.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(State,String)
            End If
            If (StateAllowances.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(StateAllowances.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (StateDependents.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(StateDependents.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (StateFilingStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(StateFilingStatus.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (SupervisorGUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(SupervisorGUID,String)
            End If
            If (Telephone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(Telephone,String)
            End If
            If (Uses401k.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(Uses401k.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Uses403b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(Uses403b.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Uses408k.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(Uses408k.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Uses457b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(Uses457b.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (UsesIRA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(UsesIRA.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (UsesR401k.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(UsesR401k.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (UsesR403b.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(UsesR403b.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (UsesRIRA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(UsesRIRA.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (UsesSIMPLE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(UsesSIMPLE.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (VacationAccrualCap.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(VacationAccrualCap.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (VacationAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(VacationAmount.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (W2IDLocal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(W2IDLocal,String)
            End If
            If (W2IDState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(W2IDState,String)
            End If
            If (Zipcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(Zipcode,String)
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
