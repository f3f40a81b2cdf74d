''' <summary>
''' Plays the group master against a group window. A UDP socket bound to the master's address and
''' the program's port catches the frames the window sends and answers them with status replies.
''' Each frame is the ASCII payload, then one byte holding the low 8 bits of the payload's byte sum,
''' then "#". NextFrame tells polls, which begin with "2", from commands. One test checks the poll,
''' each run and stop command, and that polling ends when the window closes; the other feeds replies
''' and watches the dials' values, their colours and which thread sets them.
''' </summary>
Public Class GroupWindowTests

    ''' <summary>A socket at the group master's address (IPtoSend), beside the program's on the same port.</summary>
    Private Shared Function GroupMaster() As UdpClient
        Dim master As New UdpClient()
        ' Without address reuse, this bind would clash with the program's own socket on the same
        ' port.
        master.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
        master.Client.Bind(New IPEndPoint(IPAddress.Parse(Settings.IPtoSend), Settings.UDPPort))
        Return master
    End Function

    ''' <summary>The next frame the group master receives: a poll, or else the next command.</summary>
    Private Shared Function NextFrame(ByVal master As UdpClient, Optional ByVal poll As Boolean = False) As Byte()
        Dim sender As New IPEndPoint(IPAddress.Any, 0)
        ' WaitFor handles the program's messages while it waits, so the window keeps running. Once
        ' 5 seconds pass with nothing queued, the loop ends and Nothing is returned.
        While WaitFor(Function() master.Available > 0)
            Dim frame As Byte() = master.Receive(sender)
            ' Frames of the kind not asked for are discarded, so a poll arriving between two
            ' commands does not upset the command order.
            If poll = (frame(0) = AscW("2"c)) Then Return frame
        End While
        Return Nothing
    End Function

    Private Shared Function Frame(ByVal payload As String, ByVal checksum As Byte) As Byte()
        Return System.Text.Encoding.ASCII.GetBytes(payload).Concat({checksum, CByte(&H23)}).ToArray()
    End Function

    Private Shared Function OpenGroup1() As frmGroupCtrl
        Forms.Form1.Show()
        Click(Forms.Form1.VFD1)
        Assert.Equal("Group1 Control", Forms.frmGroupCtrl.Text)
        Return Forms.frmGroupCtrl
    End Function

    <Fact>
    Public Sub TheGroupWindowPollsAndCommandsItsGroupMasterInChecksummedFrames()
        Ui.Run(Sub()
                   Using master As UdpClient = GroupMaster()
                       Dim group As frmGroupCtrl = OpenGroup1()
                       ' Checksum trace: the bytes of "24VAInfo" sum to 649, and 649 - 512 leaves
                       ' 137.
                       Assert.Equal(Frame("24VAInfo", 137), NextFrame(master, poll:=True))
                       group.btnRunV1.PerformClick()
                       ' "11V1R" and "10V1S" each sum to 315, giving 59; "11V2R" and "10V2S" sum
                       ' to 316, giving 60.
                       Assert.Equal(Frame("11V1R", 59), NextFrame(master))
                       group.btnStopV1.PerformClick()
                       Assert.Equal(Frame("10V1S", 59), NextFrame(master))
                       group.btnRunV2.PerformClick()
                       Assert.Equal(Frame("11V2R", 60), NextFrame(master))
                       group.btnStopV2.PerformClick()
                       Assert.Equal(Frame("10V2S", 60), NextFrame(master))

                       group.Close()
                       ' Frames already queued before Close are drained here, so the three seconds
                       ' of silence that follow show that the polling stopped.
                       While master.Available > 0
                           master.Receive(Nothing)
                       End While
                       Assert.False(WaitFor(Function() master.Available > 0, 3000))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub TheDialsShowTheReplyAndTurnCoralAfterThreeReportsOfALinkDown()
        Ui.Run(Sub()
                   Using master As UdpClient = GroupMaster()
                       Dim group As frmGroupCtrl = OpenGroup1()
                       Dim window As New IPEndPoint(IPAddress.Loopback, Settings.UDPPort)
                       ' text.Length serves as the byte count because ASCII encodes one byte per
                       ' character.
                       Dim reply = Sub(text As String) master.Send(System.Text.Encoding.ASCII.GetBytes(text), text.Length, window)
                       Dim writers As New HashSet(Of Thread)
                       ' Each thread that changes DialV2's colour is recorded; the last assertion
                       ' expects only the test's own thread.
                       AddHandler group.DialV2.BackColorChanged, Sub() writers.Add(Thread.CurrentThread)

                       ' Frequencies come in hundredths (5000 gives 50, 2500 gives 25), and link
                       ' mask 3 has the bits of both drives set.
                       reply("24VAI,5000,2500,3")
                       Assert.True(WaitFor(Function() group.DialV1.Value = 50 AndAlso group.DialV2.Value = 25))
                       Assert.Equal(Color.SeaShell, group.DialV2.BackColor)

                       ' Mask 1 clears drive 2's bit. Two such reports must not turn its dial
                       ' Coral, but the third must, while drive 1's dial stays SeaShell.
                       reply("24VAI,0,0,1")
                       reply("24VAI,0,0,1")
                       Assert.False(WaitFor(Function() group.DialV2.BackColor = Color.Coral, 1000))
                       reply("24VAI,0,0,1")
                       Assert.True(WaitFor(Function() group.DialV2.BackColor = Color.Coral))
                       Assert.Equal(Color.SeaShell, group.DialV1.BackColor)
                       ' A single report with the bit set again brings the dial back to SeaShell.
                       reply("24VAI,0,0,3")
                       Assert.True(WaitFor(Function() group.DialV2.BackColor = Color.SeaShell))
                       Assert.Equal({Thread.CurrentThread}, writers)
                   End Using
               End Sub)
    End Sub
End Class
