''' <summary>
''' Holds one event's time slot as week, day, hour and minute, together with an event number and an
''' action number. Each time setter rebuilds SortNr, a single Long in seconds that orders events by
''' time. All stored values start at 1.
''' </summary>
Public Class clsEvenement
    Private Const MULTIPLYWEEK = 604800
    Private Const MULTIPLYDAG = 86400
    Private Const MULTIPLYUUR = 3600
    Private Const MULTIPLYMINUTE = 60
    Private m_Week As Integer = 1
    Private m_Dag As Integer = 1
    Private m_Uur As Integer = 1
    Private m_Min As Integer = 1
    Private m_NrEvenement As Integer = 1
    Private m_ActieEvenement As Integer = 1
    Private m_Sort As Integer
    Private m_SortNr As Long
    Private m_DiffTime As Long
    Private m_TempTime As Long

    Public Property Week() As Integer
        Get
            Return m_Week
        End Get
        Set(ByVal Value As Integer)
            m_Week = Value
            ' The same formula sits in all four time setters, so SortNr tracks the latest parts.
            ' Week 2, Dag 3, Uur 4, Min 5 gives 1209600 + 259200 + 14400 + 300 = 1483500. Each
            ' product is Integer times Integer before widening to Long, so with default overflow
            ' checks a Week above 3550 raises OverflowException.
            m_SortNr = m_Week * MULTIPLYWEEK + m_Dag * MULTIPLYDAG + m_Uur * MULTIPLYUUR + m_Min * MULTIPLYMINUTE
        End Set
    End Property

    Public Property Dag() As Integer
        Get
            Return m_Dag
        End Get
        Set(ByVal Value As Integer)
            m_Dag = Value
            m_SortNr = m_Week * MULTIPLYWEEK + m_Dag * MULTIPLYDAG + m_Uur * MULTIPLYUUR + m_Min * MULTIPLYMINUTE
        End Set
    End Property

    Public Property Uur() As Integer
        Get
            Return m_Uur
        End Get
        Set(ByVal Value As Integer)
            m_Uur = Value
            m_SortNr = m_Week * MULTIPLYWEEK + m_Dag * MULTIPLYDAG + m_Uur * MULTIPLYUUR + m_Min * MULTIPLYMINUTE
        End Set
    End Property

    Public Property Min() As Integer
        Get
            Return m_Min
        End Get
        Set(ByVal Value As Integer)
            m_Min = Value
            m_SortNr = m_Week * MULTIPLYWEEK + m_Dag * MULTIPLYDAG + m_Uur * MULTIPLYUUR + m_Min * MULTIPLYMINUTE
        End Set
    End Property

    Public Property NrEvenement() As Integer
        Get
            Return m_NrEvenement
        End Get
        Set(ByVal Value As Integer)
            m_NrEvenement = Value
        End Set
    End Property
    Public Property ActieEvenement() As Integer
        Get
            Return m_ActieEvenement
        End Get
        Set(ByVal Value As Integer)
            m_ActieEvenement = Value
        End Set
    End Property

    ''' <summary>
    ''' Stays 0 until one of the four time setters runs, even though the parts start at 1.
    ''' </summary>
    Public ReadOnly Property SortNr() As Long
        Get
            Return m_SortNr
        End Get
    End Property

End Class
