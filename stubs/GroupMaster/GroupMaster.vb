' Stand-in for a group master, the device on the drives' network that the program polls and commands
' over UDP. It keeps two drives, each running or stopped, and answers as frmGroupCtrl reads it.
' Usage: GroupMaster.exe <loopback address> <port> [running frequency, default 50.00] [link mask, default 3]
Imports System.Globalization
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module GroupMaster

    Sub Main(ByVal args() As String)
        Dim address As IPAddress = IPAddress.Parse(args(0))
        Dim port As Integer = Integer.Parse(args(1))
        Dim runningFrequency As Double = If(args.Length > 2, Double.Parse(args(2), CultureInfo.InvariantCulture), 50.0)
        Dim linkMask As Integer = If(args.Length > 3, Integer.Parse(args(3)), 3)
        Dim running(1) As Boolean

        ' The program binds the same port on all addresses, so both sockets ask for address reuse.
        Dim udp As New UdpClient()
        udp.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
        udp.Client.Bind(New IPEndPoint(address, port))
        Console.WriteLine("Group master on {0}:{1}, running frequency {2}, link mask {3}", address, port, runningFrequency, linkMask)

        Dim sender As New IPEndPoint(IPAddress.Any, 0)
        While True
            Dim frame As Byte() = udp.Receive(sender)
            ' A frame is the payload, one checksum byte (the payload's byte sum, low 8 bits) and "#".
            If frame.Length < 2 OrElse frame(frame.Length - 1) <> AscW("#"c) Then
                Console.WriteLine("Dropped a frame without the closing #")
                Continue While
            End If
            Dim sum As Integer = 0
            For i As Integer = 0 To frame.Length - 3
                sum += frame(i)
            Next
            Dim payload As String = Encoding.ASCII.GetString(frame, 0, frame.Length - 2)
            If (sum And &HFF) <> frame(frame.Length - 2) Then
                Console.WriteLine("Dropped {0}: bad checksum", payload)
                Continue While
            End If
            Console.WriteLine(payload)

            Select Case payload
                Case "24VAInfo"
                    Dim f1 As Integer = If(running(0), CInt(runningFrequency * 100), 0)
                    Dim f2 As Integer = If(running(1), CInt(runningFrequency * 100), 0)
                    Dim reply As Byte() = Encoding.ASCII.GetBytes(String.Format("24VAI,{0},{1},{2}", f1, f2, linkMask))
                    udp.Send(reply, reply.Length, sender)
                Case "11V1R" : running(0) = True
                Case "11V2R" : running(1) = True
                Case "10V1S" : running(0) = False
                Case "10V2S" : running(1) = False
            End Select
        End While
    End Sub
End Module
