Imports System.Threading
Imports System.ComponentModel
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer adds no container-owned components, hence the
        ' check. When disposing is False the call comes from finalization, and managed objects
        ' must not be touched then.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base Form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TaalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblTypeSIrene As System.Windows.Forms.Label
    Friend WithEvents lblSireneType As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GegevensToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents UpDownGeluidtesttijd As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownTampertesttijd As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkSiemensMeting As System.Windows.Forms.CheckBox
    Friend WithEvents chkHoldoffmeting As System.Windows.Forms.CheckBox
    Friend WithEvents chkGeluidsTest As System.Windows.Forms.CheckBox
    Friend WithEvents chkTampertest As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnInstallateurtesten As System.Windows.Forms.Button
    Friend WithEvents LoginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnVisualEvenement As System.Windows.Forms.Button
    Friend WithEvents lblLaatsteEvenement As System.Windows.Forms.Label
    Friend WithEvents label30test As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents label21 As System.Windows.Forms.Label
    Friend WithEvents label20 As System.Windows.Forms.Label
    Friend WithEvents label30 As System.Windows.Forms.Label
    Friend WithEvents chkBoxVisualEvenement As System.Windows.Forms.CheckBox

#Region "declares"

    ''' <summary>
    ''' As a Const its value is fixed at compile time, so any branch on it is decided when the
    ''' program is built. bDebug is a separate field that can change while the program runs.
    ''' </summary>
    Public Const DEBUGGING As Boolean = True
    ''' <summary>
    ''' Upper counts for events and conductance values. The arrays that hold them carry no bounds
    ''' here, so these constants are the stated limits to size them against.
    ''' </summary>
    Public Const MAXEVENEMENT As Integer = 32
    Public Const MAXSIEMENSWAARDE As Integer = 128

    ''' <summary>
    ''' Shared, so every frmMain instance reads and writes the same two parameter objects. They stay
    ''' Nothing until assigned.
    ''' </summary>
    Public Shared InstelSirene As clsParameters
    Public Shared IngesteldSirene As clsParameters
    Public Init As clsInit
    Public CheckTimeFormat As clsCheckTimeFormat
    ''' <summary>
    ''' Field arrays declared without bounds start as Nothing. They must be sized, for example with
    ''' ReDim, before any indexing or Length call, or a NullReferenceException follows. The event
    ''' arrays are sized in frmMain_Load; the conductance values and serRxBuf and serTxBuf here.
    ''' </summary>
    Public SiemensWaarde(MAXSIEMENSWAARDE) As Integer
    Public SiemensOldWaarde(MAXSIEMENSWAARDE) As Integer
    Public Evenementen() As clsEvenement
    Private EvenementenOld() As clsEvenement
    Private SortEvenement() As clsEvenement
    Private TempEvenement As clsEvenement
    Private TryEvenementen() As clsEvenement
    Public Port As Integer
    Public myPassword As String
    Public myUserName As String

    Public bRefreshInstallateurTesten As Boolean
    '------------------------------------------------------------------------------------------------------------
    'Defines
    ''' <summary>
    ''' Handshake codes are single characters. CChar of a one-character string gives that character.
    ''' </summary>
    Const SERSTARTEN As Char = CChar("j")
    Const SERACK As Char = CChar("o")
    Const SERNACK As Char = CChar("!")


    ''' <summary>
    ''' MAXRETRY, MAXSTARTCOMMUNICATION and MAXTIMEOUTERROR are limits for the counters declared
    ''' below. A change here changes how long the program waits or retries before it gives up.
    ''' </summary>
    Const MAXRETRY As Integer = 3
    Const MAXSTARTCOMMUNICATION As Integer = 200
    Const MAXTXBUF As Integer = 40


    Const MAXTIMEOUTERROR As Integer = 2

    '------------------------------------------------------------------------------------------------------------
    'Start-up Communication Constants
    Public Const STARTNOTHING As Integer = 0
    Public Const STARTCOMMUNICATION As Integer = 1  'Start communicatie gaat beginnen
    Public Const STARTSERIAL As Integer = 2         'Serial gestart met baudrate = 1200
    Public Const STARTSYNC As Integer = 3           'Synchronisatie om snelheid te verhogen
    Public Const STARTRXTABLE1 As Integer = 4       'Ontvangst geheugen om baudrate te verhogen
    Public Const STARTRXTABLE2 As Integer = 5       'Ontvangst geheugen
    Public Const STARTTXTABLE As Integer = 6        'Zendt het base5 geheugen

    Public Const FIRMWAREVERSIE0 As Integer = 0
    Public Const FIRMWAREVERSIE1 As Integer = 1
    Public Const FIRMWAREVERSIE2 As Integer = 2
    Public Const FIRMWAREVERSIE3 As Integer = 3
    Public Const FIRMWAREVERSIE4 As Integer = 4


    Dim bChangedBalanced As Boolean  'No matter what, when program starts for the first time is gebalanceerd
    Public bStatusCom As Boolean
    ''' <summary>
    ''' A class-level Dim is Private. Until they are set, these flags start False, these counters
    ''' start 0 and the strings start as Nothing.
    ''' </summary>
    Dim bSerBusy As Boolean
    Dim bRetransmit As Boolean
    Public bDeviceError As Boolean
    Dim nRetryCount As Integer
    Dim nLength As Integer
    Dim nChecksum As Integer
    Public nCommStatus As Integer
    Dim MaxTimeout As Integer
    Dim serRxBuf(MAXRXBUF) As Byte
    Dim serTxBuf(MAXTXBUF) As Byte
    Dim nRxCount As Integer
    Dim nTxCount As Integer
    Dim nTimeoutStartCommunication As Integer
    Dim nTimeoutStartSerial As Integer
    Dim nMaxRxLength As Integer
    Dim nTimeOut As Integer
    Dim nDeviceError As Integer
    Dim sleeptime As Integer

    Dim bStartupCommunication As Boolean
    Dim bVisualReceiveToScreen As Boolean       'Hoeft op te starten naar radio button
    Dim bVisualDeviceError As Boolean
    Dim bSendParSirene As Boolean
    Dim bDeactiveSendParameters As Boolean      'Deactiveer om onnodige parameters te verstuurt
    Dim bToolStripCounterDown As Boolean        'Deactiveer zolang nog geen communicatie is opgestart of er afsluiten wordt geklikt.
    Dim bChangedCustomer As Boolean
    Dim bChangedRemoteTest As Boolean

    'Variable for holding installation info
    Dim nInstallatienummer As Integer
    Dim sBedrijf As String
    Dim sContactpersoon As String
    Dim sStraat As String
    Dim sPostcode As String
    Dim sTechnieker As String
    Dim sReferentie As String
    Dim sNummer As String
    Dim sGemeente As String
    Dim sDatumOnderhoud As String
    Dim sReferentienummer As String
    Dim nErrorTeller As Integer
    '----------------------------------------
    Dim rxchar As Char
    ''' <summary>
    ''' Shared, so a text set through one instance is seen by all instances and outlives any single
    ''' form.
    ''' </summary>
    Public Shared strweek As String
    Public Shared strDag As String
    Public Shared strUur As String
    Public Shared strMin As String
    Public Shared strNrEvenement As String
    Public Shared strSiemens As String
    Public Shared strActieEvenement As String
    Public bPassword As Boolean
    Public bDebug As Boolean
    Public VisualPositieLeft As Integer
    Public VisualPositieRight As Integer
    Public Shared strGraad4 As String
    Public Shared strProfessional As String
    Public Shared strInvisible As String


#End Region


End Class
