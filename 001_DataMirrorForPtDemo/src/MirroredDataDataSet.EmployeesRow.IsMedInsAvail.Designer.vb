Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsMedInsAvail() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.IsMedInsAvailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column IsMedInsAvail in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.IsMedInsAvailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsW2ViaEMail() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.IsW2ViaEMailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column IsW2ViaEMail in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.IsW2ViaEMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobTitle() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.JobTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column JobTitle in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.JobTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastSickAccrualDate() As Date
            Get
                Try 
                    Return CType(Me(Me._employeesTable.LastSickAccrualDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column LastSickAccrualDate in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.LastSickAccrualDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastUpdateCounter() As Integer
            Get
                Try 
                    Return CType(Me(Me._employeesTable.LastUpdateCounterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column LastUpdateCounter in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.LastUpdateCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastVacAccrualDate() As Date
            Get
                Try 
                    Return CType(Me(Me._employeesTable.LastVacAccrualDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column LastVacAccrualDate in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.LastVacAccrualDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocalAllowances() As Short
            Get
                Try 
                    Return CType(Me(Me._employeesTable.LocalAllowancesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column LocalAllowances in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.LocalAllowancesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocalFilingStatus() As Short
            Get
                Try 
                    Return CType(Me(Me._employeesTable.LocalFilingStatusColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column LocalFilingStatus in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.LocalFilingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Location in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaritalStatus() As Short
            Get
                Try 
                    Return CType(Me(Me._employeesTable.MaritalStatusColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column MaritalStatus in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.MaritalStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NextReviewDate() As Date
            Get
                Try 
                    Return CType(Me(Me._employeesTable.NextReviewDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column NextReviewDate in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.NextReviewDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nickname() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.NicknameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Nickname in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.NicknameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayFrequency() As Byte
            Get
                Try 
                    Return CType(Me(Me._employeesTable.PayFrequencyColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PayFrequency in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.PayFrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayMethod() As Short
            Get
                Try 
                    Return CType(Me(Me._employeesTable.PayMethodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PayMethod in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.PayMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pension() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.PensionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Pension in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.PensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhoneMobile() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.PhoneMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PhoneMobile in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.PhoneMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhoneWork() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.PhoneWorkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PhoneWork in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.PhoneWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhotoGUID() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.PhotoGUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PhotoGUID in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.PhotoGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RehireDate() As Date
            Get
                Try 
                    Return CType(Me(Me._employeesTable.RehireDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column RehireDate in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.RehireDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesRep() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.SalesRepColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SalesRep in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.SalesRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SickAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._employeesTable.SickAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SickAmount in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.SickAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SickTimeAccrualCap() As Double
            Get
                Try 
                    Return CType(Me(Me._employeesTable.SickTimeAccrualCapColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SickTimeAccrualCap in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.SickTimeAccrualCapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocialSecurityNumber() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.SocialSecurityNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SocialSecurityNumber in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.SocialSecurityNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecialAllowances1() As Short
            Get
                Try 
                    Return CType(Me(Me._employeesTable.SpecialAllowances1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SpecialAllowances1 in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.SpecialAllowances1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecialAllowances2() As Short
            Get
                Try 
                    Return CType(Me(Me._employeesTable.SpecialAllowances2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SpecialAllowances2 in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.SpecialAllowances2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecialAllowances3() As Short
            Get
                Try 
                    Return CType(Me(Me._employeesTable.SpecialAllowances3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SpecialAllowances3 in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.SpecialAllowances3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecialAllowances4() As Short
            Get
                Try 
                    Return CType(Me(Me._employeesTable.SpecialAllowances4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SpecialAllowances4 in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.SpecialAllowances4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpecialAllowances5() As Short
            Get
                Try 
                    Return CType(Me(Me._employeesTable.SpecialAllowances5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SpecialAllowances5 in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.SpecialAllowances5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column State in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateAllowances() As Short
            Get
                Try 
                    Return CType(Me(Me._employeesTable.StateAllowancesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column StateAllowances in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.StateAllowancesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateFilingStatus() As Short
            Get
                Try 
                    Return CType(Me(Me._employeesTable.StateFilingStatusColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column StateFilingStatus in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.StateFilingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SupervisorGUID() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.SupervisorGUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SupervisorGUID in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.SupervisorGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telephone() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Telephone in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.TelephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uses401k() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.Uses401kColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Uses401k in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.Uses401kColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uses403b() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.Uses403bColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Uses403b in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.Uses403bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uses408k() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.Uses408kColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Uses408k in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.Uses408kColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uses457b() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.Uses457bColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Uses457b in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.Uses457bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsesIRA() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.UsesIRAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column UsesIRA in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.UsesIRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsesR401k() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.UsesR401kColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column UsesR401k in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.UsesR401kColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsesR403b() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.UsesR403bColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column UsesR403b in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.UsesR403bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsesRIRA() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.UsesRIRAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column UsesRIRA in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.UsesRIRAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
