Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class EmployeesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal EmployeeIndex As Integer,  _
                    ByVal EmployeeID As String,  _
                    ByVal Name As String,  _
                    ByVal EmployeeType As String,  _
                    ByVal EmploymentStatus As Global.System.Nullable(Of Short),  _
                    ByVal eTimeEmpID As String,  _
                    ByVal JobCode As String,  _
                    ByVal PayType As Global.System.Nullable(Of Byte),  _
                    ByVal AdditionalFederalWithholding As Global.System.Nullable(Of Double),  _
                    ByVal AdditionalLocalWithholding As Global.System.Nullable(Of Double),  _
                    ByVal AdditionalStateWithholding As Global.System.Nullable(Of Double),  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal BasedOnTaxDate As Global.System.Nullable(Of Integer),  _
                    ByVal BirthDate As Global.System.Nullable(Of Date),  _
                    ByVal City As String,  _
                    ByVal Country As String,  _
                    ByVal CustomField1 As String,  _
                    ByVal CustomField2 As String,  _
                    ByVal CustomField3 As String,  _
                    ByVal CustomField4 As String,  _
                    ByVal CustomField5 As String,  _
                    ByVal DateHired As Global.System.Nullable(Of Date),  _
                    ByVal DateLastRaise As Global.System.Nullable(Of Date),  _
                    ByVal DateTerminated As Global.System.Nullable(Of Date),  _
                    ByVal Deferred As Global.System.Nullable(Of Boolean),  _
                    ByVal Department As String,  _
                    ByVal DirectDepositActive As Global.System.Nullable(Of Boolean),  _
                    ByVal Division As String,  _
                    ByVal DEPFSAStatus As Global.System.Nullable(Of Integer),  _
                    ByVal Email As String,  _
                    ByVal EmailHome As String,  _
                    ByVal EmergencyName As String,  _
                    ByVal EmergencyPhone1 As String,  _
                    ByVal EmergencyPhone2 As String,  _
                    ByVal EmergencyRelationship As String,  _
                    ByVal EmployeeFirstName As String,  _
                    ByVal EmployeeLastName As String,  _
                    ByVal EmployeeMiddleInitial As String,  _
                    ByVal EmployeeName As String,  _
                    ByVal EmployeeSuffix As String,  _
                    ByVal EthnicOrigin As Global.System.Nullable(Of Short),  _
                    ByVal eTimeBadgeNum As String,  _
                    ByVal eTimeDept As String,  _
                    ByVal eTimeHomeTimeClock As String,  _
                    ByVal eTimePayClass As String,  _
                    ByVal eTimeProfile As String,  _
                    ByVal Extra401k As Global.System.Nullable(Of Double),  _
                    ByVal Extra403b As Global.System.Nullable(Of Double),  _
                    ByVal Extra408k As Global.System.Nullable(Of Double),  _
                    ByVal Extra457b As Global.System.Nullable(Of Double),  _
                    ByVal ExtraADOPTFSA As Global.System.Nullable(Of Double),  _
                    ByVal ExtraDEPFSA As Global.System.Nullable(Of Double),  _
                    ByVal ExtraDEPJOINTFSA As Global.System.Nullable(Of Double),  _
                    ByVal ExtraIRA As Global.System.Nullable(Of Double),  _
                    ByVal ExtraMEDFSA As Global.System.Nullable(Of Double),  _
                    ByVal ExtraR401k As Global.System.Nullable(Of Double),  _
                    ByVal ExtraR403b As Global.System.Nullable(Of Double),  _
                    ByVal ExtraRIRA As Global.System.Nullable(Of Double),  _
                    ByVal ExtraSIMPLE As Global.System.Nullable(Of Double),  _
                    ByVal ExtraSpecial1 As Global.System.Nullable(Of Double),  _
                    ByVal ExtraSpecial2 As Global.System.Nullable(Of Double),  _
                    ByVal ExtraSpecial3 As Global.System.Nullable(Of Double),  _
                    ByVal ExtraSpecial4 As Global.System.Nullable(Of Double),  _
                    ByVal ExtraSpecial5 As Global.System.Nullable(Of Double),  _
                    ByVal ExtSickAccrualMethod As Global.System.Nullable(Of Integer),  _
                    ByVal ExtVacAccrualMethod As Global.System.Nullable(Of Integer),  _
                    ByVal FederalAllowances As Global.System.Nullable(Of Short),  _
                    ByVal FedDeductionAmt As Global.System.Nullable(Of Double),  _
                    ByVal FedDependentAmt As Global.System.Nullable(Of Double),  _
                    ByVal FederalFilingStatus As Global.System.Nullable(Of Short),  _
                    ByVal FedOtherIncomeAmt As Global.System.Nullable(Of Double),  _
                    ByVal FedUseHigherWH As Global.System.Nullable(Of Boolean),  _
                    ByVal Gender As Global.System.Nullable(Of Short),  _
                    ByVal GUID As String,  _
                    ByVal HourlyBillingRate As Global.System.Nullable(Of Double),  _
                    ByVal HoursPerPayPeriod As Global.System.Nullable(Of Double),  _
                    ByVal I9VerificationDate As Global.System.Nullable(Of Date),  _
                    ByVal I9VerificationStatus As Global.System.Nullable(Of Short),  _
                    ByVal Inactive As Global.System.Nullable(Of Boolean),  _
                    ByVal IsEmployee As Global.System.Nullable(Of Boolean),  _
                    ByVal IsMedInsAvail As Global.System.Nullable(Of Boolean),  _
                    ByVal IsW2ViaEMail As Global.System.Nullable(Of Boolean),  _
                    ByVal JobTitle As String,  _
                    ByVal LastSickAccrualDate As Global.System.Nullable(Of Date),  _
                    ByVal LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal LastVacAccrualDate As Global.System.Nullable(Of Date),  _
                    ByVal LocalAllowances As Global.System.Nullable(Of Short),  _
                    ByVal LocalDependents As Global.System.Nullable(Of Integer),  _
                    ByVal LocalFilingStatus As Global.System.Nullable(Of Short),  _
                    ByVal Location As String,  _
                    ByVal MaritalStatus As Global.System.Nullable(Of Short),  _
                    ByVal NextReviewDate As Global.System.Nullable(Of Date),  _
                    ByVal Nickname As String,  _
                    ByVal PayFrequency As Global.System.Nullable(Of Byte),  _
                    ByVal PayMethod As Global.System.Nullable(Of Short),  _
                    ByVal Pension As Global.System.Nullable(Of Boolean),  _
                    ByVal PhoneMobile As String,  _
                    ByVal PhoneWork As String,  _
                    ByVal PhotoGUID As String,  _
                    ByVal RehireDate As Global.System.Nullable(Of Date),  _
                    ByVal SalesRep As Global.System.Nullable(Of Boolean),  _
                    ByVal SickAmount As Global.System.Nullable(Of Double),  _
                    ByVal SickTimeAccrualCap As Global.System.Nullable(Of Double),  _
                    ByVal SocialSecurityNumber As String,  _
                    ByVal SpecialAllowances1 As Global.System.Nullable(Of Short),  _
                    ByVal SpecialAllowances2 As Global.System.Nullable(Of Short),  _
                    ByVal SpecialAllowances3 As Global.System.Nullable(Of Short),  _
                    ByVal SpecialAllowances4 As Global.System.Nullable(Of Short),  _
                    ByVal SpecialAllowances5 As Global.System.Nullable(Of Short),  _
                    ByVal State As String,  _
                    ByVal StateAllowances As Global.System.Nullable(Of Short),  _
                    ByVal StateDependents As Global.System.Nullable(Of Integer),  _
                    ByVal StateFilingStatus As Global.System.Nullable(Of Short),  _
                    ByVal SupervisorGUID As String,  _
                    ByVal Telephone As String,  _
                    ByVal Uses401k As Global.System.Nullable(Of Boolean),  _
                    ByVal Uses403b As Global.System.Nullable(Of Boolean),  _
                    ByVal Uses408k As Global.System.Nullable(Of Boolean),  _
                    ByVal Uses457b As Global.System.Nullable(Of Boolean),  _
                    ByVal UsesIRA As Global.System.Nullable(Of Boolean),  _
                    ByVal UsesR401k As Global.System.Nullable(Of Boolean),  _
                    ByVal UsesR403b As Global.System.Nullable(Of Boolean),  _
                    ByVal UsesRIRA As Global.System.Nullable(Of Boolean),  _
                    ByVal UsesSIMPLE As Global.System.Nullable(Of Boolean),  _
                    ByVal VacationAccrualCap As Global.System.Nullable(Of Double),  _
                    ByVal VacationAmount As Global.System.Nullable(Of Double),  _
                    ByVal W2IDLocal As String,  _
                    ByVal W2IDState As String,  _
                    ByVal Zipcode As String,  _
                    ByVal Original_EmployeeIndex As Integer,  _
                    ByVal Original_EmployeeID As String,  _
                    ByVal Original_Name As String,  _
                    ByVal Original_EmployeeType As String,  _
                    ByVal Original_EmploymentStatus As Global.System.Nullable(Of Short),  _
                    ByVal Original_eTimeEmpID As String,  _
                    ByVal Original_JobCode As String,  _
                    ByVal Original_PayType As Global.System.Nullable(Of Byte),  _
                    ByVal Original_AdditionalFederalWithholding As Global.System.Nullable(Of Double),  _
                    ByVal Original_AdditionalLocalWithholding As Global.System.Nullable(Of Double),  _
                    ByVal Original_AdditionalStateWithholding As Global.System.Nullable(Of Double),  _
                    ByVal Original_Address1 As String,  _
                    ByVal Original_Address2 As String,  _
                    ByVal Original_BasedOnTaxDate As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BirthDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_City As String,  _
                    ByVal Original_Country As String,  _
                    ByVal Original_CustomField1 As String,  _
                    ByVal Original_CustomField2 As String,  _
                    ByVal Original_CustomField3 As String,  _
                    ByVal Original_CustomField4 As String,  _
                    ByVal Original_CustomField5 As String,  _
                    ByVal Original_DateHired As Global.System.Nullable(Of Date),  _
                    ByVal Original_DateLastRaise As Global.System.Nullable(Of Date),  _
                    ByVal Original_DateTerminated As Global.System.Nullable(Of Date),  _
                    ByVal Original_Deferred As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Department As String,  _
                    ByVal Original_DirectDepositActive As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Division As String,  _
                    ByVal Original_DEPFSAStatus As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Email As String,  _
                    ByVal Original_EmailHome As String,  _
                    ByVal Original_EmergencyName As String,  _
                    ByVal Original_EmergencyPhone1 As String,  _
                    ByVal Original_EmergencyPhone2 As String,  _
                    ByVal Original_EmergencyRelationship As String,  _
                    ByVal Original_EmployeeFirstName As String,  _
                    ByVal Original_EmployeeLastName As String,  _
                    ByVal Original_EmployeeMiddleInitial As String,  _
                    ByVal Original_EmployeeName As String,  _
                    ByVal Original_EmployeeSuffix As String,  _
                    ByVal Original_EthnicOrigin As Global.System.Nullable(Of Short),  _
                    ByVal Original_eTimeBadgeNum As String,  _
                    ByVal Original_eTimeDept As String,  _
                    ByVal Original_eTimeHomeTimeClock As String,  _
                    ByVal Original_eTimePayClass As String,  _
                    ByVal Original_eTimeProfile As String,  _
                    ByVal Original_Extra401k As Global.System.Nullable(Of Double),  _
                    ByVal Original_Extra403b As Global.System.Nullable(Of Double),  _
                    ByVal Original_Extra408k As Global.System.Nullable(Of Double),  _
                    ByVal Original_Extra457b As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraADOPTFSA As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraDEPFSA As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraDEPJOINTFSA As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraIRA As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraMEDFSA As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraR401k As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraR403b As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraRIRA As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraSIMPLE As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraSpecial1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraSpecial2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraSpecial3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraSpecial4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtraSpecial5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ExtSickAccrualMethod As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ExtVacAccrualMethod As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FederalAllowances As Global.System.Nullable(Of Short),  _
                    ByVal Original_FedDeductionAmt As Global.System.Nullable(Of Double),  _
                    ByVal Original_FedDependentAmt As Global.System.Nullable(Of Double),  _
                    ByVal Original_FederalFilingStatus As Global.System.Nullable(Of Short),  _
                    ByVal Original_FedOtherIncomeAmt As Global.System.Nullable(Of Double),  _
                    ByVal Original_FedUseHigherWH As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Gender As Global.System.Nullable(Of Short),  _
                    ByVal Original_GUID As String,  _
                    ByVal Original_HourlyBillingRate As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursPerPayPeriod As Global.System.Nullable(Of Double),  _
                    ByVal Original_I9VerificationDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_I9VerificationStatus As Global.System.Nullable(Of Short),  _
                    ByVal Original_Inactive As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_IsEmployee As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_IsMedInsAvail As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_IsW2ViaEMail As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_JobTitle As String,  _
                    ByVal Original_LastSickAccrualDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LastVacAccrualDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_LocalAllowances As Global.System.Nullable(Of Short),  _
                    ByVal Original_LocalDependents As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LocalFilingStatus As Global.System.Nullable(Of Short),  _
                    ByVal Original_Location As String,  _
                    ByVal Original_MaritalStatus As Global.System.Nullable(Of Short),  _
                    ByVal Original_NextReviewDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_Nickname As String,  _
                    ByVal Original_PayFrequency As Global.System.Nullable(Of Byte),  _
                    ByVal Original_PayMethod As Global.System.Nullable(Of Short),  _
                    ByVal Original_Pension As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PhoneMobile As String,  _
                    ByVal Original_PhoneWork As String,  _
                    ByVal Original_PhotoGUID As String,  _
                    ByVal Original_RehireDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_SalesRep As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_SickAmount As Global.System.Nullable(Of Double),  _
                    ByVal Original_SickTimeAccrualCap As Global.System.Nullable(Of Double),  _
                    ByVal Original_SocialSecurityNumber As String,  _
                    ByVal Original_SpecialAllowances1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SpecialAllowances2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SpecialAllowances3 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SpecialAllowances4 As Global.System.Nullable(Of Short),  _
                    ByVal Original_SpecialAllowances5 As Global.System.Nullable(Of Short),  _
                    ByVal Original_State As String,  _
                    ByVal Original_StateAllowances As Global.System.Nullable(Of Short),  _
                    ByVal Original_StateDependents As Global.System.Nullable(Of Integer),  _
                    ByVal Original_StateFilingStatus As Global.System.Nullable(Of Short),  _
                    ByVal Original_SupervisorGUID As String,  _
                    ByVal Original_Telephone As String,  _
                    ByVal Original_Uses401k As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Uses403b As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Uses408k As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Uses457b As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_UsesIRA As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_UsesR401k As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_UsesR403b As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_UsesRIRA As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_UsesSIMPLE As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_VacationAccrualCap As Global.System.Nullable(Of Double),  _
                    ByVal Original_VacationAmount As Global.System.Nullable(Of Double),  _
                    ByVal Original_W2IDLocal As String,  _
                    ByVal Original_W2IDState As String,  _
                    ByVal Original_Zipcode As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EmployeeIndex,Integer)
            If (EmployeeID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(EmployeeID,String)
            End If
            If (Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Name,String)
            End If
            If (EmployeeType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(EmployeeType,String)
            End If
            If (EmploymentStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(EmploymentStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (eTimeEmpID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(eTimeEmpID,String)
            End If
            If (JobCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(JobCode,String)
            End If
            If (PayType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PayType.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (AdditionalFederalWithholding.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AdditionalFederalWithholding.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (AdditionalLocalWithholding.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AdditionalLocalWithholding.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AdditionalStateWithholding.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AdditionalStateWithholding.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Address1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Address1,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Address2,String)
            End If
            If (BasedOnTaxDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(BasedOnTaxDate.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (BirthDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(BirthDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(City,String)
            End If
            If (Country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Country,String)
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CustomField1,String)
            End If
            If (CustomField2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CustomField2,String)
            End If
            If (CustomField3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CustomField3,String)
            End If
            If (CustomField4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CustomField4,String)
            End If
            If (CustomField5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CustomField5,String)
            End If
            If (DateHired.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DateHired.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DateLastRaise.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DateLastRaise.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DateTerminated.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DateTerminated.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Deferred.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Deferred.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Department Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Department,String)
            End If
            If (DirectDepositActive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DirectDepositActive.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Division Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Division,String)
            End If
            If (DEPFSAStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DEPFSAStatus.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Email,String)
            End If
            If (EmailHome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(EmailHome,String)
            End If
            If (EmergencyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(EmergencyName,String)
            End If
            If (EmergencyPhone1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(EmergencyPhone1,String)
            End If
            If (EmergencyPhone2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(EmergencyPhone2,String)
            End If
            If (EmergencyRelationship Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(EmergencyRelationship,String)
            End If
            If (EmployeeFirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(EmployeeFirstName,String)
            End If
            If (EmployeeLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(EmployeeLastName,String)
            End If
            If (EmployeeMiddleInitial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(EmployeeMiddleInitial,String)
            End If
            If (EmployeeName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(EmployeeName,String)
            End If
            If (EmployeeSuffix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(EmployeeSuffix,String)
            End If
            If (EthnicOrigin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(EthnicOrigin.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (eTimeBadgeNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(eTimeBadgeNum,String)
            End If
            If (eTimeDept Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(eTimeDept,String)
            End If
            If (eTimeHomeTimeClock Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(eTimeHomeTimeClock,String)
            End If
            If (eTimePayClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(eTimePayClass,String)
            End If
            If (eTimeProfile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(eTimeProfile,String)
            End If
            If (Extra401k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Extra401k.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Extra403b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Extra403b.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Extra408k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Extra408k.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Extra457b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Extra457b.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ExtraADOPTFSA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ExtraADOPTFSA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ExtraDEPFSA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ExtraDEPFSA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ExtraDEPJOINTFSA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(ExtraDEPJOINTFSA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ExtraIRA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(ExtraIRA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ExtraMEDFSA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ExtraMEDFSA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ExtraR401k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(ExtraR401k.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ExtraR403b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(ExtraR403b.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ExtraRIRA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(ExtraRIRA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ExtraSIMPLE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(ExtraSIMPLE.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ExtraSpecial1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(ExtraSpecial1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ExtraSpecial2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ExtraSpecial2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ExtraSpecial3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(ExtraSpecial3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ExtraSpecial4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ExtraSpecial4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ExtraSpecial5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(ExtraSpecial5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ExtSickAccrualMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(ExtSickAccrualMethod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (ExtVacAccrualMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(ExtVacAccrualMethod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (FederalAllowances.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(FederalAllowances.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (FedDeductionAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(FedDeductionAmt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (FedDependentAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(FedDependentAmt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (FederalFilingStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(FederalFilingStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (FedOtherIncomeAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(FedOtherIncomeAmt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (FedUseHigherWH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(FedUseHigherWH.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Gender.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Gender.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(GUID,String)
            End If
            If (HourlyBillingRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(HourlyBillingRate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (HoursPerPayPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(HoursPerPayPeriod.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (I9VerificationDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(I9VerificationDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (I9VerificationStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(I9VerificationStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Inactive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Inactive.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (IsEmployee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(IsEmployee.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (IsMedInsAvail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(IsMedInsAvail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (IsW2ViaEMail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(IsW2ViaEMail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (JobTitle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(JobTitle,String)
            End If
            If (LastSickAccrualDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(LastSickAccrualDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (LastVacAccrualDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(LastVacAccrualDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (LocalAllowances.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(LocalAllowances.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (LocalDependents.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(LocalDependents.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (LocalFilingStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(LocalFilingStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Location Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Location,String)
            End If
            If (MaritalStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(MaritalStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (NextReviewDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(NextReviewDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Nickname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Nickname,String)
            End If
            If (PayFrequency.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(PayFrequency.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (PayMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(PayMethod.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Pension.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Pension.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (PhoneMobile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(PhoneMobile,String)
            End If
            If (PhoneWork Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(PhoneWork,String)
            End If
            If (PhotoGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(PhotoGUID,String)
            End If
            If (RehireDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(RehireDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (SalesRep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(SalesRep.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (SickAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(SickAmount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (SickTimeAccrualCap.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(SickTimeAccrualCap.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (SocialSecurityNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(SocialSecurityNumber,String)
            End If
            If (SpecialAllowances1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(SpecialAllowances1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (SpecialAllowances2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(SpecialAllowances2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (SpecialAllowances3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(SpecialAllowances3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (SpecialAllowances4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(SpecialAllowances4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (SpecialAllowances5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(SpecialAllowances5.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(State,String)
            End If
            If (StateAllowances.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(StateAllowances.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (StateDependents.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(StateDependents.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (StateFilingStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(StateFilingStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (SupervisorGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(SupervisorGUID,String)
            End If
            If (Telephone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Telephone,String)
            End If
            If (Uses401k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Uses401k.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Uses403b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Uses403b.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Uses408k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Uses408k.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Uses457b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Uses457b.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (UsesIRA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(UsesIRA.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (UsesR401k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(UsesR401k.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (UsesR403b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(UsesR403b.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (UsesRIRA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(UsesRIRA.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (UsesSIMPLE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(UsesSIMPLE.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (VacationAccrualCap.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(VacationAccrualCap.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (VacationAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(VacationAmount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (W2IDLocal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(W2IDLocal,String)
            End If
            If (W2IDState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(W2IDState,String)
            End If
            If (Zipcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Zipcode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_EmployeeIndex,Integer)
            If (Original_EmployeeID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_EmployeeID,String)
            End If
            If (Original_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Name,String)
            End If
            If (Original_EmployeeType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_EmployeeType,String)
            End If
            If (Original_EmploymentStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_EmploymentStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_eTimeEmpID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_eTimeEmpID,String)
            End If
            If (Original_JobCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_JobCode,String)
            End If
            If (Original_PayType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_PayType.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_AdditionalFederalWithholding.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_AdditionalFederalWithholding.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_AdditionalLocalWithholding.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_AdditionalLocalWithholding.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_AdditionalStateWithholding.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_AdditionalStateWithholding.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_Address1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Address1,String)
            End If
            If (Original_Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Address2,String)
            End If
            If (Original_BasedOnTaxDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_BasedOnTaxDate.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_BirthDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_BirthDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_City,String)
            End If
            If (Original_Country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Country,String)
            End If
            If (Original_CustomField1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_CustomField1,String)
            End If
            If (Original_CustomField2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_CustomField2,String)
            End If
            If (Original_CustomField3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_CustomField3,String)
            End If
            If (Original_CustomField4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_CustomField4,String)
            End If
            If (Original_CustomField5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_CustomField5,String)
            End If
            If (Original_DateHired.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_DateHired.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_DateLastRaise.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_DateLastRaise.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_DateTerminated.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_DateTerminated.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_Deferred.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Deferred.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_Department Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Department,String)
            End If
            If (Original_DirectDepositActive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_DirectDepositActive.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_Division Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Division,String)
            End If
            If (Original_DEPFSAStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_DEPFSAStatus.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_Email,String)
            End If
            If (Original_EmailHome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_EmailHome,String)
            End If
            If (Original_EmergencyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_EmergencyName,String)
            End If
            If (Original_EmergencyPhone1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_EmergencyPhone1,String)
            End If
            If (Original_EmergencyPhone2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_EmergencyPhone2,String)
            End If
            If (Original_EmergencyRelationship Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_EmergencyRelationship,String)
            End If
            If (Original_EmployeeFirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_EmployeeFirstName,String)
            End If
            If (Original_EmployeeLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_EmployeeLastName,String)
            End If
            If (Original_EmployeeMiddleInitial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_EmployeeMiddleInitial,String)
            End If
            If (Original_EmployeeName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_EmployeeName,String)
            End If
            If (Original_EmployeeSuffix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_EmployeeSuffix,String)
            End If
            If (Original_EthnicOrigin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_EthnicOrigin.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_eTimeBadgeNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_eTimeBadgeNum,String)
            End If
            If (Original_eTimeDept Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_eTimeDept,String)
            End If
            If (Original_eTimeHomeTimeClock Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_eTimeHomeTimeClock,String)
            End If
            If (Original_eTimePayClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_eTimePayClass,String)
            End If
            If (Original_eTimeProfile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_eTimeProfile,String)
            End If
            If (Original_Extra401k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Extra401k.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_Extra403b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Extra403b.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_Extra408k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_Extra408k.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_Extra457b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_Extra457b.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraADOPTFSA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_ExtraADOPTFSA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraDEPFSA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_ExtraDEPFSA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraDEPJOINTFSA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_ExtraDEPJOINTFSA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraIRA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_ExtraIRA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraMEDFSA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_ExtraMEDFSA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraR401k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_ExtraR401k.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraR403b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_ExtraR403b.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraRIRA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_ExtraRIRA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraSIMPLE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_ExtraSIMPLE.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraSpecial1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_ExtraSpecial1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraSpecial2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_ExtraSpecial2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraSpecial3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_ExtraSpecial3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraSpecial4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_ExtraSpecial4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtraSpecial5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_ExtraSpecial5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtSickAccrualMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_ExtSickAccrualMethod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (Original_ExtVacAccrualMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_ExtVacAccrualMethod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            End If
            If (Original_FederalAllowances.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_FederalAllowances.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            If (Original_FedDeductionAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_FedDeductionAmt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            End If
            If (Original_FedDependentAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_FedDependentAmt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            End If
            If (Original_FederalFilingStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_FederalFilingStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            End If
            If (Original_FedOtherIncomeAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_FedOtherIncomeAmt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (Original_FedUseHigherWH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_FedUseHigherWH.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            End If
            If (Original_Gender.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_Gender.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_GUID,String)
            End If
            If (Original_HourlyBillingRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_HourlyBillingRate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursPerPayPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_HoursPerPayPeriod.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            End If
            If (Original_I9VerificationDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_I9VerificationDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            End If
            If (Original_I9VerificationStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_I9VerificationStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            End If
            If (Original_Inactive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_Inactive.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            End If
            If (Original_IsEmployee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_IsEmployee.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            End If
            If (Original_IsMedInsAvail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_IsMedInsAvail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            End If
            If (Original_IsW2ViaEMail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_IsW2ViaEMail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (Original_JobTitle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_JobTitle,String)
            End If
            If (Original_LastSickAccrualDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_LastSickAccrualDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (Original_LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            End If
            If (Original_LastVacAccrualDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_LastVacAccrualDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            End If
            If (Original_LocalAllowances.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_LocalAllowances.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = Global.System.DBNull.Value
            End If
            If (Original_LocalDependents.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_LocalDependents.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = Global.System.DBNull.Value
            End If
            If (Original_LocalFilingStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_LocalFilingStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = Global.System.DBNull.Value
            End If
            If (Original_Location Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_Location,String)
            End If
            If (Original_MaritalStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_MaritalStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = Global.System.DBNull.Value
            End If
            If (Original_NextReviewDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_NextReviewDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = Global.System.DBNull.Value
            End If
            If (Original_Nickname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_Nickname,String)
            End If
            If (Original_PayFrequency.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_PayFrequency.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = Global.System.DBNull.Value
            End If
            If (Original_PayMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_PayMethod.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = Global.System.DBNull.Value
            End If
            If (Original_Pension.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_Pension.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = Global.System.DBNull.Value
            End If
            If (Original_PhoneMobile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_PhoneMobile,String)
            End If
            If (Original_PhoneWork Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_PhoneWork,String)
            End If
            If (Original_PhotoGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_PhotoGUID,String)
            End If
            If (Original_RehireDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_RehireDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = Global.System.DBNull.Value
            End If
            If (Original_SalesRep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_SalesRep.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = Global.System.DBNull.Value
            End If
            If (Original_SickAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_SickAmount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = Global.System.DBNull.Value
            End If
            If (Original_SickTimeAccrualCap.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_SickTimeAccrualCap.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = Global.System.DBNull.Value
            End If
            If (Original_SocialSecurityNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_SocialSecurityNumber,String)
            End If
            If (Original_SpecialAllowances1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_SpecialAllowances1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = Global.System.DBNull.Value
            End If
            If (Original_SpecialAllowances2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_SpecialAllowances2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = Global.System.DBNull.Value
            End If
            If (Original_SpecialAllowances3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_SpecialAllowances3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = Global.System.DBNull.Value
            End If
            If (Original_SpecialAllowances4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_SpecialAllowances4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = Global.System.DBNull.Value
            End If
            If (Original_SpecialAllowances5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_SpecialAllowances5.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = Global.System.DBNull.Value
            End If
            If (Original_State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_State,String)
            End If
            If (Original_StateAllowances.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_StateAllowances.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = Global.System.DBNull.Value
            End If
            If (Original_StateDependents.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_StateDependents.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = Global.System.DBNull.Value
            End If
            If (Original_StateFilingStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_StateFilingStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = Global.System.DBNull.Value
            End If
            If (Original_SupervisorGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_SupervisorGUID,String)
            End If
            If (Original_Telephone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_Telephone,String)
            End If
            If (Original_Uses401k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_Uses401k.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = Global.System.DBNull.Value
            End If
            If (Original_Uses403b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(Original_Uses403b.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = Global.System.DBNull.Value
            End If
            If (Original_Uses408k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(Original_Uses408k.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = Global.System.DBNull.Value
            End If
            If (Original_Uses457b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(Original_Uses457b.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = Global.System.DBNull.Value
            End If
            If (Original_UsesIRA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(Original_UsesIRA.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = Global.System.DBNull.Value
            End If
            If (Original_UsesR401k.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(Original_UsesR401k.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = Global.System.DBNull.Value
            End If
            If (Original_UsesR403b.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(Original_UsesR403b.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = Global.System.DBNull.Value
            End If
            If (Original_UsesRIRA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(Original_UsesRIRA.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = Global.System.DBNull.Value
            End If
            If (Original_UsesSIMPLE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(Original_UsesSIMPLE.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = Global.System.DBNull.Value
            End If
            If (Original_VacationAccrualCap.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(Original_VacationAccrualCap.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = Global.System.DBNull.Value
            End If
            If (Original_VacationAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(Original_VacationAmount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = Global.System.DBNull.Value
            End If
            If (Original_W2IDLocal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(Original_W2IDLocal,String)
            End If
            If (Original_W2IDState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(Original_W2IDState,String)
            End If
            If (Original_Zipcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(Original_Zipcode,String)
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
