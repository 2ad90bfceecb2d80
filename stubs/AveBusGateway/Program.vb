' STAND-IN for the hosts the program talks to over the network, none of which is here: the bus
' interface with the devices on the bus (its LAN gateway, TCP and WebSocket), the LAN supervisor
' (the plant program served over HTTP) and the IoT DominaPlus gateway (device list, OTA firmware,
' root-node search). It listens on 127.0.0.1 only:
'   TCP 7001        text packets of the gateway (Gateway.vb): bus frames, link check, IoT, OTA
'   WebSocket 14001 the same packets, one per message, sub-protocol "binary"
'   HTTP 80         /_easyconfig/getJSON.php?command=getVALLATOItems4: the plant program file
'   UDP 6000        root-node search "ALL" / "MAC=<mac>": answered "RN|<mac>|<name>"
' The devices (Bus.vb, BusDevice.vb) are the ones of the device file; each keeps its state while the
' stand-in runs. Every packet taken and sent is printed on one line.
'   mono AveBusGateway.exe [--devices FILE] [--plant FILE]
' (default devices.txt and plant.json beside the program). A line "press NAME" on its standard input
' presses the program button of the device of that name. It stops on Ctrl-C, SIGTERM, or when its
' standard input closes.
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports WebSocketSharp
Imports WebSocketSharp.Server

