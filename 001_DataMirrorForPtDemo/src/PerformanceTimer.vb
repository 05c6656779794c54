Imports System.Runtime.InteropServices
''' <summary>
''' Records a performance counter reading together with the DateTime at which Now last changed, so
''' later counter readings can be related to wall-clock time.
''' </summary>
Public Class PerformanceTimer
    <DllImport("Kernel32.dll")> Public Shared Function QueryPerformanceCounter(ByRef perfcount As Long) As Boolean
    End Function
    <DllImport("Kernel32.dll")> Public Shared Function QueryPerformanceFrequency(ByRef freq As Long) As Boolean
    End Function

    Public Declare Sub GetSystemTime Lib "kernel32.dll" (ByVal st As MySystemTime)

    ''' <summary>
    ''' The SYSTEMTIME block GetSystemTime fills. It is a class with sequential layout, so the ByVal
    ''' argument above hands kernel32 a pointer to these eight 16-bit fields.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Class MySystemTime
        Public wYear As Short
        Public wMonth As Short
        Public wDayOfWeek As Short
        Public wDay As Short
        Public wHour As Short
        Public wMinute As Short
        Public wSecond As Short
        Public wMilliseconds As Short
    End Class


    Private m_lBasePerformanceCount As Long
    Private m_dtBaseTime As DateTime

    ''' <summary>
    ''' The argument makes this call the Shared ByRef declaration, which writes the count into this
    ''' function's own return value. The Boolean result is not checked.
    ''' </summary>
    Function QueryPerformanceCounter() As Long
        QueryPerformanceCounter(QueryPerformanceCounter)
    End Function
    Function QueryPerformanceFrequency() As Long
        QueryPerformanceFrequency(QueryPerformanceFrequency)
    End Function

    ''' <summary>
    ''' Spins until Now changes, then reads the counter at once. BaseTime then sits on a clock step
    ''' and BasePerformanceCount was taken right after it. This blocks the calling thread for up to
    ''' one clock step.
    ''' </summary>
    Sub Synchronize()
        'Create a loop that spins off cpu time, waiting for the measured time to change
        Dim dtStart As DateTime
        Dim dtEnd As DateTime
        Dim dtDelta As TimeSpan

        dtStart = Now
        dtDelta = New TimeSpan

        Do
            dtEnd = Now
            If dtStart <> dtEnd Then
                QueryPerformanceCounter(m_lBasePerformanceCount)
                m_dtBaseTime = dtEnd
                Exit Do
            End If
        Loop

    End Sub

    ReadOnly Property BasePerformanceCount() As Long
        Get
            BasePerformanceCount = m_lBasePerformanceCount
        End Get
    End Property

    ReadOnly Property BaseTime() As DateTime
        Get
            BaseTime = m_dtBaseTime
        End Get
    End Property
End Class
