''' <summary>
''' Builds a table of display texts indexed by language and message number. The constructor, and
''' later readLang, fill the row for the current Lang by calling ml_string with a numeric id and a
''' Dutch default text. The indexer Naam then looks up entries in that same row, so Lang must not
''' change without a call to readLang.
''' </summary>
Public Class clsInit
    ''' <summary>
    ''' Message numbers are column indexes into Taallijst. Entries 1 to 17 name tone patterns,
    ''' active states and intervals, and entries 50 to 60 name form labels.
    ''' </summary>
    Public Const LNGSNELDRIEHOEK2KHZ = 1
    Public Const LNGTRAAGDRIEHOEK2KHZ = 2
    Public Const LNGSNELZAAGTAND2KHZ = 3
    Public Const LNGTRAAGZAAGTAND2KHZ = 4
    Public Const LNGSNELDRIEHOEK4KHZ = 5
    Public Const LNGSNELZAAGTAND4KHZ = 6
    Public Const LNGTRAAGZAAGTAND4KHZ = 7
    Public Const LNGSIRENE = 8
    Public Const LNGACTIEF = 9
    Public Const LNGNONACTIEF = 10
    Public Const LNGACTPROTOCOL1 = 11
    Public Const LNGACTPROTOCOL2 = 12
    Public Const LNGSEC = 13
    Public Const LNGMIN = 14
    Public Const LNGUUR = 15
    Public Const LNGDAG = 16
    Public Const LNG1MIN = 17
    ''' <summary>
    ''' Numbers 18 to 49 and 61 to 100 are never filled here, so reading them returns Nothing.
    ''' </summary>
    Public Const LNGINTEL = 50
    Public Const LNGBEDRIJF = 51
    Public Const LNGCONTACT = 52
    Public Const LNGSTRAAT = 53
    Public Const LNGPOSTCODE = 54
    Public Const LNGONDERHOUD = 55
    Public Const LNGREF = 56
    Public Const LNGNR = 57
    Public Const LNGGEMEENTE = 58
    Public Const LNGDATUM = 59
    Public Const LNGREFER = 60
    'max aantal talen
    Public Const MAXLANGUAGE = 4
    'max aantal berichten 
    Public Const MAXMESSAGES = 100
    ' Taal code voor talenbestanden ophalen
    Public Const NL = 1

    ''' <summary>
    ''' The bounds are 0 to MAXLANGUAGE and 0 to MAXMESSAGES.
    ''' </summary>
    Public Taallijst(MAXLANGUAGE, MAXMESSAGES) As String
    ''' <summary>
    ''' Selects the row of Taallijst used by the constructor, readLang and Naam. It must stay within
    ''' 0 to MAXLANGUAGE, otherwise those members raise IndexOutOfRangeException.
    ''' </summary>
    Public Lang As Integer = NL

    ''' <summary>
    ''' Lang is already NL when this runs, because field initializers run before the constructor
    ''' body.
    ''' </summary>
    Public Sub New()

        ' The ml_string ids do not follow the message numbers. For example, number 6 uses id 98
        ' and number 8 uses id 90, so each pairing must be edited by hand.
        Taallijst(Lang, LNGSNELDRIEHOEK2KHZ) = ml_string(91, "1 snel driehoek 1.2-2kHz(Strd)")
        Taallijst(Lang, LNGTRAAGDRIEHOEK2KHZ) = ml_string(92, "2 traag driehoek 1.2-2kHz)")
        Taallijst(Lang, LNGSNELZAAGTAND2KHZ) = ml_string(93, "3 snel zaagtand 1.2-2kHz")
        Taallijst(Lang, LNGTRAAGZAAGTAND2KHZ) = ml_string(94, "4 traag zaagtand 1.2-2kHz")
        Taallijst(Lang, LNGSNELDRIEHOEK4KHZ) = ml_string(95, "5 snel driehoek 1.2-4kHz")
        Taallijst(Lang, LNGSNELZAAGTAND4KHZ) = ml_string(98, "6 snel zaagtand 1.2-4kHz")
        Taallijst(Lang, LNGTRAAGZAAGTAND4KHZ) = ml_string(97, "7 traag zaagtand 1.2-4kKHz")
        Taallijst(Lang, LNGSIRENE) = ml_string(90, "8 politiesirene")
        Taallijst(Lang, LNGACTIEF) = ml_string(99, "actief")
        Taallijst(Lang, LNGNONACTIEF) = ml_string(100, "niet actief")
        Taallijst(Lang, LNGACTPROTOCOL1) = ml_string(101, "actief, protocol1")
        Taallijst(Lang, LNGACTPROTOCOL2) = ml_string(102, "actief, protocol2")
        Taallijst(Lang, LNGSEC) = ml_string(103, "elke seconde")
        Taallijst(Lang, LNGMIN) = ml_string(104, "elke minuut")
        Taallijst(Lang, LNGUUR) = ml_string(105, "elk uur")
        Taallijst(Lang, LNGDAG) = ml_string(106, "elke dag")
        Taallijst(Lang, LNG1MIN) = ml_string(107, "1 min")
        Taallijst(Lang, LNGINTEL) = ml_string(72, "RENDAVAN Remote Maintenance Software")
        Taallijst(Lang, LNGBEDRIJF) = ml_string(108, "Bedrijf")
        Taallijst(Lang, LNGCONTACT) = ml_string(109, "Contactpersoon")
        Taallijst(Lang, LNGSTRAAT) = ml_string(110, "Straat")
        Taallijst(Lang, LNGPOSTCODE) = ml_string(111, "Postcode")
        Taallijst(Lang, LNGONDERHOUD) = ml_string(112, "Onderhoudstechnieker")
        Taallijst(Lang, LNGREF) = ml_string(113, "Referentie")
        Taallijst(Lang, LNGNR) = ml_string(114, "Nummer")
        Taallijst(Lang, LNGGEMEENTE) = ml_string(115, "Gemeente")
        Taallijst(Lang, LNGDATUM) = ml_string(116, "Datum Onderhoud")
        Taallijst(Lang, LNGREFER) = ml_string(117, "Referentienummer")

    End Sub

    ''' <summary>
    ''' Default property, so an instance can be indexed directly with a message number. An nr
    ''' outside 0 to MAXMESSAGES throws, and unfilled slots return Nothing.
    ''' </summary>
    Default Public ReadOnly Property Naam(ByVal nr As Integer) As String
        Get
            Return Taallijst(Lang, nr) ' Return de naam van het bepaalde object.
        End Get
    End Property

    ''' <summary>
    ''' Repeats the constructor's fill for the current Lang. Calling it after Lang changes fills the
    ''' new row; other rows keep their earlier texts.
    ''' </summary>
    Public Sub readLang()


        ' Keep this list in step with the constructor's list, because each writes the same slots
        ' independently.
        Taallijst(Lang, LNGSNELDRIEHOEK2KHZ) = ml_string(91, "1 snel driehoek 1.2-2kHz(Strd)")
        Taallijst(Lang, LNGTRAAGDRIEHOEK2KHZ) = ml_string(92, "2 traag driehoek 1.2-2kHz)")
        Taallijst(Lang, LNGSNELZAAGTAND2KHZ) = ml_string(93, "3 snel zaagtand 1.2-2kHz")
        Taallijst(Lang, LNGTRAAGZAAGTAND2KHZ) = ml_string(94, "4 traag zaagtand 1.2-2kHz")
        Taallijst(Lang, LNGSNELDRIEHOEK4KHZ) = ml_string(95, "5 snel driehoek 1.2-4kHz")
        Taallijst(Lang, LNGSNELZAAGTAND4KHZ) = ml_string(98, "6 snel zaagtand 1.2-4kHz")
        Taallijst(Lang, LNGTRAAGZAAGTAND4KHZ) = ml_string(97, "7 traag zaagtand 1.2-4kKHz")
        Taallijst(Lang, LNGSIRENE) = ml_string(90, "8 politiesirene")
        Taallijst(Lang, LNGACTIEF) = ml_string(99, "actief")
        Taallijst(Lang, LNGNONACTIEF) = ml_string(100, "niet actief")
        Taallijst(Lang, LNGACTPROTOCOL1) = ml_string(101, "actief, protocol1")
        Taallijst(Lang, LNGACTPROTOCOL2) = ml_string(102, "actief, protocol2")
        Taallijst(Lang, LNGSEC) = ml_string(103, "elke seconde")
        Taallijst(Lang, LNGMIN) = ml_string(104, "elke minuut")
        Taallijst(Lang, LNGUUR) = ml_string(105, "elk uur")
        Taallijst(Lang, LNGDAG) = ml_string(106, "elke dag")
        Taallijst(Lang, LNG1MIN) = ml_string(107, "1 min")
        Taallijst(Lang, LNGINTEL) = ml_string(72, "RENDAVAN Remote Maintenance Software")
        Taallijst(Lang, LNGBEDRIJF) = ml_string(108, "Bedrijf")
        Taallijst(Lang, LNGCONTACT) = ml_string(109, "Contactpersoon")
        Taallijst(Lang, LNGSTRAAT) = ml_string(110, "Straat")
        Taallijst(Lang, LNGPOSTCODE) = ml_string(111, "Postcode")
        Taallijst(Lang, LNGONDERHOUD) = ml_string(112, "Onderhoudstechnieker")
        Taallijst(Lang, LNGREF) = ml_string(113, "Referentie")
        Taallijst(Lang, LNGNR) = ml_string(114, "Nummer")
        Taallijst(Lang, LNGGEMEENTE) = ml_string(115, "Gemeente")
        Taallijst(Lang, LNGDATUM) = ml_string(116, "Datum Onderhoud")
        Taallijst(Lang, LNGREFER) = ml_string(117, "Referentienummer")

    End Sub
End Class
