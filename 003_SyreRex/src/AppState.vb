''' <summary>
''' Holds process-wide state in Friend fields. The byte array stays Nothing until it is assigned,
''' the registration object is created when the module is first used, and the flags, strings and
''' counters start at False, empty and zero.
''' </summary>
Friend Module AppState

    'Declaramos los bytes donde iremos guardando la data
    Friend _keyBytes() As Byte

    Friend _registration As New Global.SyreRex.SyreRex.Register()

    Friend _isActivated As Boolean = False

    Friend _isChecked As Boolean = False

    Friend _userName As String = String.Empty

    Friend _serialNumber As String = String.Empty

    Friend _emailAddress As String = String.Empty

    Friend _productCode As String = String.Empty

    Friend _companyName As String = String.Empty

    Friend _versionNumber As String = String.Empty

    Friend _machineName As String = String.Empty

    Friend _attemptCount As Integer = 0

    Friend _maxAttempts As Integer = 0

    Friend _retryDelay As Integer = 0

    Friend _timeoutSeconds As Integer = 0

    Friend _errorCode As Integer = 0

    Friend _statusCode As Integer = 0

    Friend _trialDays As Integer = 0

    Friend _usageCount As Integer = 0

End Module
