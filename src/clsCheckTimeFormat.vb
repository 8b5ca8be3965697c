''' <summary>
''' Splits the span between two Long timestamps, counted in seconds, into whole weeks, days, hours
''' and minutes. Callers set TimeFirst and TimeLatest, call GetDiff, then read Week, Day, Hour and
''' Min, which stay 0 until GetDiff first runs.
''' </summary>
Public Class clsCheckTimeFormat
    Private Const MULTIPLYWEEK = 604800
    Private Const MULTIPLYDAY = 86400
    Private Const MULTIPLYHOUR = 3600
    Private Const MULTIPLYMINUTE = 60
    Private m_diffTime As Long
    Private m_Week As Integer
    Private m_Day As Integer
    Private m_Hour As Integer
    Private m_Min As Integer
    Private m_TimeFirst As Long
    Private m_TimeLatest As Long

    Public WriteOnly Property TimeLatest() As Long
        Set(ByVal Value As Long)
            m_TimeLatest = Value
        End Set
    End Property

    Public WriteOnly Property TimeFirst() As Long
        Set(ByVal Value As Long)
            m_TimeFirst = Value
        End Set
    End Property

    Public Sub GetDiff()
        Dim diffTime As Long = m_TimeLatest - m_TimeFirst
        ' Each part takes the remainder below the next larger unit and truncates with Fix, so
        ' leftover seconds are dropped. For example, 700000 gives 1 week, 1 day, 2 hours and 26
        ' minutes. A negative difference gives parts that are zero or negative.
        m_Week = Fix(diffTime / MULTIPLYWEEK)
        m_Day = Fix((diffTime Mod MULTIPLYWEEK) / MULTIPLYDAY)
        m_Hour = Fix((diffTime Mod MULTIPLYDAY) / MULTIPLYHOUR)
        m_Min = Fix((diffTime Mod MULTIPLYHOUR) / MULTIPLYMINUTE)
    End Sub
    Public ReadOnly Property Week() As Integer
        Get
            Return m_Week
        End Get
    End Property
    Public ReadOnly Property Day() As Integer
        Get
            Return m_Day
        End Get
    End Property
    Public ReadOnly Property Hour() As Integer
        Get
            Return m_Hour
        End Get
    End Property
    Public ReadOnly Property Min() As Integer
        Get
            Return m_Min
        End Get
    End Property
End Class
