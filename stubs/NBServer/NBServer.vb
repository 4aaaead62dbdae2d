' Stand-in for NBServer, the bus server that commands ND21 drives on COM buses; neither can be
' had here. It speaks the TCP protocol of C_NBMap and keeps for each bus and device address the
' 64 KiB memory (big-endian, like the drive's H8) and 256 EEPROM bytes of a drive; address 255
' answers the server's own figures (GLOBAL_INFO). It drives no real bus.
'
' NBServer [port [drives [file]]]   port default 4021, drives default 4; file: hex lines
' "address value" filling each drive's memory, "E address value" its EEPROM. On start it stores
' TCPPort and ServerLocation under HKCU Software\Evteza\NBServer.
Imports System.Net
Imports System.Net.Sockets
Imports Microsoft.Win32

''' <summary>
''' Main takes the optional port, drive count and fill file, listens on loopback, stores the
''' registry values, and then gives each accepted socket its own background thread running Serve.
''' Serve sends the client count as the COM id and waits for four bytes. It then sends the version
''' and status, and answers each 25-byte request until the peer closes or a socket error occurs.
''' Answer checks the "HEAD" tag and the byte-sum checksum, then reads or writes a per-bus,
''' per-device copy of the fill image that Memory makes on first use, and Device applies the effects
''' of writes. Counters and memories are updated under one shared lock.
''' </summary>
Module NBServer
    Private Drives As Integer = 4
    Private Ram As New Hashtable
    Private Eeprom As New Hashtable
    Private FillRam(65535) As Byte
    Private FillEeprom(255) As Byte
    Private Answered, Errors, Clients, PerSecond, LastCount As Integer
    Private LastTick As Date = Now
    Private Lock As New Object

    Sub Main(ByVal args() As String)
        Dim Port As Integer = 4021
        If args.Length > 0 AndAlso IsNumeric(args(0)) Then Port = CInt(args(0))
        If args.Length > 1 AndAlso IsNumeric(args(1)) Then Drives = CInt(args(1))
        If args.Length > 2 AndAlso args(2) <> "-STARTSERVER" Then ReadFill(args(2))

        Dim Listener As New TcpListener(IPAddress.Loopback, Port)
        Try
            Listener.Start()
        Catch ex As SocketException
            ' another server already holds the port (a second start by -STARTSERVER)
            Console.WriteLine("NBServer: port " & Port & " in use")
            Exit Sub
        End Try

        Dim Key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\NBServer")
        Key.SetValue("TCPPort", Port)
        Key.SetValue("ServerLocation", "mono " & System.Reflection.Assembly.GetExecutingAssembly().Location & " " & String.Join(" ", Array.FindAll(args, Function(a) a <> "-STARTSERVER")))
        Key.Close()
        Console.WriteLine("NBServer: listening on 127.0.0.1:" & Port & ", " & Drives & " drives")

        Do
            Dim Client As Socket = Listener.AcceptSocket()
            Dim t As New Threading.Thread(AddressOf Serve)
            t.IsBackground = True
            t.Start(Client)
        Loop
    End Sub

    Private Sub ReadFill(ByVal FileName As String)
        Dim sLine, f() As String
        For Each sLine In IO.File.ReadAllLines(FileName)
            f = sLine.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If f.Length = 3 AndAlso f(0).ToUpper = "E" Then
                FillEeprom(Convert.ToInt32(f(1), 16) And &HFF) = Convert.ToInt32(f(2), 16)
            ElseIf f.Length = 2 Then
                FillRam(Convert.ToInt32(f(0), 16) And &HFFFF) = Convert.ToInt32(f(1), 16)
            End If
        Next
    End Sub

    Private Function Memory(ByVal Table As Hashtable, ByVal Fill() As Byte, ByVal Bus As Integer, ByVal Dev As Integer) As Byte()
        Dim k As Integer = Bus * 256 + Dev
        If Not Table.ContainsKey(k) Then Table(k) = Fill.Clone()
        Return Table(k)
    End Function

    Private Function Receive(ByVal s As Socket, ByVal Buf() As Byte) As Boolean
        Dim n, got As Integer
        Do While got < Buf.Length
            n = s.Receive(Buf, got, Buf.Length - got, SocketFlags.None)
            If n = 0 Then Return False
            got += n
        Loop
        Return True
    End Function

    Private Sub Serve(ByVal o As Object)
        Dim s As Socket = o
        Dim Req(24) As Byte
        Dim Four(3) As Byte
        SyncLock Lock
            Clients += 1
        End SyncLock
        Try
            s.Send(BitConverter.GetBytes(Clients))              ' COM id
            If Receive(s, Four) Then
                s.Send(BitConverter.GetBytes(&H1000000))        ' version 1.0.0.0
                s.Send(BitConverter.GetBytes(0))                ' COM status OK
                Do While Receive(s, Req)
                    s.Send(Answer(Req))
                Loop
            End If
        Catch ex As Exception
        End Try
        SyncLock Lock
            Clients -= 1
        End SyncLock
        s.Close()
    End Sub

    Private Function Answer(ByVal Req() As Byte) As Byte()
        Dim Rep(24) As Byte
        Dim Mode As Integer = BitConverter.ToInt32(Req, 8)
        Dim Bus As Integer = Req(12)
        Dim Dev As Integer = Req(13)
        Dim Addr As Integer = Req(15) + 256 * Req(16)
        Dim Data As Integer = BitConverter.ToInt32(Req, 17)
        Dim Value As Integer = 0
        Dim i, Sum As Integer

        SyncLock Lock
            If Now.Subtract(LastTick).TotalSeconds >= 1 Then
                PerSecond = Answered - LastCount
                LastCount = Answered
                LastTick = Now
            End If
            For i = 0 To 20
                Sum += Req(i)
            Next
            If System.Text.Encoding.ASCII.GetString(Req, 0, 4) <> "HEAD" Or Sum <> BitConverter.ToInt32(Req, 21) Then
                Mode = -5001
            ElseIf Dev = 255 Then
                If Mode = 3 And Addr >= &HFE00 And Addr <= &HFE12 Then
                    Value = ServerInfo((Addr - &HFE00) \ 2 + 1, Bus)
                Else
                    Mode = -2
                End If
            ElseIf Dev >= Drives Then
                Mode = -4                                       ' no such drive
            Else
                Dim m() As Byte = Memory(Ram, FillRam, Bus, Dev)
                Select Case Mode
                    Case 1                                      ' reset
                    Case 2
                        Value = m(Addr)
                    Case 3, 4
                        Value = m(Addr) * 256 + m((Addr + 1) And &HFFFF)
                    Case 5
                        For i = 0 To 3
                            Value = (Value << 8) Or m((Addr + i) And &HFFFF)
                        Next
                    Case 6
                        m(Addr) = Data And &HFF
                    Case 7, 8
                        m(Addr) = (Data >> 8) And &HFF
                        m((Addr + 1) And &HFFFF) = Data And &HFF
                    Case 9
                        For i = 0 To 3
                            m((Addr + i) And &HFFFF) = (Data >> (24 - 8 * i)) And &HFF
                        Next
                    Case 10
                        m(Addr) = m(Addr) And Data And &HFF
                    Case 11
                        m(Addr) = (m(Addr) Or Data) And &HFF
                    Case Else
                        Mode = -3
                End Select
                If Mode >= 6 Then Device(m, Bus, Dev, Addr)
            End If
            If Mode < 0 Then Errors += 1
            Answered += 1
        End SyncLock

        Array.Copy(Req, Rep, 17)
        BitConverter.GetBytes(Mode).CopyTo(Rep, 8)
        BitConverter.GetBytes(Value).CopyTo(Rep, 17)
        Sum = 0
        For i = 0 To 20
            Sum += Rep(i)
        Next
        BitConverter.GetBytes(Sum).CopyTo(Rep, 21)
        Return Rep
    End Function

    ' GLOBAL_INFO n = 1..10 (C_NBMap.E_GlobalInfo)
    Private Function ServerInfo(ByVal n As Integer, ByVal Bus As Integer) As Integer
        Select Case n
            Case 1 : Return Drives
            Case 2 : Return PerSecond And &HFFFF
            Case 3 : Return Answered And &HFFFF
            Case 4 : Return Errors And &HFFFF
            Case 9 : Return Clients
            Case 10 : Return Bus
        End Select
        Return 0                                                ' COM state OK, queues empty
    End Function

    ' what the drive does after a write: EEPROM commands and the scope record
    Private Sub Device(ByVal m() As Byte, ByVal Bus As Integer, ByVal Dev As Integer, ByVal Addr As Integer)
        Dim e() As Byte = Memory(Eeprom, FillEeprom, Bus, Dev)
        Dim i As Integer
        If Addr = &HFD8A Then
            If m(&HFD8A) = &H81 Then
                m(&HFD88) = e(m(&HFD88))
                m(&HFD8A) = m(&HFD8A) Or &H20
            ElseIf m(&HFD8A) = &H82 Then
                e(m(&HFD88)) = m(&HFD89)
                m(&HFD8A) = m(&HFD8A) Or &H10
            ElseIf m(&HFD8A) = &H84 Then
                m(&HFD8A) = m(&HFD8A) Or &H10
            End If
        ElseIf Addr = &HFF38 And (m(&HFF38) And &H80) = 0 Then
            For i = 0 To 127
                m(&HFDA0 + 2 * i) = m(&HFF00 Or m(&HFF40))
                m(&HFDA0 + 2 * i + 1) = m(&HFF00 Or m(&HFF41))
            Next
            m(&HFF3D) = 0
            m(&HFF38) = m(&HFF38) Or &H80
        End If
    End Sub
End Module