Module Program
    Public gateway As Gateway
    Private devices As New List(Of BusDevice)
    Private plantFile As String
    Private ReadOnly stopped As New ManualResetEvent(False)

    Function Main(ByVal args As String()) As Integer
        Console.SetOut(New StandardOutput())
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Dim devicesFile As String = Path.Combine(folder, "devices.txt")
        plantFile = Path.Combine(folder, "plant.json")
        For i As Integer = 0 To args.Length - 1
            If args(i) = "--devices" And i + 1 < args.Length Then
                i += 1
                devicesFile = args(i)
            ElseIf args(i) = "--plant" And i + 1 < args.Length Then
                i += 1
                plantFile = args(i)
            Else
                Console.Error.WriteLine("usage: AveBusGateway.exe [--devices FILE] [--plant FILE]")
                Return 2
            End If
        Next
        For Each line As String In File.ReadAllLines(devicesFile)
            Dim text As String = line
            If text.Contains("#") Then text = text.Substring(0, text.IndexOf("#"c))
            If text.Trim() <> "" Then devices.Add(New BusDevice(text))
        Next
        For Each dev As BusDevice In devices
            Console.WriteLine("device {0}{1}", dev, If(dev.inProgMode, " in programming mode", ""))
        Next
        gateway = New Gateway(devices)

        Dim tcp As New TcpListener(IPAddress.Loopback, 7001)
        tcp.Start()
        StartThread(Sub() AcceptTcp(tcp))
        Dim ws As New WebSocketServer(IPAddress.Loopback, 14001)
        ws.AddWebSocketService(Of WebSocketConnection)("/")
        ws.Start()
        Dim udp As New UdpClient(New IPEndPoint(IPAddress.Loopback, 6000))
        StartThread(Sub() RootNodeSearch(udp))
        Dim http As New HttpListener
        http.Prefixes.Add("http://127.0.0.1:80/")
        Try
            http.Start()
            StartThread(Sub() ServePlant(http))
        Catch ex As Exception
            Console.WriteLine("HTTP on 127.0.0.1:80 not available: {0}", ex.Message)
        End Try
        Console.WriteLine("listening on 127.0.0.1: TCP 7001, WebSocket 14001, HTTP 80, UDP 6000")

        AddHandler Console.CancelKeyPress, Sub(sender, e)
                                               e.Cancel = True
                                               stopped.Set()
                                           End Sub
        StartThread(Sub()
                        Dim line As String = Console.In.ReadLine()
                        While line IsNot Nothing
                            If line.StartsWith("press ") Then gateway.Press(line.Substring(6).Trim())
                            line = Console.In.ReadLine()
                        End While
                        stopped.Set()
                    End Sub)
        stopped.WaitOne()
        Console.WriteLine("stopping")
        ws.Stop()
        tcp.Stop()
        udp.Close()
        If http.IsListening Then http.Stop()
        Return 0
    End Function

    ''' <summary>
    ''' The standard output, where every packet is printed. Once its reader has gone (the pipe is
    ''' closed) a line that can't be written is dropped: the stand-in runs on until its input closes.
    ''' </summary>
    Private Class StandardOutput
        Inherits TextWriter
        Private ReadOnly out As TextWriter = Console.Out

        Public Overrides ReadOnly Property Encoding As Encoding
            Get
                Return out.Encoding
            End Get
        End Property

        Public Overrides Sub Write(ByVal value As Char)
            Try
                out.Write(value)
            Catch ex As IOException
            End Try
        End Sub

        Public Overrides Sub WriteLine(ByVal value As String)
            Try
                out.WriteLine(value)
            Catch ex As IOException
            End Try
        End Sub
    End Class

    Private Sub StartThread(ByVal work As ThreadStart)
        Dim thread As New Thread(work)
        thread.IsBackground = True
        thread.Start()
    End Sub

    Private Sub AcceptTcp(ByVal listener As TcpListener)
        Dim number As Integer = 0
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                number += 1
                Dim name As String = "tcp" & number
                StartThread(Sub() ServeTcp(client, name))
            Loop
        Catch ex As SocketException
        End Try
    End Sub

    Private Sub ServeTcp(ByVal client As TcpClient, ByVal name As String)
        Dim stream As NetworkStream = client.GetStream()
        Dim connection As New Connection(name, Sub(data) stream.Write(data, 0, data.Length))
        gateway.Open(connection)
        Dim buffer(8191) As Byte
        Try
            Do
                Dim count As Integer = stream.Read(buffer, 0, buffer.Length)
                If count <= 0 Then Exit Do
                gateway.Received(connection, buffer, count)
            Loop
        Catch ex As IOException
        End Try
        gateway.Close(connection)
        client.Close()
    End Sub

    ''' <summary>
    ''' A WebSocket client: the same packets as on TCP, one per message.
    ''' </summary>
    Public Class WebSocketConnection
        Inherits WebSocketBehavior
        Private connection As Connection

        Public Sub New()
            Protocol = "binary"
        End Sub

        Protected Overrides Sub OnOpen()
            connection = New Connection("ws-" & ID.Substring(0, 6), Sub(data) Send(data))
            gateway.Open(connection)
        End Sub

        Protected Overrides Sub OnMessage(ByVal e As MessageEventArgs)
            gateway.Received(connection, e.RawData, e.RawData.Length)
        End Sub

        Protected Overrides Sub OnClose(ByVal e As CloseEventArgs)
            gateway.Close(connection)
        End Sub
    End Class

    ''' <summary>
    ''' The supervisor's plant program: the file given with --plant, read at each request.
    ''' </summary>
    Private Sub ServePlant(ByVal listener As HttpListener)
        Try
            Do
                Dim context As HttpListenerContext = listener.GetContext()
                Dim request As HttpListenerRequest = context.Request
                Console.WriteLine("http <- {0} {1}", request.HttpMethod, request.Url.PathAndQuery)
                Dim command As String = request.QueryString("command")
                If request.Url.AbsolutePath = "/_easyconfig/getJSON.php" And (command = "getVALLATOItems4" Or command = "getVALLATOItems") Then
                    Dim body As Byte() = Encoding.UTF8.GetBytes(File.ReadAllText(plantFile))
                    context.Response.ContentType = "application/json"
                    context.Response.ContentLength64 = body.Length
                    context.Response.OutputStream.Write(body, 0, body.Length)
                    Console.WriteLine("http -> {0} ({1} bytes)", plantFile, body.Length)
                Else
                    context.Response.StatusCode = 404
                    Console.WriteLine("http -> 404")
                End If
                context.Response.Close()
            Loop
        Catch ex As Exception When TypeOf ex Is HttpListenerException Or TypeOf ex Is ObjectDisposedException
        End Try
    End Sub

    ''' <summary>
    ''' Root-node search: each root node (mesh 1) of the IoT devices answers "ALL", or "MAC=" with
    ''' its own MAC.
    ''' </summary>
    Private Sub RootNodeSearch(ByVal udp As UdpClient)
        Try
            Do
                Dim sender As New IPEndPoint(IPAddress.Any, 0)
                Dim text As String = Encoding.UTF8.GetString(udp.Receive(sender))
                Console.WriteLine("udp <- {0} from {1}", text, sender)
                For Each dev As BusDevice In devices.Where(Function(d) d.mac <> "" And d.mesh = 1)
                    If text = "ALL" Or String.Equals(text, "MAC=" & dev.mac, StringComparison.OrdinalIgnoreCase) Then
                        Dim answer As String = "RN|" & dev.mac & "|" & dev.name
                        Dim data As Byte() = Encoding.UTF8.GetBytes(answer)
                        udp.Send(data, data.Length, sender)
                        Console.WriteLine("udp -> {0}", answer)
                    End If
                Next
            Loop
        Catch ex As Exception When TypeOf ex Is SocketException Or TypeOf ex Is ObjectDisposedException
        End Try
    End Sub
End Module
