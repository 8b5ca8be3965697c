''' <summary>
''' Stand-in (stubs/) for the one part of System.IO.Ports.SerialPort that Mono leaves out: Mono's
''' SerialPort never raises DataReceived, on which frmMain's receiving rests. This port raises it
''' from a reader thread whenever bytes wait, as the framework does on Windows; all else is Mono's
''' own SerialPort. Compiled into RendaVan (src/RendaVan.vbproj).
''' </summary>
Public Class MonoSerialPort
    Inherits System.IO.Ports.SerialPort

    Public Shadows Event DataReceived As System.IO.Ports.SerialDataReceivedEventHandler
    Private opening As Integer

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub

    Public Shadows Sub Open()
        MyBase.Open()
        opening += 1
        Dim lezer As New Threading.Thread(AddressOf Lees) With {.IsBackground = True}
        lezer.Start(opening)
    End Sub

    ''' <summary>Runs while the port stays open from the Open that started it.</summary>
    Private Sub Lees(ByVal mijnOpening As Object)
        Do While IsOpen AndAlso CInt(mijnOpening) = opening
            Try
                If BytesToRead > 0 Then RaiseEvent DataReceived(Me, Nothing)
            Catch ex As Exception
                ' The port was closed meanwhile.
            End Try
            Threading.Thread.Sleep(5)
        Loop
    End Sub
End Class
