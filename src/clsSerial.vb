''' <summary>
''' Holds characters, a retry limit and counters for a serial exchange, but only serial acts,
''' blocking the calling thread for sleeptime milliseconds.
''' </summary>
Public Class clsSerial
    Private Const serSyncStart As String = "starten"
    Private Const serStarten = "j"c
    Private Const serAck = "o"c
    Private Const serNack = "!"c
    Private Const MAXRETRY = 3
    Private nRetryCounter As Integer
    Private nLength As Integer
    Private nChecksum As Integer
    Private sleeptime As Integer

    Public Sub New()
        MyBase.new()
    End Sub


    Public Sub serial()
        ' A sleeptime of zero only gives up the thread's remaining time slice.
        Threading.Thread.Sleep(sleeptime)

    End Sub
End Class
