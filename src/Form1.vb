' Shows live state for seven drive groups, each with an IP address and drive count held in
' My.Settings. Load binds one UdpClient to the configured port and starts two threads.
' ThreadPacket receives datagrams and hands each one to the UI thread, which paints gauge values,
' drive health and run/stop colours on frmGroupCtrl. ThreadPing pings the groups in turn and
' colours their status panels. The two threads meet in GRPErrorFLG: packet handling sets and
' clears it, and the ping loop reads it. Sendmymessage sends over the same socket, and closing the
' form or the close-UDP button aborts both threads and closes the socket.
Imports System.Threading
Imports System.Text
Imports System.Net
Imports System.Net.Sockets

Public Class Form1
    Public CMD_GROUP_HEALTH As Byte = &H21

    ''' <summary>
    ''' Re-read from My.Settings.UDPPort on load and again before each send, so a changed setting
    ''' affects sends but not the port already bound.
    ''' </summary>
    Private port As Integer


    ''' <summary>
    ''' Started as a foreground thread whose loop never ends by itself, so the process cannot exit
    ''' until Form1_Closing or btnCloseUDP_Click aborts it.
    ''' </summary>
    Private PingThread As Threading.Thread

    ''' <summary>
    ''' Runs ThreadPacket. It is also a foreground thread and is stopped the same way.
    ''' </summary>
    Private clientThread As Threading.Thread
    ''' <summary>
    ''' Loop condition of ThreadPacket: load sets it to 1 before the thread starts, and closing sets
    ''' it to 0. It is tested only after a blocking Receive returns, so clearing it alone does not
    ''' stop a thread that is waiting for a datagram.
    ''' </summary>
    Public flag As Integer
    Public MyCount As Integer
    ''' <summary>
    ''' One socket serves both directions: ThreadPacket receives on it, and Sendmymessage sends from
    ''' UI handlers. Replies therefore come from the bound local port.
    ''' </summary>
    Private udpClient As UdpClient
    ''' <summary>
    ''' Appended as the last byte of every outgoing packet, right after the checksum byte.
    ''' </summary>
    Private CMD_FLAG As Byte = &H23 'Communication commands

    ''' <summary>
    ''' Set to True on the UI thread when the exact "11ADVRC#" packet arrives. Nothing in this class
    ''' sets it back.
    ''' </summary>
    Public Addvfd_flag As Boolean = False
    ''' <summary>
    ''' Passed by reference to Receive, which overwrites it with each datagram's sender. The
    ''' starting Any/port 0 value accepts datagrams from any source.
    ''' </summary>
    Public RemoteIpEndPoint As New IPEndPoint(IPAddress.Any, 0)
    'checking no of VFD's connected in each group
    Private ConnFailFlag() As Short
    ''' <summary>
    ''' One row of miss counters per group, indexed by groupIndex. ConnFailFlag is pointed at the
    ''' row of the group whose packet is being handled.
    ''' </summary>
    Private GroupConnFailFlags()() As Short = {New Short(5) {}, New Short(5) {}, New Short(5) {}, New Short(5) {}, New Short(5) {}, New Short(5) {}, New Short(5) {}}

    ''' <summary>
    ''' One slot per group, indexed by groupIndex (0 for group 1 up to 6 for group 7). A 1 means
    ''' some drive reached three misses in a row.
    ''' </summary>
    Private GRPErrorFLG() As Short = {0, 0, 0, 0, 0, 0, 0} 'Error Flag for each group

    ''' <summary>
    ''' Scratch state for bit decoding. Like fields, it is touched only inside delegates run on the
    ''' UI thread, so two packets never use it at once.
    ''' </summary>
    Private mychar As Char
    ''' <summary>
    ''' Holds the comma-split parts of the packet being handled. Index 0 is the command tag, and
    ''' values start at index 1.
    ''' </summary>
    Private fields() As String

    ''' <summary>
    ''' Runs on its own thread and handles "11ADVRC#", "11GDV," and "24VAI," packets, ignoring
    ''' anything else. ConnFailFlag holds one miss counter per drive position of the sending group.
    ''' </summary>
    Public Sub ThreadPacket()

        'while loop start
        Try
            ' The Try surrounds the whole loop, so any other exception, including the one from a
            ' closed socket, ends the thread.
            While (flag = 1)

                ' Blocks until a datagram arrives and overwrites RemoteIpEndPoint with its sender,
                ' which the IP matching below relies on. A receive error, such as a reset reported
                ' for an earlier send, is skipped.
                Dim data As Byte()
                Try
                    data = udpClient.Receive(RemoteIpEndPoint)
                Catch ex As SocketException
                    Continue While
                End Try
                ' The sender's address is captured as text before the Invoke below. Invoke blocks
                ' this thread until the UI thread finishes the packet, so packets are handled one
                ' at a time in arrival order and later ones wait in the socket buffer. The ASCII
                ' decode turns any byte above 127 into '?'.
                Dim IPtext As String = RemoteIpEndPoint.Address.ToString

                'Convert Byte array to String with ASCII
                Dim receivedtext As String = Encoding.ASCII.GetString(data)

                ' Handled on the UI thread, which owns the controls that a packet sets.
                Me.Invoke(New MethodInvoker(Sub()
                ' CompareMethod.Text makes the comparison case-insensitive, but the whole datagram
                ' must match. A trailing byte such as a line end makes it fail.
                If StrComp(receivedtext, "11ADVRC#", CompareMethod.Text) = 0 Then
                    Addvfd_flag = True

                ElseIf receivedtext.StartsWith("11GDV,") Then
                    fields = Split(receivedtext, ",")
                    ' Needs at least two parts, with part 1 parsing as a Short. Otherwise the
                    ' packet is dropped without effect.
                    If Not FieldsAreShort(fields, 1, 1) Then Return
                    ' ListBox selection works through item equality, so only an item that compares
                    ' equal to this boxed Short value becomes selected.
                    frmGroupSettings.lstNoOfV.SelectedItem = Convert.ToInt16(fields(1))
                ElseIf receivedtext.StartsWith("24VAI,") Then 'Aqua guage command pckt
                    fields = Split(receivedtext, ",")
                    ' Parts 1 to 7 must all parse as Short, with an eighth part present, before
                    ' any gauge changes. A malformed packet therefore leaves every gauge as it
                    ' was.
                    If Not FieldsAreShort(fields, 1, 7) Then Return
                    ' VB's / is floating division, so a raw 2550 shows as 25.5, not 25. The six
                    ' gauges are shared by all groups, so the latest packet from any sender paints
                    ' them.
                    frmGroupCtrl.OutAquaGuage1.Value = Convert.ToInt16(fields(1)) / 100
                    frmGroupCtrl.OutAquaGuage2.Value = Convert.ToInt16(fields(2)) / 100
                    frmGroupCtrl.OutAquaGuage3.Value = Convert.ToInt16(fields(3)) / 100
                    frmGroupCtrl.OutAquaGuage4.Value = Convert.ToInt16(fields(4)) / 100
                    frmGroupCtrl.OutAquaGuage5.Value = Convert.ToInt16(fields(5)) / 100
                    frmGroupCtrl.OutAquaGuage6.Value = Convert.ToInt16(fields(6)) / 100

                    ' A sender matching none of the seven IPs leaves vfdCount and groupIndex at 0.
                    ' Only drive 1 is then tracked, and the result lands on group 1's counters and
                    ' flag.
                    Dim vfdCount As Short, groupIndex As Short
                    ' The comparison is an exact, case-sensitive match of the address text against
                    ' the setting. If two settings hold the same address, the first group in this
                    ' chain wins.
                    If IPtext = My.Settings.IPG1 Then
                        vfdCount = My.Settings.NoOfVFDG1
                        groupIndex = 0
                    ElseIf IPtext = My.Settings.IPG2 Then
                        vfdCount = My.Settings.NoOfVFDG2
                        groupIndex = 1
                    ElseIf IPtext = My.Settings.IPG3 Then
                        vfdCount = My.Settings.NoOfVFDG3
                        groupIndex = 2
                    ElseIf IPtext = My.Settings.IPG4 Then
                        vfdCount = My.Settings.NoOfVFDG4
                        groupIndex = 3
                    ElseIf IPtext = My.Settings.IPG5 Then
                        vfdCount = My.Settings.NoOfVFDG5
                        groupIndex = 4
                    ElseIf IPtext = My.Settings.IPG6 Then
                        vfdCount = My.Settings.NoOfVFDG6
                        groupIndex = 5
                    ElseIf IPtext = My.Settings.IPG7 Then
                        vfdCount = My.Settings.NoOfVFDG7
                        groupIndex = 6
                    End If
                    ' Arrays are reference types, so this points at the group's own row, and the
                    ' increments below persist in GroupConnFailFlags from one packet to the next.
                    ConnFailFlag = GroupConnFailFlags(groupIndex)
                    ' Part 7 carries one health bit per drive, read as eight binary digits.
                    ' Position 8 is bit 0 (drive 1), position 7 is bit 1 (drive 2), and so on up
                    ' to position 3 (drive 6); positions 1 and 2 match no branch. For example, 5
                    ' gives "00000101": drives 1 and 3 are healthy and drive 2 misses. The mapping
                    ' holds for 0 to 255. A negative or larger value yields more than eight
                    ' digits, and positions 1 to 8 then read its leftmost digits.
                    Dim bin As String = Convert.ToString(Convert.ToInt16(fields(7)), 2).PadLeft(8, "0")
                    For position As Integer = 1 To 8

                        mychar = GetChar(bin, position)
                        ' Drive 1 is tracked with no vfdCount test, so it is counted even when the
                        ' group's count is 0.
                        If mychar = "1" And position = 8 Then
                            frmGroupCtrl.OutAquaGuage1.BackColor = Color.SeaShell
                            frmGroupCtrl.OutAquaGuage1.DialColor = Color.YellowGreen
                            ConnFailFlag(0) = 0
                        ElseIf position = 8 And mychar = "0" Then
                            ' Each consecutive 0 bit adds one miss, and the alarm colours apply
                            ' exactly when the counter reaches 3. The reset near the end of the
                            ' packet keeps it from passing 3, so an unbroken run of misses
                            ' re-raises the alarm every third packet. A single 1 bit clears the
                            ' count and restores the healthy colours.
                            ConnFailFlag(0) = ConnFailFlag(0) + 1
                            If (ConnFailFlag(0) = 3) Then
                                frmGroupCtrl.OutAquaGuage1.BackColor = Color.Coral
                                frmGroupCtrl.OutAquaGuage1.DialColor = Color.Salmon
                            End If
                        End If
                        ' Drives past the group's configured count keep untouched counters and
                        ' colours, though their gauge values were still set above.
                        If vfdCount > 1 Then
                            If mychar = "1" And position = 7 Then
                                frmGroupCtrl.OutAquaGuage2.BackColor = Color.SeaShell
                                frmGroupCtrl.OutAquaGuage2.DialColor = Color.YellowGreen
                                ConnFailFlag(1) = 0
                            ElseIf mychar = "0" And position = 7 Then
                                ConnFailFlag(1) = ConnFailFlag(1) + 1
                                If (ConnFailFlag(1) = 3) Then
                                    frmGroupCtrl.OutAquaGuage2.BackColor = Color.Coral
                                    frmGroupCtrl.OutAquaGuage2.DialColor = Color.Salmon
                                End If
                            End If
                        End If

                        If vfdCount > 2 Then
                            If mychar = "1" And position = 6 Then
                                frmGroupCtrl.OutAquaGuage3.BackColor = Color.SeaShell
                                frmGroupCtrl.OutAquaGuage3.DialColor = Color.YellowGreen
                                ConnFailFlag(2) = 0
                            ElseIf mychar = "0" And position = 6 Then
                                ConnFailFlag(2) = ConnFailFlag(2) + 1
                                If (ConnFailFlag(2) = 3) Then
                                    frmGroupCtrl.OutAquaGuage3.BackColor = Color.Coral
                                    frmGroupCtrl.OutAquaGuage3.DialColor = Color.Salmon
                                End If
                            End If
                        End If
                        If vfdCount > 3 Then
                            If mychar = "1" And position = 5 Then
                                frmGroupCtrl.OutAquaGuage4.BackColor = Color.SeaShell
                                frmGroupCtrl.OutAquaGuage4.DialColor = Color.YellowGreen
                                ConnFailFlag(3) = 0
                            ElseIf mychar = "0" And position = 5 Then
                                ConnFailFlag(3) = ConnFailFlag(3) + 1
                                If (ConnFailFlag(3) = 3) Then
                                    frmGroupCtrl.OutAquaGuage4.BackColor = Color.Coral
                                    frmGroupCtrl.OutAquaGuage4.DialColor = Color.Salmon
                                End If
                            End If
                        End If

                        If vfdCount > 4 Then
                            If mychar = "1" And position = 4 Then
                                frmGroupCtrl.OutAquaGuage5.BackColor = Color.SeaShell
                                frmGroupCtrl.OutAquaGuage5.DialColor = Color.YellowGreen
                                ConnFailFlag(4) = 0
                            ElseIf mychar = "0" And position = 4 Then
                                ConnFailFlag(4) = ConnFailFlag(4) + 1
                                If (ConnFailFlag(4) = 3) Then
                                    frmGroupCtrl.OutAquaGuage5.BackColor = Color.Coral
                                    frmGroupCtrl.OutAquaGuage5.DialColor = Color.Salmon
                                End If
                            End If
                        End If
                        If vfdCount > 5 Then
                            If mychar = "1" And position = 3 Then
                                frmGroupCtrl.OutAquaGuage6.BackColor = Color.SeaShell
                                frmGroupCtrl.OutAquaGuage6.DialColor = Color.YellowGreen
                                ConnFailFlag(5) = 0
                            ElseIf mychar = "0" And position = 3 Then
                                ConnFailFlag(5) = ConnFailFlag(5) + 1
                                If (ConnFailFlag(5) = 3) Then
                                    frmGroupCtrl.OutAquaGuage6.BackColor = Color.Coral
                                    frmGroupCtrl.OutAquaGuage6.DialColor = Color.Salmon
                                End If
                            End If
                        End If

                    Next
                    ' Any drive reaching three misses in this packet latches the group's flag
                    ' before the run/stop decision below.
                    If ConnFailFlag(5) = 3 Or ConnFailFlag(4) = 3 Or ConnFailFlag(3) = 3 Or ConnFailFlag(2) = 3 Or ConnFailFlag(1) = 3 Or ConnFailFlag(0) = 3 Then
                        GRPErrorFLG(groupIndex) = 1
                    End If

                    ' While the group is flagged, whether from this packet or an earlier one, the
                    ' run/stop bits in part 8 are ignored. Only drives whose counter is exactly 3
                    ' get both buttons greyed to Snow.
                    If GRPErrorFLG(groupIndex) = 1 Then
                        If ConnFailFlag(0) = 3 Then
                            frmGroupCtrl.btnRun1.BackColor = Color.Snow
                            frmGroupCtrl.btnStop1.BackColor = Color.Snow
                        End If
                        If ConnFailFlag(1) = 3 Then
                            frmGroupCtrl.btnRun2.BackColor = Color.Snow
                            frmGroupCtrl.btnStop2.BackColor = Color.Snow
                        End If
                        If ConnFailFlag(2) = 3 Then
                            frmGroupCtrl.btnRun3.BackColor = Color.Snow
                            frmGroupCtrl.btnStop3.BackColor = Color.Snow
                        End If
                        If ConnFailFlag(3) = 3 Then
                            frmGroupCtrl.btnRun4.BackColor = Color.Snow
                            frmGroupCtrl.btnStop4.BackColor = Color.Snow
                        End If
                        If ConnFailFlag(4) = 3 Then
                            frmGroupCtrl.btnRun5.BackColor = Color.Snow
                            frmGroupCtrl.btnStop5.BackColor = Color.Snow
                        End If
                        If ConnFailFlag(5) = 3 Then
                            frmGroupCtrl.btnRun6.BackColor = Color.Snow
                            frmGroupCtrl.btnStop6.BackColor = Color.Snow
                        End If
                    Else 'else actual starts
                        ' This branch runs only when the group's flag is 0 and no counter is 3. An
                        ' early return here therefore skips only the button update, and the flag
                        ' handling below would change nothing.
                        If Not FieldsAreShort(fields, 8, 8) Then Return
                        ' Part 8 uses the same layout as part 7. A 1 bit marks the drive running,
                        ' with Run YellowGreen and Stop Snow. A 0 bit marks it stopped, with Stop
                        ' Orange and Run Snow.
                        Dim bin2 As String = Convert.ToString(Convert.ToInt16(fields(8)), 2).PadLeft(8, "0")
                        For position As Integer = 1 To 8
                            mychar = GetChar(bin2, position)
                            If mychar = "1" And position = 8 Then
                                frmGroupCtrl.btnRun1.BackColor = Color.YellowGreen
                                frmGroupCtrl.btnStop1.BackColor = Color.Snow
                            ElseIf position = 8 And mychar = "0" Then
                                frmGroupCtrl.btnStop1.BackColor = Color.Orange
                                frmGroupCtrl.btnRun1.BackColor = Color.Snow
                            End If
                            If vfdCount > 1 Then
                                If mychar = "1" And position = 7 Then
                                    frmGroupCtrl.btnRun2.BackColor = Color.YellowGreen
                                    frmGroupCtrl.btnStop2.BackColor = Color.Snow
                                ElseIf mychar = "0" And position = 7 Then
                                    frmGroupCtrl.btnStop2.BackColor = Color.Orange
                                    frmGroupCtrl.btnRun2.BackColor = Color.Snow
                                End If
                            End If
                            If vfdCount > 2 Then
                                If mychar = "1" And position = 6 Then
                                    frmGroupCtrl.btnRun3.BackColor = Color.YellowGreen
                                    frmGroupCtrl.btnStop3.BackColor = Color.Snow
                                ElseIf mychar = "0" And position = 6 Then
                                    frmGroupCtrl.btnStop3.BackColor = Color.Orange
                                    frmGroupCtrl.btnRun3.BackColor = Color.Snow
                                End If
                            End If
                            If vfdCount > 3 Then
                                If mychar = "1" And position = 5 Then
                                    frmGroupCtrl.btnRun4.BackColor = Color.YellowGreen
                                    frmGroupCtrl.btnStop4.BackColor = Color.Snow
                                ElseIf mychar = "0" And position = 5 Then
                                    frmGroupCtrl.btnStop4.BackColor = Color.Orange
                                    frmGroupCtrl.btnRun4.BackColor = Color.Snow
                                End If
                            End If
                            If vfdCount > 4 Then
                                If mychar = "1" And position = 4 Then
                                    frmGroupCtrl.btnRun5.BackColor = Color.YellowGreen
                                    frmGroupCtrl.btnStop5.BackColor = Color.Snow
                                ElseIf mychar = "0" And position = 4 Then
                                    frmGroupCtrl.btnStop5.BackColor = Color.Orange
                                    frmGroupCtrl.btnRun5.BackColor = Color.Snow
                                End If
                            End If
                            If vfdCount > 5 Then
                                If mychar = "1" And position = 3 Then
                                    frmGroupCtrl.btnRun6.BackColor = Color.YellowGreen
                                    frmGroupCtrl.btnStop6.BackColor = Color.Snow
                                ElseIf mychar = "0" And position = 3 Then
                                    frmGroupCtrl.btnStop6.BackColor = Color.Orange
                                    frmGroupCtrl.btnRun6.BackColor = Color.Snow
                                End If
                            End If
                        Next
                    End If 'else end
                    ' Counters that hit 3 go back to 0 after the alarm is shown, so the next run
                    ' of misses starts a fresh count while the group stays flagged.
                    If ConnFailFlag(5) = 3 Or ConnFailFlag(4) = 3 Or ConnFailFlag(3) = 3 Or ConnFailFlag(2) = 3 Or ConnFailFlag(1) = 3 Or ConnFailFlag(0) = 3 Then
                        GRPErrorFLG(groupIndex) = 1
                        For k As Integer = 0 To 5
                            If ConnFailFlag(k) = 3 Then ConnFailFlag(k) = 0
                        Next
                    Else
                        ' The flag clears only when every counter of the group is 0, so one
                        ' pending miss keeps run/stop updates suppressed. Trace: drive 2 misses
                        ' three packets, so its counter runs 1, 2, 3, the flag is set, and the
                        ' counter resets to 0. On packet 4, with drive 2 healthy, the flag is
                        ' still set at the branch above, so no buttons change; the flag clears
                        ' here. Packet 5 applies part 8 again.
                        If ConnFailFlag(5) = 0 And ConnFailFlag(4) = 0 And ConnFailFlag(3) = 0 And ConnFailFlag(2) = 0 And ConnFailFlag(1) = 0 And ConnFailFlag(0) = 0 Then
                            GRPErrorFLG(groupIndex) = 0
                        End If
                    End If
                End If
                End Sub))
            End While
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clearing flag cannot wake a thread blocked in Receive, so both threads are aborted before
    ''' the socket is closed. When the socket was never created, load did not start the threads, and
    ''' the whole step is skipped. Errors are swallowed so that closing always proceeds.
    ''' </summary>
    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        flag = 0
        Try
            If udpClient IsNot Nothing Then
                If clientThread.IsAlive Then
                    clientThread.Abort()
                End If
                If PingThread.IsAlive Then
                    PingThread.Abort()
                End If
                udpClient.Close()
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Opens the default frmIPAddress instance without blocking this form.
    ''' </summary>
    Private Sub AssignIPAddressToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssignIPAddressToolStripMenuItem.Click
        frmIPAddress.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Raises Closing, which stops the threads and closes the socket.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the packet as the text's bytes, then the checksum byte, then CMD_FLAG. For "AB":
    ''' 0x41+0x42 = 0x83, so the bytes sent are 41 42 83 23. The checksum is taken over the ASCII
    ''' bytes while the payload uses Encoding.Default; for ASCII text both give the same bytes. Any
    ''' failure, including a socket that was never created, is swallowed, and nothing is sent.
    ''' </summary>
    Public Sub Sendmymessage(ByVal datatosend As String, ByVal IPtosend As String)
        Try
            port = My.Settings.UDPPort


            Dim sendDatas As Byte() = Encoding.Default.GetBytes(datatosend)
            ' CalculateChecksum returns two hex digits, and parsing them in base 16 turns them
            ' back into the single byte value.
            Dim checksum As Byte = Convert.ToByte(CalculateChecksum(datatosend), 16)
            ' Growing the array by two adds zero bytes at the end, which the next two lines
            ' overwrite.
            Array.Resize(sendDatas, sendDatas.Length + 2)
            sendDatas(sendDatas.Length - 2) = checksum
            sendDatas(sendDatas.Length - 1) = CMD_FLAG
            ' The host string is resolved by UdpClient, and the packet goes out from the same
            ' bound port the receive thread listens on.
            udpClient.Send(sendDatas, sendDatas.Length, IPtosend, port)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Checks that parts first to last exist and each parses as a Short before any Convert.ToInt16
    ''' call can throw. Short.TryParse accepts an optional sign and surrounding spaces, but a value
    ''' outside -32768 to 32767, an empty part, or any other character fails it.
    ''' </summary>
    Private Function FieldsAreShort(ByVal fields() As String, ByVal first As Integer, ByVal last As Integer) As Boolean
        ' Length <= last means index last does not exist. For example, "24VAI,1,2,3,4,5,6,7"
        ' splits into 8 parts, so last = 7 passes but last = 8 fails.
        If fields Is Nothing OrElse fields.Length <= last Then Return False
        Dim value As Short
        For i As Integer = first To last
            If Not Short.TryParse(fields(i), value) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Sums the ASCII bytes and keeps the low 8 bits, returned as two uppercase hex digits. For
    ''' "11": 0x31+0x31 = 0x62, giving "62". An empty string gives "00".
    ''' </summary>
    Private Function CalculateChecksum(ByVal dataToCalculate As String) As String
        Dim byteToCalculate As Byte() = Encoding.ASCII.GetBytes(dataToCalculate)
        Dim checksum As Integer = 0

        For Each chData As Byte In byteToCalculate
            checksum += chData
        Next

        ' For example, a sum of 0x1A3 keeps 0xA3, giving "A3".
        checksum = checksum And &HFF

        Return checksum.ToString("X2")
    End Function



    ''' <summary>
    ''' Pings the seven groups in a fixed order, one after another, and colours each status panel
    ''' before moving on. The loop never sleeps, so its pace is set only by the ping round-trips and
    ''' the UI updates.
    ''' </summary>
    Private Sub ThreadPing()
        Dim reachable As Boolean
        ' The condition 1 converts to True, so only an abort ends this loop.
        While (1)
            Try
                ' A failed or invalid ping, such as an address setting that cannot be parsed,
                ' counts as unreachable rather than ending the thread.
                reachable = My.Computer.Network.Ping(My.Settings.IPG1)
            Catch ex As Exception
                reachable = False
            End Try

            ' Reachable with no group flag shows GreenYellow, reachable with a flag shows Tomato,
            ' and unreachable shows PapayaWhip. The flag is written by the receive thread. The
            ' panels are coloured on the UI thread, which owns them.
            Me.Invoke(New MethodInvoker(Sub()
            If (reachable = True) Then
                If GRPErrorFLG(0) = 0 Then
                    statusG1.BackColor = Color.GreenYellow
                Else

                    statusG1.BackColor = Color.Tomato
                End If
            Else

                statusG1.BackColor = Color.PapayaWhip
            End If
            End Sub))

            ' Same step for group 2. Each group reads GRPErrorFLG at its number minus one. The
            ' shared reachable local is safe because each Invoke finishes before the next ping
            ' overwrites it.
            Try
                reachable = My.Computer.Network.Ping(My.Settings.IPG2)
            Catch ex As Exception
                reachable = False
            End Try

            Me.Invoke(New MethodInvoker(Sub()
            If (reachable = True) Then
                If GRPErrorFLG(1) = 0 Then
                    statusG2.BackColor = Color.GreenYellow
                Else

                    statusG2.BackColor = Color.Tomato
                End If
            Else

                statusG2.BackColor = Color.PapayaWhip
            End If
            End Sub))

            Try
                reachable = My.Computer.Network.Ping(My.Settings.IPG3)
            Catch ex As Exception
                reachable = False
            End Try

            Me.Invoke(New MethodInvoker(Sub()
            If (reachable = True) Then
                If GRPErrorFLG(2) = 0 Then
                    statusG3.BackColor = Color.GreenYellow
                Else

                    statusG3.BackColor = Color.Tomato
                End If
            Else

                statusG3.BackColor = Color.PapayaWhip
            End If
            End Sub))

            Try
                reachable = My.Computer.Network.Ping(My.Settings.IPG4)
            Catch ex As Exception
                reachable = False
            End Try

            Me.Invoke(New MethodInvoker(Sub()
            If (reachable = True) Then
                If GRPErrorFLG(3) = 0 Then
                    statusG4.BackColor = Color.GreenYellow
                Else

                    statusG4.BackColor = Color.Tomato
                End If
            Else

                statusG4.BackColor = Color.PapayaWhip
            End If
            End Sub))

            Try
                reachable = My.Computer.Network.Ping(My.Settings.IPG5)
            Catch ex As Exception
                reachable = False
            End Try

            Me.Invoke(New MethodInvoker(Sub()
            If (reachable = True) Then
                If GRPErrorFLG(4) = 0 Then
                    statusG5.BackColor = Color.GreenYellow
                Else

                    statusG5.BackColor = Color.Tomato
                End If
            Else

                statusG5.BackColor = Color.PapayaWhip
            End If
            End Sub))

            Try
                reachable = My.Computer.Network.Ping(My.Settings.IPG6)
            Catch ex As Exception
                reachable = False
            End Try

            Me.Invoke(New MethodInvoker(Sub()
            If (reachable = True) Then
                If GRPErrorFLG(5) = 0 Then
                    statusG6.BackColor = Color.GreenYellow
                Else

                    statusG6.BackColor = Color.Tomato
                End If
            Else

                statusG6.BackColor = Color.PapayaWhip
            End If
            End Sub))

            Try
                reachable = My.Computer.Network.Ping(My.Settings.IPG7)
            Catch ex As Exception
                reachable = False
            End Try

            ' Group 7 is the last in the round, after which the loop starts again at group 1 with
            ' no pause.
            Me.Invoke(New MethodInvoker(Sub()
            If (reachable = True) Then
                If GRPErrorFLG(6) = 0 Then
                    statusG7.BackColor = Color.GreenYellow
                Else

                    statusG7.BackColor = Color.Tomato
                End If
            Else

                statusG7.BackColor = Color.PapayaWhip
            End If
            End Sub))
        End While

    End Sub

    Private Sub form1_load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Set before the receive thread starts, so its loop is entered.
        flag = 1
        lblG1IP.Text = My.Settings.IPG1
        lblG2IP.Text = My.Settings.IPG2
        lblG3IP.Text = My.Settings.IPG3
        lblG4IP.Text = My.Settings.IPG4
        lblG5IP.Text = My.Settings.IPG5
        lblG6IP.Text = My.Settings.IPG6
        lblG7IP.Text = My.Settings.IPG7

        ' Both threads are created before the socket so the close handlers can test IsAlive on
        ' them. If binding fails, neither thread is started.
        clientThread = New Threading.Thread(AddressOf ThreadPacket)
        PingThread = New Threading.Thread(AddressOf ThreadPing)
        Try
            port = My.Settings.UDPPort

            ' Binds to the configured port on all local addresses. A port already in use throws
            ' here, the message is shown, and the form runs with no receiving, pinging or sending.
            udpClient = New UdpClient(port)
            ' The receive thread gets the highest priority so it drains the socket ahead of the
            ' ping loop.
            clientThread.Priority = ThreadPriority.Highest
            clientThread.Start()
            PingThread.Priority = ThreadPriority.Normal
            PingThread.Start()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub btnOverView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOverView.Click

    End Sub

    ''' <summary>
    ''' Does the same shutdown as Form1_Closing but leaves flag at 1. After it, no datagrams are
    ''' received, the status panels stop updating, and Sendmymessage's errors are swallowed.
    ''' </summary>
    Private Sub btnCloseUDP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseUDP.Click
        If udpClient IsNot Nothing Then
            If clientThread.IsAlive Then
                clientThread.Abort()
            End If
            If PingThread.IsAlive Then
                PingThread.Abort()
            End If
            udpClient.Close()
        End If
    End Sub


    Private Sub VFD1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD1.Click
        ' With VB default instances, Close disposes the form, and the next access creates a fresh
        ' one. The reopened window therefore starts from designer defaults until later packets
        ' paint it. Only its title names the group, because packets from every group paint the
        ' same controls.
        frmGroupCtrl.Close()
        frmGroupCtrl.Text = "Group1 Control"
        frmGroupCtrl.Show()
    End Sub

    Private Sub VFD2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD2.Click
        frmGroupCtrl.Close()
        frmGroupCtrl.Text = "Group2 Control"
        frmGroupCtrl.Show()
    End Sub

    Private Sub VFD3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD3.Click
        frmGroupCtrl.Close()
        frmGroupCtrl.Text = "Group3 Control"
        frmGroupCtrl.Show()
    End Sub

    Private Sub VFD4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD4.Click
        frmGroupCtrl.Close()
        frmGroupCtrl.Text = "Group4 Control"
        frmGroupCtrl.Show()
    End Sub

    Private Sub VFD5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD5.Click
        frmGroupCtrl.Close()
        frmGroupCtrl.Text = "Group5 Control"
        frmGroupCtrl.Show()
    End Sub

    ''' <summary>
    ''' Same pattern for group 7. Its handler sits before the one for group 6, which has no effect
    ''' on behaviour.
    ''' </summary>
    Private Sub VFD7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD7.Click
        frmGroupCtrl.Close()
        frmGroupCtrl.Text = "Group7 Control"
        frmGroupCtrl.Show()
    End Sub

    Private Sub VFD6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VFD6.Click
        frmGroupCtrl.Close()
        frmGroupCtrl.Text = "Group6 Control"
        frmGroupCtrl.Show()
    End Sub

    Private Sub btnRunG1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunG1.Click

    End Sub
    Private Sub btnStopG1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopG1.Click

    End Sub
    Private Sub btnRunG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunG2.Click

    End Sub
    Private Sub btnStopG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopG2.Click

    End Sub
    Private Sub btnRunG3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunG3.Click

    End Sub
    Private Sub btnStopG3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopG3.Click

    End Sub
    Private Sub btnRunG4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunG4.Click

    End Sub
    Private Sub btnStopG4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopG4.Click

    End Sub
    Private Sub btnRunG5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunG5.Click

    End Sub
    Private Sub btnStopG5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopG5.Click

    End Sub
    Private Sub btnRunG6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunG6.Click

    End Sub
    Private Sub btnStopG6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopG6.Click

    End Sub
    Private Sub btnRunG7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunG7.Click

    End Sub
    Private Sub btnStopG7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopG7.Click

    End Sub
 End Class
