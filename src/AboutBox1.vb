Imports System.ComponentModel

Public NotInheritable Class AboutBox1
    ''' <summary>
    ''' Holds the description assembled in Load, and is read only to fill TextBoxDescription.
    ''' </summary>
    Dim strDescription As String

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Changes the text of the title and various labels to reflect
        '   product name and version and copyright information
        Dim applicationTitle As String

        ' With no title set, the assembly name is used with its last dotted part cut off, so an
        ' assembly named "Foo.Bar" yields "Foo".
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' String.Format places the title at {0}, so if the text returned for key 151 lacks that
        ' placeholder, the title is left out.
        Me.Text = String.Format(ml_string(151, "About {0}"), applicationTitle)
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format(ml_string(152, "Version {0}"), My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName

        ' Each sentence is fetched separately by keys 320 to 335 and joined with line breaks.
        ' Doubled vbNewLine leaves a blank line between paragraphs.
        strDescription = ml_string(320, "Waarom deze remote maintenance software interessant is :") & _
        vbNewLine & ml_string(321, "Een reële batterijtest wordt uitgevoerd.") & _
        vbNewLine & ml_string(322, "Hierdoor dienen de batterijen pas vervangen te worden wanneer dit nodig is.") & _
        vbNewLine & ml_string(323, "Dit betekent een kostenbesparing en tijdswinst voor uw bedrijf.") & _
        vbNewLine & vbNewLine & ml_string(324, "Instellingen met dipswitches of draadbrugjes kunnen gevoelig zijn voor vocht en oxidatie.") & _
        vbNewLine & ml_string(325, "Met de remote programming software worden de instellingen opgeslagen in flash") & _
        vbNewLine & ml_string(326, "waardoor ze ongevoelig zijn voor vocht en oxidatie !") & _
        vbNewLine & vbNewLine & ml_string(327, "Een evenementengeheugen van 32 evenementen kan geraadpleegd") & _
        vbNewLine & ml_string(328, "worden voor het opsporen van fouten.") & _
        vbNewLine & vbNewLine & ml_string(329, "Testen zoals een tamperactivatie, meting van de holdofspanning, batterijmeting, enz.") & _
        vbNewLine & ml_string(330, "kunnen  gebeuren vanop de begane grond !") & _
        vbNewLine & vbNewLine & ml_string(331, "Via de remote maintenance software kan gecontroleerd worden hoelang") & _
        vbNewLine & ml_string(332, "de sirene reeds in dienst is.") & _
        vbNewLine & vbNewLine & ml_string(333, "Door een installatienummer dat kan geprogrammeerd worden in de sirene") & _
        vbNewLine & ml_string(334, "worden automatisch de klantengegevens geladen en kunnen de gegevens") & _
        vbNewLine & ml_string(335, "die gedownload werden opgeslagen en bijgehouden worden.") & _
        vbNewLine & vbNewLine & vbNewLine & ""

        Me.TextBoxDescription.Text = strDescription
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Must come after InitializeComponent, because the labels and button exist only once it
        ' has run.
        ml_UpdateControls()
        ' Add any initialization after the InitializeComponent() call. 
    End Sub
    Private Sub ml_UpdateControls()
        ' The title and the four label texts set here are replaced in Load, so among these
        ' captions only the OK button's text lasts.
        Me.Text = ml_string(7, "RendaVan")
        Me.LabelCompanyName.Text = ml_string(4, "Company Name")
        Me.LabelCopyright.Text = ml_string(84, "Copyright")
        Me.LabelProductName.Text = ml_string(1, "Product Name")
        Me.LabelVersion.Text = ml_string(2, "Version")


        ' The ampersand makes O the button's keyboard access key.
        Me.OKButton.Text = ml_string(85, "&OK")
    End Sub
End Class
