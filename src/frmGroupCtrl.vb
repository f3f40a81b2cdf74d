Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.ComponentModel
Imports System
Imports System.Threading

Public Class frmGroupCtrl

    Dim freq As Double
    Dim tickCount As Integer
    Dim ActiveGroup As Integer
    Dim noofVFD As Integer
    Public flag As Integer
    ''' <summary>
    ''' Every slot holds a gauge or a button from the start, so that Form1's writes always land.
    ''' Load puts this window's gauges and buttons 1 and 2 in slots 1 and 2.
    ''' </summary>
    Public Shared OutAquaGuage1 As New AquaControls.AquaGauge
    Public Shared OutAquaGuage2 As New AquaControls.AquaGauge
    Public Shared OutAquaGuage3 As New AquaControls.AquaGauge
    Public Shared OutAquaGuage4 As New AquaControls.AquaGauge
    Public Shared OutAquaGuage5 As New AquaControls.AquaGauge
    Public Shared OutAquaGuage6 As New AquaControls.AquaGauge
    Public Shared btnRun1 As New Button
    Public Shared btnRun2 As New Button
    Public Shared btnRun3 As New Button
    Public Shared btnRun4 As New Button
    Public Shared btnRun5 As New Button
    Public Shared btnRun6 As New Button
    Public Shared btnStop1 As New Button
    Public Shared btnStop2 As New Button
    Public Shared btnStop3 As New Button
    Public Shared btnStop4 As New Button
    Public Shared btnStop5 As New Button
    Public Shared btnStop6 As New Button
    Dim udpClient As UdpClient
    Dim CMD_FLAG As Byte = &H23


    Dim clientThread As Thread
    Dim port As Short
    ''' <summary>
    ''' Index 0 is VFD1 and index 1 is VFD2. Each counts consecutive link-down reports.
    ''' </summary>
    Dim ConnFailFlag(5) As Short
    Dim GRPErrorFLG(6) As Short
    Public RemoteIpEndPoint As New IPEndPoint(IPAddress.Any, 0)
    Dim fields() As String
    Dim mychar As Char
    Dim addvfd_flag As Boolean


    Private Sub frmGroupCtrl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        OutAquaGuage1 = DialV1
        OutAquaGuage2 = DialV2
        btnRun1 = btnRunV1
        btnRun2 = btnRunV2
        btnStop1 = btnStopV1
        btnStop2 = btnStopV2
        grpV1.Enabled = True
        grpV2.Enabled = True

        clientThread = New Thread(New ThreadStart(AddressOf Me.ThreadPacket))
        ' A background thread, so that the process ends when Form1 closes while this window is open.
        clientThread.IsBackground = True

        Try

            port = My.Settings.UDPPort
            ' The same socket both sends and receives, bound to the port the drives are sent to.
            udpClient = New UdpClient(port)
            clientThread.Priority = ThreadPriority.Highest
            clientThread.Start()
            TimerEnquiry.Enabled = True
            TimerEnquiry.Start()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Sub ThreadPacket()
        Try
            Dim data() As Byte
            Dim receivedtext As String
            Dim bin As String
            While True
                ' This call blocks until a packet arrives. A receive error, such as a reset reported
                ' for an earlier send, is skipped; any other exception, including the one from
                ' closing the socket, leaves the loop, and polling display stops for good.
                Try
                    data = udpClient.Receive(RemoteIpEndPoint)
                Catch ex As SocketException
                    Continue While
                End Try
                receivedtext = Encoding.ASCII.GetString(data)
                ' Handled on the UI thread, which owns the dials and buttons.
                Me.Invoke(New MethodInvoker(Sub()
                If receivedtext.StartsWith("24VAI,") Then
                    fields = Split(receivedtext, ",")
                    Dim freqV1 As Short
                    Dim freqV2 As Short
                    Dim linkStatus As Short
                    ' Packets that are short or have unparsable fields are skipped. A field above
                    ' 32767 also fails Short.TryParse and is skipped.
                    If fields.Length < 4 OrElse _
                        Not Short.TryParse(fields(1), freqV1) OrElse _
                        Not Short.TryParse(fields(2), freqV2) OrElse _
                        Not Short.TryParse(fields(3), linkStatus) Then
                        Return
                    End If
                    ' Frequencies arrive in hundredths, so 5000 shows as 50.00 on a dial scaled 0
                    ' to 60.
                    DialV1.Value = (freqV1 / 100)
                    DialV2.Value = (freqV2 / 100)
                    bin = Convert.ToString(linkStatus, 2).PadLeft(8, "0"c)

                    ' GetChar is 1-based, so position 8 is bit 0 (VFD1 link) and position 7 is bit
                    ' 1 (VFD2 link). This holds only while the string is exactly 8 characters,
                    ' which means linkStatus is 0 to 255. For example, 2 gives "00000010": VFD1
                    ' down, VFD2 up.
                    mychar = GetChar(bin, 8)

                    If mychar = "1" Then
                        DialV1.BackColor = Color.SeaShell
                        DialV1.DialColor = Color.YellowGreen
                        ConnFailFlag(0) = 0
                    ElseIf mychar = "0" Then
                        ConnFailFlag(0) += 1
                        ' The dial turns red only after three reports in a row say the link is
                        ' down. A single "1" resets the count and turns it green again.
                        If ConnFailFlag(0) = 3 Then
                            DialV1.BackColor = Color.Coral
                            DialV1.DialColor = Color.Salmon
                        End If
                    End If

                    mychar = GetChar(bin, 7)
                    If mychar = "1" Then
                        DialV2.BackColor = Color.SeaShell
                        DialV2.DialColor = Color.YellowGreen
                        ConnFailFlag(1) = 0
                    ElseIf mychar = "0" Then
                        ConnFailFlag(1) += 1
                        If ConnFailFlag(1) = 3 Then
                            DialV2.BackColor = Color.Coral
                            DialV2.DialColor = Color.Salmon
                        End If
                    End If
                    '------------------------Error Handling-----------------------------
                    'group connection fail flag--------------------------------------------

                    If ConnFailFlag(0) = 3 Or ConnFailFlag(1) = 3 Then
                        ' GRPErrorFLG(0) is set when either drive reaches 3 and cleared only when
                        ' both counters are 0.
                        GRPErrorFLG(0) = 1
                    End If

                    'When Single VFD Go Fail
                    If ConnFailFlag(0) = 3 Then
                        btnRunV1.BackColor = Color.Snow
                        btnStopV1.BackColor = Color.Snow
                    End If

                    If ConnFailFlag(1) = 3 Then
                        btnRunV2.BackColor = Color.Snow
                        btnStopV2.BackColor = Color.Snow
                    End If

                    ' Once a counter reaches 3 it goes back to 0. The red dial stays red until a
                    ' "1" arrives, and the Snow recolouring above repeats on every third failure.
                    If ConnFailFlag(0) = 3 Or ConnFailFlag(1) = 3 Then
                        GRPErrorFLG(0) = 1
                        If ConnFailFlag(0) = 3 Then
                            ConnFailFlag(0) = 0
                        End If
                        If ConnFailFlag(1) = 3 Then
                            ConnFailFlag(1) = 0
                        End If
                    ElseIf ConnFailFlag(1) = 0 And ConnFailFlag(0) = 0 Then
                        GRPErrorFLG(0) = 0
                    End If


                End If
                End Sub))
            End While

        Catch ex As Exception

        End Try
    End Sub
    Sub Sendmymessage(ByVal datatosend As String, ByVal IPtosend As String)

        Try
            port = My.Settings.UDPPort
            Dim sendDatas() As Byte
            Dim checksum As Byte

            sendDatas = Encoding.Default.GetBytes(datatosend)
            ' The checksum byte and CMD_FLAG are appended after the text. For example, "AB" sums
            ' to 0x41+0x42 = 0x83, giving "AB", 0x83, 0x23.
            checksum = Convert.ToByte(CalculateChecksum(datatosend), 16)
            Array.Resize(sendDatas, sendDatas.Length + 2)
            sendDatas(sendDatas.Length - 2) = checksum
            sendDatas(sendDatas.Length - 1) = CMD_FLAG
            udpClient.Send(sendDatas, sendDatas.Length, IPtosend, port)

        Catch ex As Exception

        End Try
    End Sub
    Private Function CalculateChecksum(ByVal dataToCalculate As String) As String

        'Function calculates checksum

        Dim byteToCalculate() As Byte

        byteToCalculate = System.Text.Encoding.ASCII.GetBytes(dataToCalculate)

        Dim checksum As Integer = 0

        For Each singleByte As Byte In byteToCalculate

            checksum += singleByte

        Next

        ' Only the low byte is kept so it fits one byte. For example, 0x1F4 becomes 0xF4.
        checksum = checksum And &HFF

        Return checksum.ToString("X2")

    End Function

    ''' <summary>
    ''' The thread is stopped before the socket is closed, and any errors during shutdown are
    ''' ignored.
    ''' </summary>
    Private Sub frmGroupCtrl_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        flag = 0
        Try
            If Not udpClient Is Nothing Then
                If clientThread.IsAlive Then
                    clientThread.Abort()
                End If
                udpClient.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRunV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunV1.Click

        Sendmymessage("11V1R", My.Settings.IPtoSend)
    End Sub
    Private Sub btnRunV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunV2.Click

        Sendmymessage("11V2R", My.Settings.IPtoSend)
    End Sub
    Private Sub btnStopV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopV1.Click
        Sendmymessage("10V1S", My.Settings.IPtoSend)
    End Sub

    Private Sub btnStopV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopV2.Click
        Sendmymessage("10V2S", My.Settings.IPtoSend)
    End Sub
    Private Sub TimerEnquiry_Tick(sender As System.Object, e As System.EventArgs) Handles TimerEnquiry.Tick
        ' Runs every 1500 ms. Replies starting with "24VAI," are handled in ThreadPacket.
        Sendmymessage("24VAInfo", My.Settings.IPtoSend)
        tickCount += 1
    End Sub

    Private Sub btnSetV1_Click(sender As System.Object, e As System.EventArgs) Handles btnSetV1.Click
        ' This sends to txtIP.Text rather than My.Settings.IPtoSend.
        Sendmymessage("25V1," + nmcKpV1.Value.ToString + "," + nmcKiV1.Value.ToString + "," + nmcKdV1.Value.ToString, txtIP.Text)


    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        frmGroupSettings.ShowDialog()
    End Sub
End Class
