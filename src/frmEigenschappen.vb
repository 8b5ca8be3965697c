''' <summary>
''' Searches for the serial port a device answers on, and stores the chosen port. GetAvailablePorts
''' fills lstPorts, and each selection change passes the index to frmMain.Port. OK copies the
''' selected name into strComPort and saves it with SaveXML. Search walks the list by index, and
''' WaitTimer_Tick runs the probing state machine. For each port it closes any open connection,
''' waits, calls frmMain.InitSerial, then waits up to ten ticks for frmMain.bStatusCom with
''' frmMain.bDeviceError cleared. It moves to the next index or stops at the end, and the shared
''' nPortCondition, nPortCount and nWaitCounter carry progress between ticks.
''' </summary>
Public Class frmEigenschappen
    Private Const stateWait As Integer = 0
    Private Const StateInit As Integer = 1
    Private Const StateWaitInit As Integer = 2
    Private Const StateOpen As Integer = 3
    Private Const StateWaitOpen As Integer = 4
    Private nPortCondition As Integer = stateWait
    Private nPortCount As Integer = 1
    Private nWaitCounter As Integer

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' With nothing selected, the previous strComPort is kept and saved again.
        If lstPorts.SelectedIndex <> -1 Then strComPort = lstPorts.Items(lstPorts.SelectedIndex).ToString
        SaveXML()
        frmMain.visualLanguage()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Function GetAvailablePorts() As Integer
        ' On error the function exits without setting a result, so it returns the Integer default
        ' 0 and callers act as if no ports exist.
        On Error GoTo ErrorHandler
        lstPorts.Items.Clear()
        Dim i As Integer = 0
        Dim Portnaam As String
        For Each Portnaam In System.IO.Ports.SerialPort.GetPortNames
            i = i + 1
            lstPorts.Items.Add(Portnaam)
        Next
        Return i

ErrorHandler:
        Exit Function

    End Function


    Private Sub frmEigenschappen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The stored port is only preselected and the captions refreshed when at least one port is
        ' listed.
        If GetAvailablePorts() <> 0 Then
            lstPorts.SelectedItem = strComPort
            ml_UpdateControls()
        End If

    End Sub
    Private Sub lstPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPorts.SelectedIndexChanged
        ' Also fires when the scan sets SelectedIndex, so frmMain.Port follows the port being
        ' probed.
        frmMain.Port = lstPorts.SelectedIndex
    End Sub
    Public Sub New()

        ' Dit aanroep is via de windows form designer.
        InitializeComponent()

        ml_UpdateControls()
    End Sub

    Private Sub ml_UpdateControls()
        Me.Text = ml_string(76, "Poort Eigenschappen")
        Cancel_Button.Text = ml_string(73, "Cancel")
        lblPoort.Text = ml_string(75, "Poort")
        OK_Button.Text = ml_string(74, "OK")
        btnSearch.Text = ml_string(363, "Zoeken")

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If GetAvailablePorts() <> 0 Then
            nPortCondition = StateInit
            ' The scan always starts at index 0, and disabling OK stops a half-probed port from
            ' being saved.
            nPortCount = 0
            strComPort = lstPorts.Items(nPortCount).ToString
            lstPorts.SelectedIndex = nPortCount
            btnSearch.Enabled = False
            OK_Button.Enabled = False
        End If

    End Sub

    Private Sub WaitTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WaitTimer.Tick
        On Error GoTo PORT_ERROR
        ' The counter drops once per tick before dispatch, so a value of 10 set in one tick
        ' reaches 0 on the tenth tick after.
        If (nWaitCounter > 0) Then nWaitCounter = nWaitCounter - 1
        Select Case nPortCondition
            Case stateWait

            Case StateInit
                If frmMain.SerialPort.IsOpen() Then
                    frmMain.StopSerial()
                End If

                ' The closed port gets ten ticks to settle before it is reopened.
                nWaitCounter = 10
                frmMain.bDeviceError = False
                nPortCondition = StateWaitInit
                lblCommunication.Text = ml_string(250, "Init Port ")
            Case StateWaitInit
                If (nWaitCounter <= 0) Then
                    nPortCondition = StateOpen
                End If
                lblCommunication.Text = ml_string(251, "Wait Init Port ")
            Case StateOpen

                frmMain.InitSerial()
                nPortCondition = StateWaitOpen
                lblCommunication.Text = ml_string(252, "Open Port ")
                ' This is set after InitSerial, so a port counts as answering only when something
                ' clears it again while bStatusCom is True.
                frmMain.bDeviceError = True
                nWaitCounter = 10

            Case StateWaitOpen
                ' Idle is the default once time runs out, and the branches below replace it with
                ' StateInit when another port remains.
                If (nWaitCounter <= 0) Then nPortCondition = stateWait
                If frmMain.bStatusCom Then
                    If frmMain.bDeviceError Then
                        lblCommunication.Text = ml_string(256, "Com poort geopend, geen verbinding met centrale")
                        ' The port is open but silent, and it keeps being polled until the ten
                        ' ticks are used up.
                        If (nWaitCounter <= 0) Then
                            nPortCount = nPortCount + 1
                            If nPortCount < lstPorts.Items.Count Then
                                strComPort = lstPorts.Items(nPortCount).ToString
                                lstPorts.SelectedIndex = nPortCount
                                nPortCondition = StateInit
                            Else
                                nPortCondition = stateWait
                                btnSearch.Enabled = True
                                OK_Button.Enabled = True
                                lblCommunication.Text = ml_string(254, "Geen connectie gevonden")
                            End If

                        End If
                    Else
                        ' On success the probed port stays open and selected, ready for OK.
                        lblCommunication.Text = ml_string(253, "Com poort is geopend en verbinding is geslaagd.")
                        nPortCondition = stateWait
                        btnSearch.Enabled = True
                        OK_Button.Enabled = True
                    End If


                Else
                    lblCommunication.Text = ml_string(255, "Wait Open Port ")
                    ' The port never reported open within ten ticks, so the scan moves on. With
                    ' three ports, index 2 failing ends the scan.
                    If (nWaitCounter <= 0) Then
                        nPortCount = nPortCount + 1
                        If nPortCount < lstPorts.Items.Count Then
                            strComPort = lstPorts.Items(nPortCount).ToString
                            lstPorts.SelectedIndex = nPortCount
                            nPortCondition = StateInit
                        Else
                            nPortCondition = stateWait
                            btnSearch.Enabled = True
                            OK_Button.Enabled = True
                            lblCommunication.Text = ml_string(254, "Geen connectie gevonden")
                        End If
                    End If
                End If

        End Select

' Any error ends this tick with the state unchanged, so the same step runs again on the next tick.
PORT_ERROR:
        Exit Sub
    End Sub

    Private Sub Cancel_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' This halts a running scan without closing the dialog, and it re-enables both buttons.
        btnSearch.Enabled = True
        OK_Button.Enabled = True
        nPortCondition = stateWait
    End Sub
End Class
