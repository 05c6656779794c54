Option Strict Off
Option Explicit On

Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class CompanyInformationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
            Return Me.Update(Original_CompanyIndex, Address1, Address2, ArchiveDescription, City, CompanyEBPStatus, CompanyName, CompanySpecial1GUID, CompanyType, Contact, Country, DateLastAccessTest, DBN, DBNGUIDKey, DBNServer, DirDepAccountNumber, DirDepAccountType, DirDepActive, DirDepAuthorized, DirDepCashAccount, DirDepCreditLimit, DirDepFeeExpAccount, DirDepNextPayRDate, DirDepPayRDay, DirDepPayRDayTwo, DirDepPayRFrequency, DirDepPreNoteGUID, DirDepPreNtStat, DirDepPreNtStatDate, DirDepRoutingNumber, Email, eTimeIndex, ExpirationInterval, ExtendedType, FaxNumber, FEIN, FPPSEnabled, IntervalType, IsCashBasis, LastArchiveDate, LastUpdateCounter, LoginAdminResetOnly, LoginAttempts, LoginIsLockoutInHrs, LoginLockoutDuration, LoginLockoutEnabled, Name, OldDirDepCreditLimit, PhoneNumber, PostingType, SEIN, State, SUIN, UseETime, UseAuditTrail, Version, WebSite, Zipcode, Original_CompanyIndex, Original_Address1, Original_Address2, Original_ArchiveDescription, Original_City, Original_CompanyEBPStatus, Original_CompanyName, Original_CompanySpecial1GUID, Original_CompanyType, Original_Contact, Original_Country, Original_DateLastAccessTest, Original_DBN, Original_DBNGUIDKey, Original_DBNServer, Original_DirDepAccountNumber, Original_DirDepAccountType, Original_DirDepActive, Original_DirDepAuthorized, Original_DirDepCashAccount, Original_DirDepCreditLimit, Original_DirDepFeeExpAccount, Original_DirDepNextPayRDate, Original_DirDepPayRDay, Original_DirDepPayRDayTwo, Original_DirDepPayRFrequency, Original_DirDepPreNoteGUID, Original_DirDepPreNtStat, Original_DirDepPreNtStatDate, Original_DirDepRoutingNumber, Original_Email, Original_eTimeIndex, Original_ExpirationInterval, Original_ExtendedType, Original_FaxNumber, Original_FEIN, Original_FPPSEnabled, Original_IntervalType, Original_IsCashBasis, Original_LastArchiveDate, Original_LastUpdateCounter, Original_LoginAdminResetOnly, Original_LoginAttempts, Original_LoginIsLockoutInHrs, Original_LoginLockoutDuration, Original_LoginLockoutEnabled, Original_Name, Original_OldDirDepCreditLimit, Original_PhoneNumber, Original_PostingType, Original_SEIN, Original_State, Original_SUIN, Original_UseETime, Original_UseAuditTrail, Original_Version, Original_WebSite, Original_Zipcode)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function ClearCompanyInformation() As Integer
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function MaxCompanyIndex() As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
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
