Option Strict Off
Option Explicit On

Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class EmployeesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
            Return Me.Update(Original_EmployeeIndex, EmployeeID, Name, EmployeeType, EmploymentStatus, eTimeEmpID, JobCode, PayType, AdditionalFederalWithholding, AdditionalLocalWithholding, AdditionalStateWithholding, Address1, Address2, BasedOnTaxDate, BirthDate, City, Country, CustomField1, CustomField2, CustomField3, CustomField4, CustomField5, DateHired, DateLastRaise, DateTerminated, Deferred, Department, DirectDepositActive, Division, DEPFSAStatus, Email, EmailHome, EmergencyName, EmergencyPhone1, EmergencyPhone2, EmergencyRelationship, EmployeeFirstName, EmployeeLastName, EmployeeMiddleInitial, EmployeeName, EmployeeSuffix, EthnicOrigin, eTimeBadgeNum, eTimeDept, eTimeHomeTimeClock, eTimePayClass, eTimeProfile, Extra401k, Extra403b, Extra408k, Extra457b, ExtraADOPTFSA, ExtraDEPFSA, ExtraDEPJOINTFSA, ExtraIRA, ExtraMEDFSA, ExtraR401k, ExtraR403b, ExtraRIRA, ExtraSIMPLE, ExtraSpecial1, ExtraSpecial2, ExtraSpecial3, ExtraSpecial4, ExtraSpecial5, ExtSickAccrualMethod, ExtVacAccrualMethod, FederalAllowances, FedDeductionAmt, FedDependentAmt, FederalFilingStatus, FedOtherIncomeAmt, FedUseHigherWH, Gender, GUID, HourlyBillingRate, HoursPerPayPeriod, I9VerificationDate, I9VerificationStatus, Inactive, IsEmployee, IsMedInsAvail, IsW2ViaEMail, JobTitle, LastSickAccrualDate, LastUpdateCounter, LastVacAccrualDate, LocalAllowances, LocalDependents, LocalFilingStatus, Location, MaritalStatus, NextReviewDate, Nickname, PayFrequency, PayMethod, Pension, PhoneMobile, PhoneWork, PhotoGUID, RehireDate, SalesRep, SickAmount, SickTimeAccrualCap, SocialSecurityNumber, SpecialAllowances1, SpecialAllowances2, SpecialAllowances3, SpecialAllowances4, SpecialAllowances5, State, StateAllowances, StateDependents, StateFilingStatus, SupervisorGUID, Telephone, Uses401k, Uses403b, Uses408k, Uses457b, UsesIRA, UsesR401k, UsesR403b, UsesRIRA, UsesSIMPLE, VacationAccrualCap, VacationAmount, W2IDLocal, W2IDState, Zipcode, Original_EmployeeIndex, Original_EmployeeID, Original_Name, Original_EmployeeType, Original_EmploymentStatus, Original_eTimeEmpID, Original_JobCode, Original_PayType, Original_AdditionalFederalWithholding, Original_AdditionalLocalWithholding, Original_AdditionalStateWithholding, Original_Address1, Original_Address2, Original_BasedOnTaxDate, Original_BirthDate, Original_City, Original_Country, Original_CustomField1, Original_CustomField2, Original_CustomField3, Original_CustomField4, Original_CustomField5, Original_DateHired, Original_DateLastRaise, Original_DateTerminated, Original_Deferred, Original_Department, Original_DirectDepositActive, Original_Division, Original_DEPFSAStatus, Original_Email, Original_EmailHome, Original_EmergencyName, Original_EmergencyPhone1, Original_EmergencyPhone2, Original_EmergencyRelationship, Original_EmployeeFirstName, Original_EmployeeLastName, Original_EmployeeMiddleInitial, Original_EmployeeName, Original_EmployeeSuffix, Original_EthnicOrigin, Original_eTimeBadgeNum, Original_eTimeDept, Original_eTimeHomeTimeClock, Original_eTimePayClass, Original_eTimeProfile, Original_Extra401k, Original_Extra403b, Original_Extra408k, Original_Extra457b, Original_ExtraADOPTFSA, Original_ExtraDEPFSA, Original_ExtraDEPJOINTFSA, Original_ExtraIRA, Original_ExtraMEDFSA, Original_ExtraR401k, Original_ExtraR403b, Original_ExtraRIRA, Original_ExtraSIMPLE, Original_ExtraSpecial1, Original_ExtraSpecial2, Original_ExtraSpecial3, Original_ExtraSpecial4, Original_ExtraSpecial5, Original_ExtSickAccrualMethod, Original_ExtVacAccrualMethod, Original_FederalAllowances, Original_FedDeductionAmt, Original_FedDependentAmt, Original_FederalFilingStatus, Original_FedOtherIncomeAmt, Original_FedUseHigherWH, Original_Gender, Original_GUID, Original_HourlyBillingRate, Original_HoursPerPayPeriod, Original_I9VerificationDate, Original_I9VerificationStatus, Original_Inactive, Original_IsEmployee, Original_IsMedInsAvail, Original_IsW2ViaEMail, Original_JobTitle, Original_LastSickAccrualDate, Original_LastUpdateCounter, Original_LastVacAccrualDate, Original_LocalAllowances, Original_LocalDependents, Original_LocalFilingStatus, Original_Location, Original_MaritalStatus, Original_NextReviewDate, Original_Nickname, Original_PayFrequency, Original_PayMethod, Original_Pension, Original_PhoneMobile, Original_PhoneWork, Original_PhotoGUID, Original_RehireDate, Original_SalesRep, Original_SickAmount, Original_SickTimeAccrualCap, Original_SocialSecurityNumber, Original_SpecialAllowances1, Original_SpecialAllowances2, Original_SpecialAllowances3, Original_SpecialAllowances4, Original_SpecialAllowances5, Original_State, Original_StateAllowances, Original_StateDependents, Original_StateFilingStatus, Original_SupervisorGUID, Original_Telephone, Original_Uses401k, Original_Uses403b, Original_Uses408k, Original_Uses457b, Original_UsesIRA, Original_UsesR401k, Original_UsesR403b, Original_UsesRIRA, Original_UsesSIMPLE, Original_VacationAccrualCap, Original_VacationAmount, Original_W2IDLocal, Original_W2IDState, Original_Zipcode)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function ClearEmployees() As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteEmployeeByID(ByVal EmployeeID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (EmployeeID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(EmployeeID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetIndexForEmployeeID(ByVal EmployeeID As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            If (EmployeeID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(EmployeeID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
    End Class
    
End Namespace
