' Exposes licensing and trial checks to COM clients through one Register instance that the
' constructor creates and, when it has no software name yet, seeds from StartupSettings. A caller
' may first pass a company name and key to sb_CheckAuthorization, which records the name in
' StartupSettings.EmptyValue. TestSecurity uses that recorded name to decide whether a failed
' third-party authorization is refused outright or falls back to the registration and trial
' checks, which can end in the registration dialog. StartupSettings.BypassSecurity short-circuits
' the dialog and the registered checks.
Option Explicit On

Imports SyreRex.SyreRex

<ComClass("6b9bf8f8-ed0e-4d9a-b3a5-2719fae14461", "4d90f9e4-c2d1-4397-965d-590a986280ec", "1a6c73ed-938b-4f09-89a3-f7ef574183b5")>
Public Class Registration

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "6b9bf8f8-ed0e-4d9a-b3a5-2719fae14461"
    Public Const InterfaceId As String = "4d90f9e4-c2d1-4397-965d-590a986280ec"
    Public Const EventsId As String = "1a6c73ed-938b-4f09-89a3-f7ef574183b5"
#End Region

    ''' <summary>
    ''' Every member delegates to this one Register; if creating it in New throws, the exception is
    ''' only logged, so the field stays Nothing.
    ''' </summary>
    Private oReg As Register

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters, otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    Public Sub New()
        MyBase.New()
        Const sHeader As String = "Try-Registration.sub-New"
        Try
            oReg = New Register

            ' Settings are copied only while the Register has no software name, so a name it
            ' already holds is kept along with the other values.
            If oReg.SoftwareName = String.Empty Then
                oReg.SoftwareName = StartupSettings.SoftwareName
                oReg.RegFilePath = StartupSettings.PrimaryDataFile
                oReg.HideFilePath = StartupSettings.SecondaryDataFile
                ' The trial and initial-trial values both come from the 4Dll settings, while the
                ' DLL values come from the plain trial settings.
                oReg.TrialPeriodDays = StartupSettings.TrialPeriodDays4Dll
                oReg.TrialRuns = StartupSettings.TrialRuns4Dll
                oReg.DLLPeriodDays = StartupSettings.TrialPeriodDays
                oReg.DLLRuns = StartupSettings.TrialRuns
                oReg.InitialTrialDays = StartupSettings.TrialPeriodDays4Dll
                oReg.InitialTrialRuns = StartupSettings.TrialRuns4Dll
                oReg.Identifier = StartupSettings.Identifier
                oReg.VendorContactText = StartupSettings.ContactInfo
            End If

        Catch ex As Exception
            LogWriter.WriteLogAndNotify(sHeader, ex.Message, SettingsAccess.AppSettings.bDisplayMessages, ex.ToString(), String.Empty)
        Finally

        End Try
    End Sub

    Public Sub sb_CheckAuthorization(ByVal sCompanyName As String, ByVal sDLL_Key As String)
        ' Recording a non-empty company name here is what makes TestSecurity refuse a caller that
        ' fails the third-party authorization, instead of falling through to the registration
        ' checks.
        StartupSettings.EmptyValue = sCompanyName
        oReg.sb_CheckAuthorization(sCompanyName, sDLL_Key)
    End Sub
    Public Sub ShowRegistrationForm()

        If StartupSettings.BypassSecurity Then Exit Sub

        oReg.ShowDialog()

    End Sub
    Public ReadOnly Property Registered() As Boolean
        Get
            ' Pending window messages are processed before the registration state is read.
            System.Windows.Forms.Application.DoEvents()

            If StartupSettings.BypassSecurity Then Return True

            Return oReg.Registered
        End Get
    End Property
    Public ReadOnly Property TestSecurity() As Boolean
        Get
            Const sHeader As String = "Try TestSecurity"

            TestSecurity = False

            Try

                ' Authorized third party gives True at once; not authorized with no recorded
                ' company name jumps to the registration checks; not authorized with a name shows
                ' the message and gives False.
                If Not (oReg.IsAuthorized3P) Then

                    If StartupSettings.EmptyValue = String.Empty Then
                        GoTo Try_Registration
                    End If

                    MessageBox.Show(StartupSettings.SoftwareName & " does not support the third party application you are using to launch it.", "Unauthorized 3P application.", MessageBoxButtons.OK)
                    TestSecurity = False
                    Exit Try

                Else

                    TestSecurity = True
                    Exit Try
                End If

Try_Registration:

                ' Or does not short-circuit, so oReg.Registered is still evaluated when
                ' BypassSecurity is set.
                If oReg.Registered Or StartupSettings.BypassSecurity Then
                    TestSecurity = True
                    Exit Try
                End If

                If oReg.DaysLeft > 0 Then
                    TestSecurity = True
                    Exit Try
                End If


                ' The dialog appears only when the product is unregistered and no trial days
                ' remain; the state is read again after it closes.
                oReg.ShowDialog()

                If oReg.Registered Or oReg.DaysLeft > 0 Then
                    TestSecurity = True
                Else
                    TestSecurity = False
                End If

            Catch ex As Exception
                ' On an exception the value reached so far is returned, which is False unless an
                ' earlier step set it True.
                LogWriter.WriteLogAndNotify(sHeader, ex.Message, SettingsAccess.AppSettings.bDisplayMessages, ex.ToString(), String.Empty)
                Return TestSecurity
            Finally

            End Try

            Return TestSecurity
        End Get
    End Property
    Public ReadOnly Property IsDemo() As Boolean
        Get
            Return StartupSettings.IsDemo
        End Get
    End Property
    Public ReadOnly Property ProductName() As String
        Get
            Return oReg.SoftwareName
        End Get
    End Property
    Public ReadOnly Property FingerPrint() As String
        Get
            Return oReg.FingerPrint
        End Get
    End Property
    Public ReadOnly Property IsAuthorized3P() As Boolean
        Get
            Return oReg.IsAuthorized3P
        End Get
    End Property

    Public ReadOnly Property ProductVersion() As String
        Get
            Return Application.ProductVersion
        End Get
    End Property
    Public ReadOnly Property DaysLeft() As Integer
        Get
            Return oReg.DaysLeft
        End Get
    End Property
    Public ReadOnly Property RunsLeft() As Integer
        Get
            ' Reports the Register's TrialRuns, which New seeds from TrialRuns4Dll when it fills
            ' in the settings.
            Return oReg.TrialRuns
        End Get
    End Property
End Class
