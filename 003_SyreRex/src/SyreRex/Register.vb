Imports System.IO
Imports System.Windows.Forms

Namespace SyreRex
<ComClass(Register.ClassId, Register.InterfaceId, Register.EventsId)> _
Public Class Register

#Region "ComClass GUIDs"
    Public Const ClassId As String = "DFDFA423-7E53-4eea-A976-9B3FEA4321D4"
    Public Const InterfaceId As String = "0602ED39-6124-4ef2-9CAB-D758B2DB20E3"
    Public Const EventsId As String = "F1D69B57-A3C0-4f94-9D6F-0891B818AE7A"
#End Region

    ''' <summary>
    ''' A non-bindable string which holds the fingerprint of the current software
    ''' </summary>
    ''' <remarks></remarks>
    Dim sFingerPrint As String = String.Empty

    ''' <summary>
    ''' A non-bindable string for use internally in the class, it will hold the encoded fingerprint
    ''' </summary>
    ''' <remarks></remarks>
    Dim sSecureFingerPrint As String = String.Empty

    ''' <summary>
    ''' A non-bindable string used internally, to hold the fingerprint read from the hide file.
    ''' </summary>
    ''' <remarks></remarks>
    Dim sReadFingerPrint As String = String.Empty

#Region "Triple DES Encryption"
    Dim btKEY As Byte()
    Dim btKEY1 As Byte() = New Byte(23) {}
    Dim btKEY2 As Byte() = New Byte(23) {}
    Dim btKEY3 As Byte() = New Byte(23) {}
    Dim btKEY4 As Byte() = New Byte(23) {}
    Dim btKEY5 As Byte() = New Byte(23) {}
    Dim btKEY6 As Byte() = New Byte(23) {}
    Dim btKEY7 As Byte() = New Byte(23) {}
    Dim btKEY8 As Byte() = New Byte(23) {}
    Dim btKEY9 As Byte() = New Byte(23) {}
    Dim btKEY10 As Byte() = New Byte(23) {}
    Dim btKEY11 As Byte() = New Byte(23) {}
    Dim btKEY12 As Byte() = New Byte(23) {}
#End Region

    ''' <summary>
    ''' An enum to identify the type of run the App is about to start.
    ''' Trial: This is a Trial run.
    ''' Full: Authorized Run. 
    ''' Expired: NO more runs and not registered.
    ''' UnKnown: Has not been defined yet.
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum RunTypes
        Trial = 0
        Full = 1
        Expired = 2
        UnKnown = 3
    End Enum

    Public Sub sb_CheckAuthorization(ByVal sCompanyName As String, ByVal sDLL_Key As String)

        Dim ClsLibUseCntWSObj As New cls_LibUseCountWS

        Dim objTransformer As New TextTransformer

        If sCompanyName = String.Empty Then sCompanyName = "Beldavia"

        Dim sVerifyKey As String

        sVerifyKey = objTransformer.TransformText(sCompanyName, Identifier)

        If sVerifyKey <> String.Empty AndAlso sDLL_Key = sVerifyKey Then

            Try

                If IO.File.Exists(HideFilePath) Then sb_ReWriteHideFile()

                If FingerPrint <> sReadFingerPrint Then
                    sFingerPrint = FingerPrint
                    SaveState()

                    If ClsLibUseCntWSObj.IsConnectionAvailable Then
                        With ClsLibUseCntWSObj
                            .PCompanyName = sCompanyName
                            .PFingerPrint = FingerPrint
                            .PProductName = SoftwareName
                            .PVersion = Application.ProductVersion
                            .Register()
                        End With

                    End If


                End If

            Catch
            Finally
                AppState._isActivated = True
            End Try

        Else
            AppState._isActivated = False
        End If

    End Sub

