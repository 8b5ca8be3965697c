''' <summary>
''' Settings for one siren unit, kept as plain fields. getParameters turns them into the character
''' string that is sent to the device.
''' </summary>
Public Class clsParameters
    ''' <summary>
    ''' Allowed range for Installatienummer. 65535 is the largest value that fits in an unsigned
    ''' 16-bit number.
    ''' </summary>
    Public Const MAXINSTALLATIENR As Integer = 65535
    ''' <summary>
    ''' Installatienummer may be 1 through 65535, so 0 is outside the range, and the field below
    ''' starts at this minimum.
    ''' </summary>
    Public Const MININSTALLATIENR As Integer = 1

    ''' <summary>
    ''' The numeric settings start at 1, except Polariteit, which starts at 5. A new instance
    ''' therefore already holds values that Convert.ToChar in getParameters accepts.
    ''' </summary>
    Private m_Sirenetijd As Integer = 1
    Private m_Sirenetoon As Integer = 1
    ''' <summary>
    ''' At 5, getParameters first writes Polariteit as Chr(5) into slot 3, before the fixed
    ''' assignments that follow.
    ''' </summary>
    Private m_Polariteit As Integer = 5

    ''' <summary>
    ''' The Boolean fields without an initializer start as False, and the Integer fields without one
    ''' start as 0. This is the standard Visual Basic default for these types.
    ''' </summary>
    Private m_Batterijtest As Boolean
    Private m_Batterijfoutdetectie As Integer

    ''' <summary>
    ''' The setter below stores any integer as given. It does not compare the value with
    ''' MININSTALLATIENR or MAXINSTALLATIENR, so any range check has to happen before the
    ''' assignment.
    ''' </summary>
    Private m_installatienummer As Integer = 1
    Private m_RemoteTestActiveren As Integer = 0
    ''' <summary>
    ''' This field starts at 4 and is only stored and returned; getParameters does not read it.
    ''' </summary>
    Private m_batterijtestfrequentie As Integer = 4
    Private m_Siemensmeting As Integer

    ''' <summary>
    ''' This is the only Double setting. It is kept exactly as assigned, with no rounding or scaling
    ''' in the property.
    ''' </summary>
    Private m_Holdoffmeting As Double
    Private m_siemenstest As Boolean
    Private m_holdofftest As Boolean
    Private m_Geluidstest As Boolean
    Private m_Tampertest As Boolean
    ''' <summary>
    ''' Both test times start at 1 rather than 0. Their values are kept here and not encoded by
    ''' getParameters.
    ''' </summary>
    Private m_Geluidtesttijd As Integer = 1
    Private m_Tampertesttijd As Integer = 1

    Private m_Firmware As Integer

    ''' <summary>
    ''' The explicit False matches the implicit default of ShowTriggerPolariteit, so both display
    ''' flags start off.
    ''' </summary>
    Private m_ShowPolariteit As Boolean = False
    Private m_ShowTriggerPolariteit As Boolean

    ''' <summary>
    ''' Both counters start at 0 and change only through their setters. Nothing in this class
    ''' increments them.
    ''' </summary>
    Private m_BatterijMaandTeller As Integer = 0

    Private m_Evenemententeller As Integer

    Property Sirenetijd() As Integer
        Get
            Return m_Sirenetijd
        End Get
        Set(ByVal Value As Integer)
            m_Sirenetijd = Value
        End Set
    End Property
    Property Batterijtestfrequentie() As Integer
        Get
            Return m_batterijtestfrequentie
        End Get
        Set(ByVal value As Integer)
            m_batterijtestfrequentie = value
        End Set
    End Property
    Property Sirenetoon() As Integer
        Get
            Return m_Sirenetoon
        End Get
        Set(ByVal Value As Integer)
            m_Sirenetoon = Value
        End Set
    End Property
    Property Polariteit() As Integer
        Get
            Return m_Polariteit
        End Get
        Set(ByVal Value As Integer)
            m_Polariteit = Value
        End Set
    End Property
    Property Batterijtest() As Boolean
        Get
            Return m_Batterijtest
        End Get
        Set(ByVal Value As Boolean)
            m_Batterijtest = Value
        End Set
    End Property
    Property Installatienummer() As Integer
        Get
            Return m_installatienummer
        End Get
        Set(ByVal Value As Integer)
            m_installatienummer = Value
        End Set
    End Property
    Property Batterijfoutdetectie() As Integer
        Get
            Return m_Batterijfoutdetectie
        End Get
        Set(ByVal Value As Integer)
            m_Batterijfoutdetectie = Value
        End Set
    End Property
    Property Siemensmeting() As Integer
        Get
            Return m_Siemensmeting
        End Get
        Set(ByVal Value As Integer)
            m_Siemensmeting = Value
        End Set
    End Property

    ''' <summary>
    ''' The parentheses around m_Holdoffmeting in the getter do not change the value; the Double is
    ''' returned unchanged.
    ''' </summary>
    Property Holdoffmeting() As Double
        Get
            Return (m_Holdoffmeting)
        End Get
        Set(ByVal Value As Double)

            m_Holdoffmeting = Value
        End Set
    End Property
    Property Siemenstest() As Boolean
        Get
            Return m_siemenstest
        End Get
        Set(ByVal Value As Boolean)
            m_siemenstest = Value
        End Set
    End Property
    Property Holdofftest() As Boolean
        Get
            Return (m_holdofftest)
        End Get
        Set(ByVal Value As Boolean)
            m_holdofftest = Value
        End Set
    End Property
    Property Geluidstest() As Boolean
        Get
            Return m_Geluidstest
        End Get
        Set(ByVal Value As Boolean)
            m_Geluidstest = Value
        End Set
    End Property
    Property Tampertest() As Boolean
        Get
            Return m_Tampertest
        End Get
        Set(ByVal Value As Boolean)
            m_Tampertest = Value
        End Set
    End Property
    Property Geluidtesttijd() As Integer
        Get
            Return m_Geluidtesttijd
        End Get
        Set(ByVal Value As Integer)
            m_Geluidtesttijd = Value
        End Set
    End Property
    Property Tampertesttijd() As Integer
        Get
            Return m_Tampertesttijd
        End Get
        Set(ByVal Value As Integer)
            m_Tampertesttijd = Value
        End Set
    End Property
    Property RemoteTestActiveren() As Integer
        Get
            Return m_RemoteTestActiveren
        End Get
        Set(ByVal Value As Integer)
            m_RemoteTestActiveren = Value
        End Set
    End Property
    Property ShowPolariteit() As Boolean
        Get
            Return m_ShowPolariteit
        End Get
        Set(ByVal Value As Boolean)
            m_ShowPolariteit = Value
        End Set
    End Property
    Property ShowTriggerPolariteit() As Boolean
        Get
            Return m_ShowTriggerPolariteit
        End Get
        Set(ByVal Value As Boolean)
            m_ShowTriggerPolariteit = Value
        End Set
    End Property
    Property Firmware() As Integer
        Get
            Return m_Firmware
        End Get
        Set(ByVal Value As Integer)
            m_Firmware = Value
        End Set
    End Property
    Property BatterijMaandTeller() As Integer
        Get
            Return m_BatterijMaandTeller
        End Get
        Set(ByVal Value As Integer)
            m_BatterijMaandTeller = Value
        End Set
    End Property
    Property EvenementenTeller() As Integer
        Get
            Return m_Evenemententeller
        End Get
        Set(ByVal Value As Integer)
            m_Evenemententeller = Value
        End Set
    End Property
    ''' <summary>
    ''' Each call builds the result in a new local array. The fields are read but never changed, so
    ''' repeated calls with the same settings return equal strings.
    ''' </summary>
    Public Function getParameters() As String
        ' Result(20) declares 21 elements, indices 0 to 20, so the returned string is always 21
        ' characters long. Slots that are never assigned stay Chr(0).
        Dim Result(20) As Char
        Result(0) = ChrW(16)

        ' Convert.ToChar throws an OverflowException for a value below 0 or above 65535, so a
        ' setting outside that range fails here instead of being truncated.
        Result(0) = Convert.ToChar(m_Sirenetoon)
        Result(3) = Convert.ToChar(m_Polariteit)

        ' A Boolean takes one character: Chr(1) for True and Chr(0) for False. With the default
        ' False, slot 4 first gets Chr(0).
        If m_Batterijtest = True Then
            Result(4) = ChrW(1)
        Else
            Result(4) = ChrW(0)
        End If
        ' Slot 5 does not depend on any setting; it is set to Chr(1) at this point.
        Result(5) = ChrW(1)
        ' With the default RemoteTestActiveren of 0 this gives Chr(0). A negative value or one
        ' above 65535 throws here, before the fixed assignments below run.
        Result(6) = Convert.ToChar(m_RemoteTestActiveren)
        ' With the assignments below, the result is Chr(20), Chr(1), Chr(2), fifteen times Chr(3),
        ' then three Chr(0).
        Result(0) = ChrW(20)
        ' Slots 1 through 17 get fixed character codes, independent of the properties. Slot 1 is
        ' Chr(1), slot 2 is Chr(2), and slots 3 to 17 are Chr(3).
        Result(1) = ChrW(1)
        Result(2) = ChrW(2)
        Result(3) = ChrW(3)
        Result(4) = ChrW(3)
        Result(5) = ChrW(3)
        Result(6) = ChrW(3)
        Result(7) = ChrW(3)
        Result(8) = ChrW(3)
        Result(9) = ChrW(3)
        Result(10) = ChrW(3)
        Result(11) = ChrW(3)
        Result(12) = ChrW(3)
        Result(13) = ChrW(3)
        Result(14) = ChrW(3)
        Result(15) = ChrW(3)
        Result(16) = ChrW(3)
        Result(17) = ChrW(3)

        ' New String copies the 21 characters into an immutable string, including the trailing
        ' Chr(0) slots 18 to 20. Changing the array afterwards would not affect the returned
        ' value.
        Return New String(Result)
    End Function
End Class
