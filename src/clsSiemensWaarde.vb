''' <summary>
''' Pairs a Maand number with a SiemensWaarde integer. Each property stores and returns its field
''' without checks or computation.
''' </summary>
Public Class clsSiemensWaarde
    Private m_Maand As Integer
    Private m_SiemensWaarde As Integer

    Public Property Maand() As Integer
        Get
            Return m_Maand
        End Get
        Set(ByVal value As Integer)
            m_Maand = value
        End Set
    End Property

    Public Property SiemensWaarde() As Integer
        Get
            Return m_SiemensWaarde
        End Get
        Set(ByVal value As Integer)
            m_SiemensWaarde = value
        End Set
    End Property

End Class