#Region "Private Methods"
    ''' <summary>
    ''' A sub to perform Initialization tasks on this Class
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Initialize()

        Try

            BuildFingerPrint()
            BuildLicenseKey()
        Catch ex As Exception
            Throw New ApplicationException(StringTable.ii(-1133687450) & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A sub to build the license key from the fingerprint and the identifier.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub BuildLicenseKey()
        Try
            Dim objTransformer As New TextTransformer

            sSecureFingerPrint = objTransformer.TransformText(sFingerPrint, Identifier)

        Catch ex As Exception
            Throw New ApplicationException(StringTable.ii(-1133687492) & ex.Message)
        End Try

    End Sub

   
    ''' <summary>
    ''' To Decrement one Trial run from the given value.
    ''' That could be either Decrement a previous call (That's fired the Trial_Reg_Dialog)
    ''' or Decrement the last run before being expired!
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DecrementTrialRuns()
        AppState._statusCode -= 1
        Try
            SaveState()
        Catch ex As Exception
            Throw New ApplicationException("Decrement Trail Runs " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A Function to check the run type and report to the software it should run normally/trial/locked down!
    ''' </summary>
    ''' <remarks></remarks>
    Public Function ShowDialog() As RunTypes
        Dim dlg As New ErrorLogger
        Dim sKeyCode As String = StringTable.ii(-1133687376)
        Dim eRunTypes As RunTypes
        Dim dlgRes As DialogResult

        Try
            If Not AppState._isChecked Then
                AppState._isChecked = True
                Initialize()
            End If

            If b_CheckFileExists() Then
                eRunTypes = RunTypes.Full
                Return eRunTypes
            End If

            Dim dlgVar As RegistrationForm
            dlgVar = New RegistrationForm(sFingerPrint, sSecureFingerPrint, i_Get_Days_Left(), AppState._statusCode, AppState._companyName)
            AppState._statusCode = AppState._statusCode - 1
            SaveState()
            dlgRes = dlgVar.ShowDialog()

            If dlgRes = System.Windows.Forms.DialogResult.OK Then
                Dim i As Byte
                i = dlgVar.LicenseType()
                If i = 0 Then

                    sb_WriteRegistryFile()

                    eRunTypes = RunTypes.Full
                    Return eRunTypes
                ElseIf i = 1 Then

                    AppState._timeoutSeconds = dlgVar.LicensedMonth()
                    AppState._statusCode = dlgVar.LicensedDay() + 1
                    SaveState()
                    ShowDialog()
                ElseIf i = 2 Then
                    Try
                        Kill(AppState._productCode)
                    Catch ex As Exception

                    End Try
                    ShowDialog()
                ElseIf i = 3 Then

                    AppState._timeoutSeconds = AppState._retryDelay
                    AppState._statusCode = AppState._errorCode + 1
                    SaveState()
                    ShowDialog()

                End If

                eRunTypes = RunTypes.Trial
            Else
                If dlgRes = System.Windows.Forms.DialogResult.Retry Then
                    If AppState._timeoutSeconds <= 0 Or AppState._statusCode <= 0 Then
                        eRunTypes = RunTypes.Expired
                    Else
                        eRunTypes = RunTypes.Trial
                    End If
                Else

                    eRunTypes = RunTypes.Expired
                End If

            End If

        Catch ex As Exception
            eRunTypes = RunTypes.Expired
            dlg.WriteLog(StringTable.ii(-1133687376), ex.Message, ex.ToString, True, "3P", String.Empty)
        Finally
            ShowDialog = eRunTypes
            dlg = Nothing
        End Try

    End Function

    ''' <summary>
    ''' A sub to write the encoded fingerprint to the registration file at RegFilePath.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub sb_WriteRegistryFile()
        Dim objWriteUnreadText As New FileReadWrite

        Try
            objWriteUnreadText.WriteFile(AppState._productCode, sSecureFingerPrint)
            GC.Collect()
        Catch ex As Exception
            Throw New ApplicationException("Writing Data" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A function to return True if the registered keyfile exists 
    ''' and False if not.
    ''' Also will write the data from Mem to FIle if it's missing and if
    ''' the RegFilePath is defined 
    ''' </summary>
    ''' <returns>boolean</returns>
    ''' <remarks></remarks>
    Private Function b_CheckFileExists() As Boolean
        Dim bFileExists As Boolean
        Dim dlg As ErrorLogger
        Dim ReadReg_KeyFile As String = String.Empty

        Dim objReadUnreadText As New FileReadWrite

        dlg = New ErrorLogger
        bFileExists = False

        Try
            Try
                ReadReg_KeyFile = objReadUnreadText.ReadFile(AppState._productCode)
                GC.Collect()
            Catch ex As Exception
                If AppState._productCode.Length > 0 Then
                    sb_WriteRegistryFile() ' Write data from Memory to empty registration file
                End If
            End Try

            If sSecureFingerPrint.Length = 0 Then

                Try
                    BuildFingerPrint()  'Generate a fingerprint to find out if this file is for this DLL
                Catch ex As Exception
                    dlg.WriteLog(StringTable.ii(-1133687308), StringTable.ii(-1133687333), ex.ToString, True, "3P", String.Empty)
                End Try


                Try
                    BuildLicenseKey()
                Catch ex As Exception
                    dlg.WriteLog(StringTable.ii(-1133687308), StringTable.ii(-1133687242), ex.ToString, True, "3P", String.Empty)
                End Try

            End If

            If sSecureFingerPrint = String.Empty Or ReadReg_KeyFile = String.Empty Then
                bFileExists = False
            ElseIf sSecureFingerPrint = ReadReg_KeyFile Then
                bFileExists = True
            Else
                bFileExists = False
            End If

        Catch ex As Exception
            bFileExists = False
            dlg.WriteLog(StringTable.ii(-1133687308), ex.Message, ex.ToString, True, "3P", String.Empty)
        Finally
            dlg = Nothing
            b_CheckFileExists = bFileExists
        End Try

    End Function

    ''' <summary>
    ''' A function to calculate the days betwween current date and Hidden file date
    ''' </summary>
    ''' <returns>integer</returns>
    ''' <remarks></remarks>
    Private Function i_Get_Days_Left() As Integer
        Try

            Dim HideFile As New FileInfo(AppState._serialNumber)
            If Not HideFile.Exists Then
                SaveState() 'To create the hide file again, to make it trial proof!
                Return AppState._timeoutSeconds
            Else
                Return sb_ReWriteHideFile()    'Returns calculated trial days
            End If
        Catch ex As Exception
            Throw New ApplicationException("disply days " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' A sub to write the trial state to the hidden file at HideFilePath,
    ''' to be read back the next time the library is called.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SaveState()
        Dim objFileWrite As New FileReadWrite
        Dim sDSTR As String
        '                                                 Ticks is data    runs left    Fingerprint
        sDSTR = DateTime.Now.Ticks & ";" & AppState._timeoutSeconds.ToString & ";" & AppState._statusCode.ToString & ";" & sFingerPrint

        Try
            objFileWrite.WriteFile(AppState._serialNumber, sDSTR)
        Catch ex As Exception
            Throw New ApplicationException("Cannot write to HideFile " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the trial days and runs left from the hidden file into memory.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ReadRegistry()
        sb_ReWriteHideFile()
    End Sub

    ''' <summary>
    ''' Writes the trial days and runs in memory to the hidden file.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub WriteRegistry()
        SaveState()
    End Sub


    ''' <summary>
    ''' A function to read the hidden file at HideFilePath and recalculate the trial days and runs left
    ''' </summary>
    ''' <remarks></remarks>
    Private Function sb_ReWriteHideFile() As Integer

        Dim iCounter As Short = 0
        Try
            If AppState._serialNumber = String.Empty Or String.IsNullOrEmpty(AppState._serialNumber) Then
                Throw New ApplicationException("Cannot write to HideFile, value not present ")
            End If

            iCounter = 1
            Dim sTempData As String = "653463;6547892;3452;74654;4567"
            Dim sSplit() As String = sTempData.Split(";"c)

            iCounter = 2

            Dim objRead As New FileReadWrite
            Try
                sTempData = objRead.ReadFile(AppState._serialNumber)
                sSplit = sTempData.Split(";"c)
            Catch ex As Exception
                Throw New ApplicationException("Cannot read HideFile during Rewiting " & ex.Message)
            End Try

            iCounter = 3
            iCounter = 4
            If sSplit.GetLength(0) < 4 Then
                Dim iRuns As Integer
                iRuns = 0
                AppState._statusCode = 0
                AppState._timeoutSeconds = 0
                Return AppState._timeoutSeconds
            End If

        sReadFingerPrint = sSplit(3) 'Finger print from hide file

        If sFingerPrint = sSplit(3) Then

            Dim iHideFileRuns As Integer
            Dim doubledate As Long

            Try
                iHideFileRuns = Convert.ToInt32(sSplit(1))
            Catch ex As Exception
                Throw New ApplicationException("iHideFileRuns " & ex.Message)
            End Try

            iCounter = 5

            If iHideFileRuns > 0 Then
                'Calculate days from the date on the hidden file to this date
                iCounter = 6
                Dim dtdiff As DateTime

                'Read date from the hidden file
                Try
                    dtdiff = New DateTime(Convert.ToInt64(sSplit(0)))

                    doubledate = DateDiff(DateInterval.Day, dtdiff.Date, Date.Now.Date, FirstDayOfWeek.Saturday, FirstWeekOfYear.FirstFullWeek)

                Catch ex As Exception
                    Throw New ApplicationException("doubledate2 " & ex.Message)
                End Try


                'GET trial count from hidden file
                iCounter = 7
                Try
                    AppState._statusCode = Convert.ToInt32(sSplit(2))
                Catch ex As Exception
                    Throw New ApplicationException("iHideFileRuns2 " & ex.Message)
                End Try

                iCounter = 8
                Try
                    doubledate = Math.Abs(doubledate)
                Catch ex As Exception
                    Throw New ApplicationException("doubledate3 " & ex.Message)
                End Try

                iCounter = 9

                Try
                    AppState._timeoutSeconds = iHideFileRuns - Convert.ToInt32(doubledate)

                Catch ex As Exception
                    Throw New ApplicationException("DL_InternalTrialDays2 " & ex.Message)
                End Try
            Else
                AppState._statusCode = 0
                AppState._timeoutSeconds = 0
                Return 0
            End If

        End If

        iCounter = 10

        Return AppState._timeoutSeconds

        Catch ex As Exception
            Throw New ApplicationException("Rewrite hide file " & iCounter & " " & ex.Message)
        End Try
    End Function
#End Region

#Region "FingerPrint Methods"

    Public ReadOnly Property FingerPrint() As String
        Get
            If sFingerPrint = String.Empty Then
                Dim objTransformer As New TextTransformer
                Return objTransformer.PermuteCharacters(objTransformer.ReverseChunks(LicenseKeyBuilder.BuildLicenseKey(SoftwareName), 10))
            Else
                Return sFingerPrint
            End If

        End Get

    End Property

    Friend Sub BuildFingerPrint()
        Dim objTransformer As New TextTransformer
        Try
            sFingerPrint = objTransformer.PermuteCharacters(objTransformer.ReverseChunks(LicenseKeyBuilder.BuildLicenseKey(SoftwareName), 10))
        Catch ex As Exception
            Throw New ApplicationException(StringTable.ii(-1133687613) & sFingerPrint & StringTable.ii(-1133687587) & ex.Message)
        End Try
    End Sub

#End Region


#Region " Constructor"
    Public Sub New()
        MyBase.New()

        AppState._isChecked = False

    End Sub

#End Region

#Region " Public Methods"

    Public ReadOnly Property DaysLeft() As Short
        Get
            Return CShort(i_Get_Days_Left())
        End Get
    End Property

    Public Property RegFilePath() As String
        Get
            Return AppState._productCode
        End Get
        Set(ByVal value As String)
            AppState._productCode = value
        End Set
    End Property

    Public ReadOnly Property IsAuthorized3P() As Boolean
        Get
            Return AppState._isActivated
        End Get
    End Property

    Public ReadOnly Property ApplicationDataPath() As String
        Get
            Return Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        End Get
    End Property

    Public Property HideFilePath() As String
        Get
            Return AppState._serialNumber
        End Get
        Set(ByVal sVal As String)
            AppState._serialNumber = sVal

            Try
                sb_ReWriteHideFile()  'This line will read values into memory
            Catch ex As Exception
                Throw New ApplicationException("HideFile " & ex.Message)
            End Try


        End Set
    End Property

    ''' <summary>
    ''' A compact way to choose what KEY to apply according to the identifier.
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property Identifier() As String
        Get
            Return AppState._userName
        End Get
        Set(ByVal value As String)
            AppState._userName = value
            If AppState._userName = StringTable.ii(-1133688688) Then
                btKEY = btKEY1
            ElseIf AppState._userName = StringTable.ii(-1133688674) Then
                btKEY = btKEY2
            ElseIf AppState._userName = StringTable.ii(-1133688604) Then
                btKEY = btKEY3
            ElseIf AppState._userName = StringTable.ii(-1133688590) Then
                btKEY = btKEY5
            ElseIf AppState._userName = StringTable.ii(-1133688584) Then
                btKEY = btKEY6
            ElseIf AppState._userName = StringTable.ii(-1133688634) Then
                btKEY = btKEY7
            ElseIf AppState._userName = StringTable.ii(-1133688628) Then
                btKEY = btKEY8
            ElseIf AppState._userName = StringTable.ii(-1133688614) Then
                btKEY = btKEY9
            ElseIf AppState._userName = StringTable.ii(-1133688544) Then
                btKEY = btKEY10
            ElseIf AppState._userName = StringTable.ii(-1133688530) Then
                btKEY = btKEY11
            End If
        End Set
    End Property

    ''' <summary>
    ''' A read only property to find out if this Copy is registered or not
    ''' </summary>
    ''' <value>boolean</value>
    ''' <returns>True if registered</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property Registered() As Boolean
        Get
            Return b_CheckFileExists()
        End Get
    End Property

    Public Property InitialTrialDays() As Integer
        Get
            Return AppState._trialDays
        End Get
        Set(ByVal Val As Integer)
            AppState._trialDays = Val
        End Set
    End Property

    ''' <summary>
    ''' A public property to be set from the software that uses this DLL to define number of trail days for a  
    ''' specific software
    ''' </summary>
    ''' <value>An integer value which ranges from 0 to 2147483647</value>
    ''' <returns>Integer value which is the inital number of days the App can run on Trial Mode.
    '''          Remember only a day will be decreased when the App is defined as an available Trial Run
    '''          If the same day aplication is executed more than once, no days will be waisted here.</returns>
    ''' <remarks></remarks>
    Public Property TrialPeriodDays() As Integer
        Get
            Return AppState._timeoutSeconds
        End Get
        Set(ByVal Val As Integer)
            AppState._timeoutSeconds = Val
            AppState._retryDelay = Val
        End Set
    End Property
    ''' <summary>
    ''' A public property to Set/Get the number of trial days after the installation of this DLL 
    ''' </summary>
    ''' <value>An integer value which ranges from 0 to 2147483647</value>
    ''' <returns>Integer value which is the number of days the App can run on Trial Mode.
    '''          after it's install date.</returns>
    ''' <remarks></remarks>
    Public Property DLLPeriodDays() As Integer
        Get
            Return AppState._attemptCount
        End Get
        Set(ByVal Val As Integer)
            AppState._attemptCount = Val
        End Set
    End Property

    ''' <summary>
    ''' A public property to be set from the software that uses this DLL to define number of trail runs for a  
    ''' specific software
    ''' </summary>
    ''' <value>An integer value which ranges from 0 to 2147483647</value>
    ''' <returns>Integer value which is the inital number of runs the App can run on Trial Mode.</returns>
    ''' <remarks></remarks>
    Public Property TrialRuns() As Integer
        Get
            Return AppState._statusCode
        End Get
        Set(ByVal value As Integer)
            AppState._statusCode = value
            AppState._errorCode = value
        End Set
    End Property

    ''' <summary>
    ''' A property to Set/Get the initial Trial Runs.
    ''' </summary>
    ''' <value>An integer value which ranges from 0 to 2147483647</value>
    ''' <returns>Integer value which is the initial number of runs the App can run on Trial Mode</returns>
    ''' <remarks></remarks>
    Public Property InitialTrialRuns() As Integer
        Get
            Return AppState._usageCount
        End Get
        Set(ByVal Val As Integer)
            AppState._usageCount = Val
        End Set
    End Property


    ''' <summary>
    ''' A public property to Set/Get the number of runs after the installation of this DLL 
    ''' </summary>
    ''' <value>An integer value which ranges from 0 to 2147483647</value>
    ''' <returns>Integer value which is the number of runs the App can run on Trial Mode.
    '''          after it's install date.</returns>
    ''' <remarks></remarks>
    Public Property DLLRuns() As Integer
        Get
            Return AppState._maxAttempts
        End Get
        Set(ByVal Val As Integer)
            AppState._maxAttempts = Val
        End Set
    End Property

    ''' <summary>
    ''' A public property to be set from the software that uses this DLL to define a user friendly Name for a  
    ''' specific software
    ''' </summary>
    ''' <value>A string which is the name of the software that uses this DLL.</value>
    ''' <returns>String which is the name of the software that uses this DLL.</returns>
    ''' <remarks></remarks>
    Public Property SoftwareName() As String
        Get
            Return AppState._emailAddress
        End Get
        Set(ByVal Val As String)
            AppState._emailAddress = Val

        End Set
    End Property

    ''' <summary>
    ''' A public property to get/set the KEY to a Byte() type.
    ''' The key is shared with FileReadWrite.
    ''' </summary>
    ''' <value>A Byte array that contains the key for Tirple DES Encryption Algorithm</value>
    ''' <returns>A Byte array that contains the key for Tirple DES Encryption Algorithm</returns>
    ''' <remarks></remarks>
    Public Property TripleDESKey() As Byte()
        Get
            btKEY = FileReadWrite.key
            Return btKEY
        End Get
        Set(ByVal Val As Byte())
            btKEY = Val
            FileReadWrite.key = Val
        End Set
    End Property

    Public Property VendorContactText() As String
        Get
            Return AppState._companyName
        End Get
        Set(ByVal Val As String)
            AppState._companyName = Val
        End Set
    End Property

#End Region

End Class

End Namespace
