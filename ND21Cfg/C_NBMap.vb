Imports Microsoft.Win32


''' <summary>
''' Keeps, per main index, a table of slots that mirror objects on a bus device, and exchanges
''' 25-byte telegrams with a server over TCP to read and write them. Callers set up a table with
''' setConnection, setMaxIndex and setObj, and queue writes with setData, SetBitData or ClrBitData.
''' They then call send, poll receive or isValid until the replies are in, and fetch values with
''' getData. Replies are applied on socket callback threads, so per-slot mutexes guard slot fields
''' and interlocked counters track outstanding requests.
''' </summary>
Public Class C_NBMap

    ''' <summary>
    ''' Each main index selects one table. MAX is one past the last real table and also names the
    ''' spare counter entry for replies whose main index is out of range.
    ''' </summary>
    Public Enum E_MainIndex
        [GLOBAL] = 0
        GLOBAL_INFO
        LOCAL
        LOCAL_DATA
        PARAMETER
        SCOPE
        SCOPE_DATA
        MAX
    End Enum

    ''' <summary>
    ''' Sent as one byte at offset 12 of each request telegram, so the numeric value of each member
    ''' matters.
    ''' </summary>
    Public Enum E_Bus
        ND_COM1 = 0
        ND_COM2
        ND_COM3
        ND_COM4
        ND_VIRTUAL
    End Enum

    ''' <summary>
    ''' Sent as one byte at offset 14 of each request telegram.
    ''' </summary>
    Public Enum E_Priority
        NBP_HIGH = 0
        NBP_MEDIUM
        NBP_LOW
    End Enum

    Public Enum E_GlobalInfo
        ND_COUNT = 1
        ND_PERFORMANCE_HISTOGRAM
        ND_TRANSFER_HISTOGRAM
        ND_TRANSFEROR_ERROR
        ND_COM_STATE
        ND_IN_QUEUE
        ND_SENT_QUEUE
        ND_OUT_QUEUE
        ND_CLIENTS_NMBR
        ND_COM_PORT
    End Enum

    ''' <summary>
    ''' Object addresses of an ND_INFO slot; ExtractTele uses them to pick which four tail bytes go
    ''' into readData.
    ''' </summary>
    Public Enum E_NBOBJ_ADDR
        BOARD_NUMBER = 1
        SERIAL_NUMBER
        VERSION_NUMBER
        SW_VERSION_NUMBER
        LAST_CAL_DATE
    End Enum

    ''' <summary>
    ''' Size code stored per slot. sendSlot maps it to a read or write mode, checkValidAddr to an
    ''' address range, and getData to a result mask. A slot left at 0 counts as not set up for
    ''' reads.
    ''' </summary>
    Public Enum E_ObjSize
        ND_BYTE = 1
        ND_WORD = 2
        ND_LONG = 4
        ND_XWORD = 18
        ND_FLAG = 33
        ND_RESET = 64
        ND_INFO = 84
    End Enum

    ''' <summary>
    ''' Per-object state. readDone means readData holds a value, from a reply or a local write;
    ''' readObsolete makes the next read reply keep the local value. newWriteData marks a write for
    ''' the next send, SetBitData and ClrBitData collect bit masks for flag objects, and ReplySize
    ''' is the tail length a reply to this slot may carry. Access guards these fields across the
    ''' caller and receive threads.
    ''' </summary>
    Public Structure T_Slot
        Dim ObjSize As E_ObjSize
        Dim ObjAddr As Integer
        Dim readDone As Boolean
        Dim readObsolete As Boolean
        Dim notReadable As Boolean
        Dim readData As Integer
        Dim newWriteData As Boolean
        Dim writeData As Integer
        Dim SetBitData As Integer
        Dim ClrBitData As Integer
        Dim writeDone As Boolean
        Dim Access As Threading.Mutex
        Dim ReplySize As Integer
    End Structure

    ''' <summary>
    ''' valid becomes True only when every request of the last send round was answered without
    ''' error. maxSubIndex = -1 keeps the table out of send.
    ''' </summary>
    Public Structure T_Table
        Dim Bus As E_Bus
        Dim DevAddr As Integer
        Dim Priority As E_Priority
        Dim valid As Boolean
        Dim maxSubIndex As Integer
        Dim slot() As T_Slot
    End Structure

    ''' <summary>
    ''' Eight entries, 0 to 7, so E_MainIndex.MAX (7) is also a valid index here and serves as a
    ''' spare entry.
    ''' </summary>
    Private table(7) As T_Table
    ''' <summary>
    ''' Filled with the 4 bytes the server sends during the handshake in open.
    ''' </summary>
    Private VersionString(3) As Byte

    ''' <summary>
    ''' Requests still awaiting a reply, per main index. sendSlot increments and ExtractTele
    ''' decrements them on different threads, hence the Interlocked calls there.
    ''' </summary>
    Private SentCount(E_MainIndex.MAX) As Integer
    Private DoErrorLogging As Boolean
    Private LogFileName As String

    Private ClientSocket As System.Net.Sockets.Socket
    ''' <summary>
    ''' Holds exactly one 25-byte telegram head. Only one receive is pending at a time, so the
    ''' callbacks can share it.
    ''' </summary>
    Private HeadInBuffer(24) As Byte

    ''' <summary>
    ''' Resized for each reply from the head's tail-size field before the tail is received.
    ''' </summary>
    Private TailData() As Byte
    Private ErrCount(7) As Integer

    Private Declare Function GetTickCount Lib "kernel32" Alias _
        "GetTickCount" () As Int32

    ''' <summary>
    ''' Port selects how to connect, always to 127.0.0.1. 0 uses the port stored in the registry, -1
    ''' builds the tables without connecting, and any other value connects to that port. The result
    ''' of open is dropped here, so a failed connection shows only in the log and in send doing
    ''' nothing.
    ''' </summary>
    Public Sub New(ByVal Port As Integer)

        Dim i, si As Integer
        Dim RegKey As RegistryKey

        ' Slot array lengths are one more than the bound; PARAMETER, for example, has 401 slots, 0
        ' to 400. setMaxIndex accepts at most Length - 1.
        With table(E_MainIndex.GLOBAL)
            .slot = New C_NBMap.T_Slot(32) {}
        End With
        With table(E_MainIndex.GLOBAL_INFO)
            .slot = New C_NBMap.T_Slot(16) {}
        End With
        With table(E_MainIndex.LOCAL)
            .slot = New C_NBMap.T_Slot(32) {}
        End With
        With table(E_MainIndex.LOCAL_DATA)
            .slot = New C_NBMap.T_Slot(300) {}
        End With
        With table(E_MainIndex.PARAMETER)
            .slot = New C_NBMap.T_Slot(400) {}
        End With
        With table(E_MainIndex.SCOPE)
            .slot = New C_NBMap.T_Slot(32) {}
        End With
        With table(E_MainIndex.SCOPE_DATA)
            .slot = New C_NBMap.T_Slot(65) {}
        End With

        '---<Initialize Object Table>---

        For i = 0 To E_MainIndex.MAX - 1

            SentCount(i) = 0

            ErrCount(i) = 0

            ' Mutexes start at si = 1, matching send, which never transmits slot 0. Slot 0
            ' therefore has no mutex and must not be passed to the methods that lock.
            For si = 1 To table(i).slot.Length - 1

                With table(i).slot(si)

                    .Access = New Threading.Mutex(False)

                End With

            Next si

            With table(i)

                .Bus = E_Bus.ND_VIRTUAL

                .DevAddr = 0

                .Priority = E_Priority.NBP_MEDIUM

                ' -1 keeps each table out of send until setMaxIndex gives it a range.
                .maxSubIndex = -1

                .valid = True

            End With

        Next i

        '---<Read path name for Client-LOGFILE from registry>---

        Try

            ' If the key or value is missing, the calls that follow throw, and the catch leaves
            ' logging off with an empty file name.
            RegKey = Registry.CurrentUser.OpenSubKey("Software\Evteza\ND21Cfg", False)

            LogFileName = RegKey.GetValue("ClientLogfileName")

            'test if name points to a file which can be created!

            FileOpen(1, LogFileName, OpenMode.Output)
            FileClose(1)

            ' Logging is turned on only after the log file could be created. Opening it for Output
            ' also empties any log from a previous run.
            DoErrorLogging = True

        Catch exc As Exception

            LogFileName = ""

        End Try

        ' RegKey stays Nothing when the key does not exist, so it is closed only if it was opened.
        If Not RegKey Is Nothing Then

            RegKey.Close()

        End If

        Select Case Port
            Case 0
                open("127.0.0.1")
            Case -1
            Case Else
                open("127.0.0.1", Port)
        End Select

    End Sub

    ''' <summary>
    ''' Looks up the server's TCP port in the registry and hands it to the two-argument open.
    ''' Returns -6003 when the port cannot be read, otherwise that overload's result.
    ''' </summary>
    Public Function open(ByVal IPAddress As String) As Integer

        Dim RegKey As RegistryKey
        Dim Port As Integer

        '---<Read TCP port from registry>---

        Try

            RegKey = Registry.CurrentUser.OpenSubKey("Software\Evteza\NBServer", False)

            ' A missing key leaves RegKey Nothing, so GetValue throws and control ends in the
            ' catch.
            Port = RegKey.GetValue("TCPPort")

        Catch exc As Exception

            logPrintf("C_NBMap: Cannot read TCP port from registry. Connection approach aborted. (Code " & -6003 & ")")

            open = -6003

            Exit Function

        End Try

        RegKey.Close()

        '---<Successful connect to server>---

        open = open(IPAddress, Port)

    End Function

    ''' <summary>
    ''' Connects to the server, starting a local server if needed, then runs the handshake: receive
    ''' a 4-byte ID, send 4 zero bytes, receive a 4-byte version, receive a 4-byte COM status. On
    ''' success it starts the receive chain and returns 0. Failures return -3005 for socket setup,
    ''' -3012 for an unparsable address, -3008 when a local server cannot be started or reached, and
    ''' -3009 for a handshake failure.
    ''' </summary>
    Public Function open(ByVal IPAddress As String, ByVal TCPPort As Integer) As Integer

        Dim iEndPoint As System.Net.IPEndPoint
        Dim i, iReceived, iReceivedSum As Integer
        Dim ClientCOMM() As Byte
        Dim BufferSize As Integer
        Dim SockOpt As Object
        Dim ClientIPAddress, LocalIPAddress As System.Net.IPAddress
        Dim COM_Status() As Byte
        Dim DummyID() As Byte = New Byte(4 - 1) {}

        '---<Connection to server>---

        ClientCOMM = New Byte() {0, 0, 0, 0}

        ' 2 ^ 15 is 32768 bytes, requested for both the send and receive buffers. A differing size
        ' is only logged.
        BufferSize = 2 ^ 15

        ' a socket left by an earlier open that failed is released first

        If Not ClientSocket Is Nothing Then ClientSocket.Close()

        Try

            ClientSocket = New System.Net.Sockets.Socket(Net.Sockets.AddressFamily.InterNetwork, Net.Sockets.SocketType.Stream, Net.Sockets.ProtocolType.Tcp)

            ClientSocket.SetSocketOption(System.Net.Sockets.SocketOptionLevel.Socket, System.Net.Sockets.SocketOptionName.SendBuffer, BufferSize)

            SockOpt = ClientSocket.GetSocketOption(System.Net.Sockets.SocketOptionLevel.Socket, System.Net.Sockets.SocketOptionName.SendBuffer)

            If CLng(SockOpt) <> BufferSize Then

                logPrintf("C_NBMap: setsocketopt not possible on new client socket / SO_SNDBUF.")

            End If

            ClientSocket.SetSocketOption(System.Net.Sockets.SocketOptionLevel.Socket, System.Net.Sockets.SocketOptionName.ReceiveBuffer, BufferSize)

            SockOpt = ClientSocket.GetSocketOption(System.Net.Sockets.SocketOptionLevel.Socket, System.Net.Sockets.SocketOptionName.ReceiveBuffer)

            If CLng(SockOpt) <> BufferSize Then

                logPrintf("C_NBMap: setsocketopt not possible on new client socket / SO_SNDBUF.")

            End If

        Catch exc As Exception

            logPrintf("C_NBMap: Error on socket creation. (Code " & -3005 & ")")

            open = -3005

            Exit Function

        End Try

        Try

            ' IPAddress.Parse accepts only literal addresses, so a host name ends here with -3012.
            ClientIPAddress = System.Net.IPAddress.Parse(IPAddress)

        Catch exc As Exception

            open = -3012

            Exit Function

        End Try

        iEndPoint = New System.Net.IPEndPoint(ClientIPAddress, TCPPort)

        '---<Try on existing or new server>---

        Try

            ClientSocket.Connect(iEndPoint)

        Catch excp As Exception

            logPrintf("C_NBMap: Could not connect to server.")

            logPrintf("C_NBMap: Trying to start a server on the client host.")

            '--<Check if local host meets server location demand>--

            Dim LocalHostEntry As System.Net.IPHostEntry
            Dim ServerLocation As String

            Try

                LocalHostEntry = System.Net.Dns.GetHostByName(System.Net.Dns.GetHostName())

                LocalIPAddress = LocalHostEntry.AddressList(0)

            Catch exc As Exception

                logPrintf("C_NBMap: Cannot resolve local host name and/or address.")

                logPrintf("C_NBMap: Using '127.0.0.1'as local address.")

                LocalIPAddress = System.Net.Dns.Resolve("127.0.0.1").AddressList(0)

            End Try

            ' A server is started only when the target is this host, matched by its first resolved
            ' address or by the loopback literal. For a remote target the code goes on to the
            ' handshake with the socket as it is.
            If LocalIPAddress.Equals(ClientIPAddress) = True Or ClientIPAddress.ToString() = "127.0.0.1" Then

                Dim SubKey As RegistryKey

                '--<Read path name for NBServer from registry>--

                Try

                    SubKey = Registry.CurrentUser.OpenSubKey("Software\Evteza\NBServer", False)

                    ServerLocation = SubKey.GetValue("ServerLocation")

                Catch exc As Exception

                    logPrintf("C_NBMap: Exception while extracting server location from registry. (Code " & -3008 & ")")

                    open = -3008

                    Exit Function

                End Try

                SubKey.Close()

                '--<Server start>---

                Try

                    ' Launches the executable path from the registry with the -STARTSERVER
                    ' argument. Shell does not wait for the server to listen, hence the retry loop
                    ' below.
                    Shell(ServerLocation & " -STARTSERVER", AppWinStyle.NormalFocus)

                Catch

                    logPrintf("C_NBMap: Cannot start server on local host. (Code " & -3008 & ")")

                    open = -3008

                    Exit Function

                End Try

                '---<Loop for server response>---

                For i = 1 To 10

                    ' Up to 10 tries, 500 ms apart, give the new server about 5 seconds to accept.
                    Try

                        ClientSocket.Connect(iEndPoint)

                    Catch

                    End Try

                    If ClientSocket.Connected = True Then

                        Exit For

                    End If

                    System.Threading.Thread.Sleep(500)

                Next

                If ClientSocket.Connected = False Then

                    logPrintf("C_NBMap: No Server for out-path after automated server start. (Code " & -3008 & ")")

                    open = -3008

                    Exit Function

                End If

            End If

        End Try

        '---<Synchronize with server>---

        'receive COM ID from server

        iReceivedSum = 0

        ' Each pass asks only for the bytes still missing, so partial receives add up. After 3
        ' bytes, for example, the next call asks for 1 byte into offset 3.
        For i = 1 To 10

            Try

                ' A SocketException with code 10035 is tolerated: the loop sleeps and tries again.
                ' Any other code ends open with -3009.
                iReceived = ClientSocket.Receive(ClientCOMM, iReceivedSum, 4 - iReceivedSum, System.Net.Sockets.SocketFlags.None)

            Catch excp As System.Net.Sockets.SocketException

                '---<timeout or higher order error>---

                If excp.ErrorCode <> 10035 Then

                    logPrintf("C_NBMap: Error while receiving SocketID[0] from Server. (Code " & -3009 & ")")

                    logPrintf("C_NBMap: Disconnecting!")

                    open = -3009

                    Exit Function

                End If

            End Try

            iReceivedSum = iReceivedSum + iReceived

            If iReceivedSum = 4 Then

                Exit For

            End If

            System.Threading.Thread.Sleep(500)

        Next

        '---<Send dummy ID to server>---

        For i = 0 To 3

            DummyID(i) = 0

        Next i

        ' Four zero bytes are sent back as the ID; the count returned by Send is not checked.
        iReceived = ClientSocket.Send(DummyID, 4, System.Net.Sockets.SocketFlags.None)

        '---<End synchronizing>---

        'receive version string

        iReceivedSum = 0

        For i = 1 To 10

            Try

                iReceived = ClientSocket.Receive(VersionString, iReceivedSum, 4 - iReceivedSum, System.Net.Sockets.SocketFlags.None)

            Catch excp As System.Net.Sockets.SocketException

                '---<timeout or higher order error>---

                If excp.ErrorCode <> 10035 Then

                    logPrintf("C_NBMap: Error while receiving Version-String from server. (Code " & -3009 & ")")

                    logPrintf("C_NBMap: Disconnecting!")

                    open = -3009

                    Exit Function

                End If

            End Try

            iReceivedSum = iReceivedSum + iReceived

            If iReceivedSum = 4 Then

                Exit For

            End If

            System.Threading.Thread.Sleep(500)

        Next

        ' Fewer than 4 version bytes after the 10 tries also ends open with -3009.
        If iReceivedSum <> 4 Then

            logPrintf("C_NBMap: Timeout while receiving Version-String from server. (Code " & -3009 & ")")

            logPrintf("C_NBMap: Disconnecting!")

            open = -3009

            Exit Function

        End If

        'receive COM Status

        ReDim COM_Status(4)

        ' COM_Status has 5 bytes but only the first 4 are filled, and its content is not used
        ' further in this method.
        iReceivedSum = 0

        For i = 1 To 10

            Try

                iReceived = ClientSocket.Receive(COM_Status, iReceivedSum, 4 - iReceivedSum, System.Net.Sockets.SocketFlags.None)

            Catch excp As System.Net.Sockets.SocketException

                '---<timeout or higher order error>---

                If excp.ErrorCode <> 10035 Then

                    logPrintf("C_NBMap: Error while receiving COM-status from server. (Code " & -3009 & ")")

                    logPrintf("C_NBMap: Disconnecting!")

                    open = -3009

                    Exit Function

                End If

            End Try

            iReceivedSum = iReceivedSum + iReceived

            If iReceivedSum = 4 Then

                Exit For

            End If

            System.Threading.Thread.Sleep(500)

        Next

        If iReceivedSum <> 4 Then

            logPrintf("C_NBMap: Timeout while receiving COM-status from server. (Code " & -3009 & ")")

            logPrintf("C_NBMap: Disconnecting!")

            open = -3009

            Exit Function

        End If

        '---<Successful connect to server>---

        logPrintf("C_NBMap: Successfully connected to server!")

        ' Starts the receive chain. ExtractTele re-arms this call after each complete reply, so
        ' only one receive is pending at any moment.
        ClientSocket.BeginReceive(HeadInBuffer, 0, 25, System.Net.Sockets.SocketFlags.None, New AsyncCallback(AddressOf OnReceiveHead), ClientSocket)

        open = 0

    End Function

    ''' <summary>
    ''' Closes the socket and clears every table's valid flag, the readDone and writeDone flags of
    ''' configured slots, and all request and error counters. It is also called from the send and
    ''' receive paths on errors, so it may run on a callback thread.
    ''' </summary>
    Public Sub close()

        Dim mi As E_MainIndex
        Dim si As Integer

        'close socket, also one whose peer has dropped the connection

        If Not ClientSocket Is Nothing Then

            ClientSocket.Close()

        End If

        ' Runs to MAX inclusive because the counter arrays have a MAX entry; the table flags are
        ' cleared only up to MAX - 1.
        For mi = E_MainIndex.GLOBAL To E_MainIndex.MAX

            'clear values

            If mi < E_MainIndex.MAX Then

                table(mi).valid = False

                For si = 0 To table(mi).maxSubIndex

                    table(mi).slot(si).writeDone = False

                    table(mi).slot(si).readDone = False

                Next si

            End If

            SentCount(mi) = 0
            ErrCount(mi) = 0

        Next mi

        logPrintf("C_NBMap: Connection closed.")

    End Sub

    ''' <summary>
    ''' Builds and sends one request telegram for slot si of table mi. Returns 0, or -6005 after
    ''' closing the connection when Send throws. Layout: bytes 0-3 "HEAD", 4-7 request ID, 8-11
    ''' mode, 12 bus, 13 device address, 14 priority, 15-16 object address, 17-20 write data, 21-24
    ''' checksum.
    ''' </summary>
    Private Function sendSlot(ByVal mi As Integer, ByVal si As Integer, ByVal WriteFlag As Boolean) As Integer

        Dim SendBuf(24) As Byte
        Dim ReadWriteMode As Integer
        Dim RequestID As Integer

        'init

        table(mi).valid = False

        ' ReplySize is reset for every request and set to 28 only for ND_INFO, so expectedTailSize
        ' allows a tail only for info reads.
        table(mi).slot(si).ReplySize = 0

        'Translate the ND-object size to nissbtelegramm mode
        Select Case table(mi).slot(si).ObjSize

            ' Mode map used by ExtractTele too. Reads: byte and flag 2, word 3, xword 4, long 5,
            ' info 0. Writes: byte 6, word 7, xword 8, long 9, reset 1, flag clear 10, flag set
            ' 11.
            Case E_ObjSize.ND_INFO 'This mode is only used with Telegramm ReadMode

                table(mi).slot(si).ReplySize = 28

                ReadWriteMode = 0

            Case E_ObjSize.ND_RESET

                If WriteFlag = True Then

                    ReadWriteMode = 1

                Else

                    ' A reset object has nothing to read, so a read request sends nothing, adds no
                    ' outstanding count and returns 0.
                    Return 0

                End If

            Case E_ObjSize.ND_BYTE

                If WriteFlag = True Then

                    ReadWriteMode = 6

                Else

                    ReadWriteMode = 2

                End If

            Case E_ObjSize.ND_WORD

                If WriteFlag = True Then

                    ReadWriteMode = 7

                Else

                    ReadWriteMode = 3

                End If

            Case E_ObjSize.ND_XWORD

                If WriteFlag = True Then

                    ReadWriteMode = 8

                Else

                    ReadWriteMode = 4

                End If

            Case E_ObjSize.ND_LONG

                If WriteFlag = True Then

                    ReadWriteMode = 9

                Else

                    ReadWriteMode = 5

                End If

            Case E_ObjSize.ND_FLAG

                If WriteFlag = True Then

                    ' When both masks are pending, the clear goes out first and the recursive call
                    ' at the end sends the set. Mode 10 carries the inverted mask, so ClrBitData
                    ' &H04 sends writeData &HFFFFFFFB. Each mask is zeroed once copied, so it is
                    ' sent only once.
                    If table(mi).slot(si).ClrBitData <> 0 Then

                        ReadWriteMode = 10

                        table(mi).slot(si).writeData = Not (table(mi).slot(si).ClrBitData)

                        table(mi).slot(si).ClrBitData = 0

                    ElseIf table(mi).slot(si).SetBitData <> 0 Then

                        ReadWriteMode = 11

                        table(mi).slot(si).writeData = table(mi).slot(si).SetBitData

                        table(mi).slot(si).SetBitData = 0

                    End If

                Else

                    ReadWriteMode = 2

                End If

        End Select

        '---<Create telegram buffer>---

        System.Text.Encoding.ASCII.GetBytes("HEAD").CopyTo(SendBuf, 0)

        ' Puts the table in the high 16 bits and the slot in the low 16. mi 4 with si 3, for
        ' example, gives &H00040003 (262147). The reply echoes this ID so ExtractTele can find the
        ' slot.
        RequestID = mi * 65536 + si

        Int2Stream(SendBuf, 4, RequestID)

        Int2Stream(SendBuf, 8, ReadWriteMode)

        SendBuf(12) = table(mi).Bus

        SendBuf(13) = table(mi).DevAddr

        SendBuf(14) = table(mi).Priority

        ' Short2Stream writes three bytes, 15 to 17, and byte 17 is then replaced by the first
        ' byte of writeData. This call must therefore come before the Int2Stream call at offset
        ' 17.
        Short2Stream(SendBuf, 15, table(mi).slot(si).ObjAddr)

        Int2Stream(SendBuf, 17, table(mi).slot(si).writeData)

        ' The checksum covers bytes 0 to 20, everything written before it.
        Int2Stream(SendBuf, 21, MakeChecksum(SendBuf, 21))

        '---<Send telegram buffer>---

        Try

            ' Counted before the send and interlocked, as replies count down on the receive
            ' thread, this one maybe at once

            Threading.Interlocked.Increment(SentCount(mi))

            ClientSocket.Send(SendBuf, 25, System.Net.Sockets.SocketFlags.None)

        Catch exc As Exception

            logPrintf("C_NBMap: Exception during send. (Code " & -6005 & ")")

            close()

            Return -6005

        End Try

        ' bits to set that waited behind a clear of the same flag go out in a telegram of their own

        If WriteFlag = True And table(mi).slot(si).ObjSize = E_ObjSize.ND_FLAG And table(mi).slot(si).SetBitData <> 0 Then Return sendSlot(mi, si, True)

        Return 0

    End Function

    ''' <summary>
    ''' Sends one round of requests for table mi: first every pending write, then a read for each
    ''' slot. With no range given, slots 1 to maxSubIndex are used. An explicit range must satisfy 1
    ''' &lt;= iStartSi &lt;= iEndSi &lt;= maxSubIndex; with maxSubIndex 10, (3, 5) is accepted while
    ''' (0, 5) or (5, 3) are logged and ignored. Replies are applied later on the receive thread, so
    ''' poll receive or isValid.
    ''' </summary>
    Public Sub send(ByVal mi As E_MainIndex, Optional ByVal iStartSi As Integer = -1, Optional ByVal iEndSi As Integer = -1)

        Dim si As Integer
        Dim iStart, iEnd As Integer
        Dim eObjSize As E_ObjSize

        If iStartSi = -1 And iEndSi = -1 Then

            iStart = 1  'We don't transmit si = 0 (end of SI-list)

            ' With maxSubIndex -1, both loops below run zero times.
            iEnd = table(mi).maxSubIndex

        ElseIf iStartSi <= iEndSi And (iStartSi >= 1 And iEndSi <= table(mi).maxSubIndex) Then

            iStart = iStartSi

            iEnd = iEndSi

        Else

            logPrintf("NBMap.Send(): Invalid value of iStartSi(" & iStartSi & ") and iEndSi(" & iEndSi & ")")

            logPrintf("NBMap.Send(): Sending process is canceled!!!")

            Exit Sub

        End If

        '---<Clear error message for new request>---

        ' No socket at all when open failed before making one (no server port in the registry)

        If ClientSocket Is Nothing OrElse ClientSocket.Connected = False Then

            SentCount(mi) = 0

            ErrCount(mi) = 0

            table(mi).valid = False

            Exit Sub

        End If

        ' The counters are reset per round, so receive and valid reflect only this round's
        ' requests.
        ErrCount(mi) = 0

        SentCount(mi) = 0

        '---<Write all new write-data>---

        For si = iStart To iEnd

            ' The slot mutex is held across sendSlot, so a reply for the slot cannot be applied
            ' while this code changes it.
            table(mi).slot(si).Access.WaitOne()

            If table(mi).slot(si).newWriteData = True Then

                If checkValidAddr(table(mi).slot(si).ObjAddr, table(mi).slot(si).ObjSize, True) Then

                    sendSlot(mi, si, True)

                    table(mi).slot(si).newWriteData = False

                Else

                    ' A write to an address outside the allowed range is dropped without a
                    ' telegram and without logging.
                    table(mi).slot(si).newWriteData = False

                End If

            End If

            table(mi).slot(si).Access.ReleaseMutex()

        Next si

        '---<Reads>---

        For si = iStart To iEnd

            ' The reads come after all the writes on the same socket, so in a round a read follows
            ' the write for its own slot.
            table(mi).slot(si).Access.WaitOne()

            If checkValidAddr(table(mi).slot(si).ObjAddr, table(mi).slot(si).ObjSize, False) Then

                sendSlot(mi, si, False)

            Else

                ' A slot that cannot be read gets an all-ones value for its size and counts as
                ' read at once, with no request outstanding.
                table(mi).slot(si).readDone = True

                eObjSize = table(mi).slot(si).ObjSize

                Select Case eObjSize

                    Case E_ObjSize.ND_BYTE

                        table(mi).slot(si).readData = &HFF 'Reset Value

                    Case E_ObjSize.ND_WORD

                        table(mi).slot(si).readData = &HFFFF 'Reset Value

                    Case E_ObjSize.ND_LONG

                        table(mi).slot(si).readData = &HFFFFFFFF 'Reset Value

                    Case E_ObjSize.ND_FLAG

                        table(mi).slot(si).readData = &HFF 'Reset Value

                    Case E_ObjSize.ND_XWORD

                        table(mi).slot(si).readData = &HFFFF 'Reset Value

                End Select


            End If

            table(mi).slot(si).Access.ReleaseMutex()

        Next

    End Sub

    ''' <summary>
    ''' Returns True once every request of the last send round for mi has been answered, or none was
    ''' sent. It does not tell whether the answers were error-free; isValid and getErrorCount report
    ''' that.
    ''' </summary>
    Public Function receive(ByVal mi As E_MainIndex) As Boolean

        If SentCount(mi) <> 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Completion callback for the 25-byte head. Partial reads are gathered by re-arming the
    ''' receive at the next offset. A full head with mode 0 announces a tail, whose size at bytes
    ''' 17-20 must lie between 0 and expectedTailSize; any other mode goes straight to ExtractTele.
    ''' A bad marker or tail size closes the connection.
    ''' </summary>
    Private Sub OnReceiveHead(ByVal ar As IAsyncResult)

        ' Static, so the count survives between callbacks. Only one receive is pending at a time,
        ' so no other thread changes it.
        Static iReceivedSum As Integer

        Dim tlgType, iTailSize, iReceived As Integer

        Try


            ' AsyncState is the socket passed to BeginReceive, and late binding calls its
            ' EndReceive. An exception, such as after close, ends the chain without re-arming.
            iReceived = ar.AsyncState.EndReceive(ar)

        Catch

            Exit Sub

        End Try

        ' No bytes: the server has closed the connection, so it is closed here too.

        If iReceived = 0 Then

            iReceivedSum = 0

            close()

            Exit Sub

        End If

        iReceivedSum += iReceived

        ' A first read of 10 bytes, for example, re-arms for 15 bytes at offset 10.
        If iReceivedSum <> 25 Then

            Try

                ClientSocket.BeginReceive(HeadInBuffer, iReceivedSum, 25 - iReceivedSum, System.Net.Sockets.SocketFlags.None, New AsyncCallback(AddressOf OnReceiveHead), ClientSocket)

            Catch

            End Try

        Else

            ' Reset before handling, so the next head starts at offset 0 even when the connection
            ' is closed below.
            iReceivedSum = 0

            If System.Text.Encoding.ASCII.GetChars(HeadInBuffer, 0, 4) <> "HEAD" Then

                logPrintf("C_NBMap: Error Code: " & -5001 & ": Received(invalid) 'Head'-Telegramme)")

                close()

                Exit Sub
            Else
                tlgType = Stream2Int(HeadInBuffer, 8, 4)
                If tlgType = 0 Then
                    iTailSize = Stream2Int(HeadInBuffer, 17, 4)
                    If iTailSize < 0 Or iTailSize > expectedTailSize() Then

                        logPrintf("C_NBMap: Error Code: " & -5001 & ": Received 'Head'-Telegramme with invalid tail size " & iTailSize)

                        close()

                        Exit Sub

                    End If
                    ' A size of 0 makes TailData an empty array. OnReceiveTail then sees 0 of 0
                    ' bytes and goes on to ExtractTele.
                    ReDim TailData(iTailSize - 1)

                    Try

                        ClientSocket.BeginReceive(TailData, 0, iTailSize, System.Net.Sockets.SocketFlags.None, New AsyncCallback(AddressOf OnReceiveTail), ClientSocket)

                    Catch

                    End Try
                Else
                    ExtractTele()
                End If
            End If


        End If

    End Sub

    ''' <summary>
    ''' Returns the ReplySize of the slot named by the head's request ID. An out-of-range table or
    ''' slot gives 0, so no tail is accepted for it.
    ''' </summary>
    Private Function expectedTailSize() As Integer

        Dim SendID, si, mi As Integer

        SendID = Stream2Int(HeadInBuffer, 4, 4)

        si = SendID And &HFFFF

        ' &HFFFF0000 is the Integer -65536, so the And keeps the high 16 bits and dividing by
        ' &H10000 gives the table index; &H00040003 gives 4. An ID with the top bit set yields a
        ' negative mi and is rejected.
        mi = (SendID And &HFFFF0000) / &H10000

        If mi < 0 Or mi >= E_MainIndex.MAX Then Return 0

        If si < 0 Or si > table(mi).maxSubIndex Then Return 0

        Return table(mi).slot(si).ReplySize

    End Function

    ''' <summary>
    ''' Completion callback for the tail, with its own static counter. It re-arms at the next offset
    ''' until TailData is full, then hands over to ExtractTele. Zero bytes while bytes are still
    ''' expected means the server closed the connection, so this side closes too.
    ''' </summary>
    Private Sub OnReceiveTail(ByVal ar As IAsyncResult)

        Static iReceivedSum As Integer

        Dim iReceived As Integer

        Try

            iReceived = ar.AsyncState.EndReceive(ar)

        Catch

            Exit Sub

        End Try

        ' The length check keeps an empty tail from being taken for a closed connection.
        If iReceived = 0 And TailData.Length > 0 Then

            iReceivedSum = 0

            close()

            Exit Sub

        End If

        iReceivedSum += iReceived

        If iReceivedSum <> TailData.Length Then

            Try

                ClientSocket.BeginReceive(TailData, iReceivedSum, TailData.Length - iReceivedSum, System.Net.Sockets.SocketFlags.None, New AsyncCallback(AddressOf OnReceiveTail), ClientSocket)

            Catch

            End Try

        Else

            iReceivedSum = 0

            ExtractTele()

        End If


    End Sub

    ''' <summary>
    ''' Applies one complete reply to its slot and re-arms the head receive. It decodes the request
    ''' ID, then checks the range, the checksum and any server error. It stores read data unless
    ''' readObsolete says to keep the local value, marks writes done, and confirms reads by matching
    ''' address and size. Finally it counts the request as answered and sets valid when the round
    ''' ended without errors.
    ''' </summary>
    Private Sub ExtractTele()

        Dim SendID, ReadWriteMode, ReplyObjAddr, ReplyData, si, mi As Integer
        Dim ObjSize As Integer

        Dim bSlotAccessGranted As Boolean = False


        SendID = Stream2Int(HeadInBuffer, 4, 4)

        si = SendID And &HFFFF

        mi = (SendID And &HFFFF0000) / &H10000

        ' Out-of-range IDs are logged and counted as errors, and the decrement of SentCount below
        ' still runs for them.
        If mi < 0 Or mi >= E_MainIndex.MAX Then

            logPrintf("C_NBMap: Error Code: receive telegram for invalid main index " & mi)

            ' counted on the spare entry MAX, which no table uses

            mi = E_MainIndex.MAX

            ErrCount(mi) += 1

        ElseIf si < 0 Or si > table(mi).maxSubIndex Then

            logPrintf("C_NBMap: Error Code: get answer for invalid sub index " & si)

            ErrCount(mi) += 1

        Else

            table(mi).slot(si).Access.WaitOne()

            bSlotAccessGranted = True

            ' Both flags are cleared first, so a failed check leaves the slot neither read nor
            ' written.
            table(mi).slot(si).readDone = False

            table(mi).slot(si).writeDone = False

            ReadWriteMode = Stream2Int(HeadInBuffer, 8, 4)

            ReplyObjAddr = Stream2Int(HeadInBuffer, 15, 2)

            ReplyData = Stream2Int(HeadInBuffer, 17, 4)

            ' Compares the same sum sendSlot builds, over bytes 0 to 20, with the value at bytes
            ' 21-24.
            If Stream2Int(HeadInBuffer, 21, 4) <> MakeChecksum(HeadInBuffer, 21) Then

                logPrintf("C_NBMap: Error Code: " & -5001 & ": Received response with wrong checksum for table(" & mi & ").slot(" & si & ")")

                ErrCount(mi) += 1


            ElseIf ReadWriteMode < 0 Then

                ' A negative mode is the server's error code and is logged as it is.
                logPrintf("C_NBMap: Error Code: " & ReadWriteMode & ": Received response with server-side error for table(" & mi & ").slot(" & si & ")")

                ErrCount(mi) += 1

            Else

                Select Case ReadWriteMode

                    Case 2

                        ' When a local write happened after the read was sent, this reply is
                        ' dropped once so readData keeps the written value.
                        If table(mi).slot(si).readObsolete = False Then

                            table(mi).slot(si).readData = ReplyData

                        Else

                            table(mi).slot(si).readObsolete = False

                        End If

                        ' Flag objects are read with mode 2, the same mode as bytes, so the
                        ' expected size depends on the slot.
                        If table(mi).slot(si).ObjSize = E_ObjSize.ND_FLAG Then

                            ObjSize = E_ObjSize.ND_FLAG

                        Else

                            ObjSize = E_ObjSize.ND_BYTE

                        End If

                    Case 6

                        table(mi).slot(si).writeDone = True

                    Case 10, 11

                        table(mi).slot(si).writeDone = True

                    Case 3

                        If table(mi).slot(si).readObsolete = False Then

                            table(mi).slot(si).readData = ReplyData

                        Else

                            table(mi).slot(si).readObsolete = False

                        End If

                        ObjSize = E_ObjSize.ND_WORD

                    Case 4

                        If table(mi).slot(si).readObsolete = False Then

                            table(mi).slot(si).readData = ReplyData

                        Else

                            table(mi).slot(si).readObsolete = False

                        End If

                        ObjSize = E_ObjSize.ND_XWORD

                    Case 7

                        table(mi).slot(si).writeDone = True

                    Case 8

                        table(mi).slot(si).writeDone = True

                    Case 5

                        If table(mi).slot(si).readObsolete = False Then

                            table(mi).slot(si).readData = ReplyData

                        Else

                            table(mi).slot(si).readObsolete = False

                        End If

                        ObjSize = E_ObjSize.ND_LONG

                    Case 9

                        table(mi).slot(si).writeDone = True

                    Case 1

                        table(mi).slot(si).writeDone = True

                    Case 0

                        ObjSize = E_ObjSize.ND_INFO

                        ' Mode 0 is the info read. The field comes from TailData at offset 4, 8,
                        ' 12, 16 or 20 according to the slot's address; SERIAL_NUMBER, for
                        ' example, reads bytes 8-11.
                        Select Case table(mi).slot(si).ObjAddr

                            Case E_NBOBJ_ADDR.BOARD_NUMBER 'Board number

                                table(mi).slot(si).readData = Stream2Int(TailData, 4, 4)

                            Case E_NBOBJ_ADDR.SERIAL_NUMBER 'Serial i.e. DUV number

                                table(mi).slot(si).readData = Stream2Int(TailData, 8, 4)

                            Case E_NBOBJ_ADDR.VERSION_NUMBER 'Hardware version number

                                table(mi).slot(si).readData = Stream2Int(TailData, 12, 4)

                            Case E_NBOBJ_ADDR.SW_VERSION_NUMBER 'Firmware version number

                                table(mi).slot(si).readData = Stream2Int(TailData, 16, 4)

                            Case E_NBOBJ_ADDR.LAST_CAL_DATE 'Last calibration date

                                table(mi).slot(si).readData = Stream2Int(TailData, 20, 4)

                        End Select

                End Select

                ' Only read replies get here. The reply counts as a read only if its echoed
                ' address and expected size match the slot; otherwise it is an error.
                If table(mi).slot(si).writeDone <> True Then

                    If table(mi).slot(si).ObjAddr <> ReplyObjAddr Or table(mi).slot(si).ObjSize <> ObjSize Then

                        ErrCount(mi) += 1

                    Else

                        table(mi).slot(si).readDone = True

                    End If

                End If

            End If

        End If

        ' Interlocked because sendSlot increments the same counter on the caller's thread.
        Threading.Interlocked.Decrement(SentCount(mi))

        'If something is wrong it stays NOT VALID!
        If SentCount(mi) = 0 And ErrCount(mi) = 0 And ClientSocket.Connected = True Then

            ' valid is set by the reply that ends the round, so one error anywhere in the round
            ' keeps the table invalid until the next send.
            table(mi).valid = True

        End If

        ' The mutex is released on this same thread, because a Mutex must be released by the
        ' thread that acquired it.
        If bSlotAccessGranted = True Then

            table(mi).slot(si).Access.ReleaseMutex()

            bSlotAccessGranted = False

        End If

        Try

            ' Re-arming last keeps exactly one receive pending. After close this call throws and
            ' the chain stops.
            ClientSocket.BeginReceive(HeadInBuffer, 0, 25, System.Net.Sockets.SocketFlags.None, New AsyncCallback(AddressOf OnReceiveHead), ClientSocket)

        Catch nExc As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Sets the bus, device address and priority written into every request for table mi, and
    ''' clears its error count. The table is marked invalid only when it has slots configured.
    ''' </summary>
    Public Sub setConnection(ByVal mi As E_MainIndex, ByVal bus As E_Bus, ByVal devaddr As Integer, ByVal pri As E_Priority)

        table(mi).Bus = bus

        table(mi).DevAddr = devaddr

        table(mi).Priority = pri

        ErrCount(mi) = 0

        If table(mi).maxSubIndex > 0 Then

            table(mi).valid = False

        End If

    End Sub

    ''' <summary>
    ''' Accepts 1 to slot.Length - 1 as the last slot to send, for example 1 to 400 for PARAMETER.
    ''' Any other value, 0 included, gives -1 and takes the table out of send.
    ''' </summary>
    Public Sub setMaxIndex(ByVal mi As E_MainIndex, ByVal max_si As Integer)

        If max_si > 0 And max_si < (table(mi).slot.Length) Then

            table(mi).maxSubIndex = max_si

        Else

            table(mi).maxSubIndex = -1

        End If

        table(mi).valid = False

    End Sub

    Public Function getMaxIndex(ByVal mi As E_MainIndex) As Integer

        getMaxIndex = table(mi).maxSubIndex

    End Function

    ''' <summary>
    ''' Binds slot si to an object address and size. Only a change resets the cached value and
    ''' pending flags, so repeating the same setup keeps read data. The address is cut to 16 bits to
    ''' fit bytes 15-16 of the telegram; &amp;H12345 becomes &amp;H2345.
    ''' </summary>
    Public Sub setObj(ByVal mi As E_MainIndex, ByVal si As Integer, ByVal addr As Integer, ByVal objsize As E_ObjSize)

        '   Note: For ObjSize > Byte Only Bitmapped Flags should be written!!!!

        table(mi).slot(si).Access.WaitOne()

        If table(mi).slot(si).ObjAddr <> addr Or table(mi).slot(si).ObjSize <> objsize Then

            table(mi).slot(si).ObjSize = objsize

            table(mi).slot(si).ObjAddr = addr And &HFFFF

            table(mi).slot(si).readData = 0

            table(mi).slot(si).readDone = False

            table(mi).slot(si).readObsolete = False

            table(mi).slot(si).newWriteData = False

            table(mi).valid = False

        End If

        table(mi).slot(si).Access.ReleaseMutex()

    End Sub

    ''' <summary>
    ''' Queues a write for the next send and makes getData return the written value at once.
    ''' readData takes data, readDone is set, and readObsolete makes ExtractTele drop the next read
    ''' reply. writeData is masked to the object size, so 300 for ND_BYTE gives 44. ND_FLAG has no
    ''' case here and keeps its earlier writeData.
    ''' </summary>
    Public Sub setData(ByVal mi As E_MainIndex, ByVal si As Integer, ByVal data As Integer)

        table(mi).slot(si).Access.WaitOne()

        table(mi).slot(si).writeDone = False

        table(mi).slot(si).newWriteData = True

        Select Case table(mi).slot(si).ObjSize

            Case E_ObjSize.ND_BYTE, E_ObjSize.ND_RESET

                table(mi).slot(si).writeData = data And &HFF

            Case E_ObjSize.ND_WORD, E_ObjSize.ND_XWORD

                table(mi).slot(si).writeData = data And &HFFFF

            Case E_ObjSize.ND_LONG

                ' &HFFFFFFFF is the Integer -1, so all 32 bits are kept.
                table(mi).slot(si).writeData = data And &HFFFFFFFF

        End Select

        table(mi).slot(si).readObsolete = True

        table(mi).slot(si).readData = data

        table(mi).slot(si).readDone = True

        table(mi).slot(si).Access.ReleaseMutex()

    End Sub

    ''' <summary>
    ''' Adds data to the bits to set and removes them from the bits to clear, so for each bit the
    ''' latest call counts, and readData is updated at once. SetBitData(&amp;H05) then
    ''' ClrBitData(&amp;H04), for example, leaves set &amp;H01 and clear &amp;H04. The next send
    ''' turns that into a clear telegram followed by a set telegram.
    ''' </summary>
    Public Sub SetBitData(ByVal mi As E_MainIndex, ByVal si As Integer, ByVal data As Integer)

        table(mi).slot(si).Access.WaitOne()

        table(mi).slot(si).writeDone = False

        table(mi).slot(si).newWriteData = True

        table(mi).slot(si).SetBitData = table(mi).slot(si).SetBitData Or data
        table(mi).slot(si).ClrBitData = table(mi).slot(si).ClrBitData And Not data  ' the last call for a bit wins

        table(mi).slot(si).readObsolete = True

        table(mi).slot(si).readData = table(mi).slot(si).readData Or data

        table(mi).slot(si).readDone = True

        table(mi).slot(si).Access.ReleaseMutex()

    End Sub

    ''' <summary>
    ''' Mirror of SetBitData for bits to clear.
    ''' </summary>
    Public Sub ClrBitData(ByVal mi As E_MainIndex, ByVal si As Integer, ByVal data As Integer)

        table(mi).slot(si).Access.WaitOne()

        table(mi).slot(si).writeDone = False

        table(mi).slot(si).newWriteData = True

        table(mi).slot(si).ClrBitData = table(mi).slot(si).ClrBitData Or data
        table(mi).slot(si).SetBitData = table(mi).slot(si).SetBitData And Not data

        table(mi).slot(si).readObsolete = True

        table(mi).slot(si).readData = table(mi).slot(si).readData And Not (data)

        table(mi).slot(si).readDone = True

        table(mi).slot(si).Access.ReleaseMutex()

    End Sub

    Public Function getObjSize(ByVal mi As E_MainIndex, ByVal si As Integer) As E_ObjSize

        table(mi).slot(si).Access.WaitOne()

        getObjSize = table(mi).slot(si).ObjSize

        table(mi).slot(si).Access.ReleaseMutex()

    End Function

    Public Function getAddr(ByVal mi As E_MainIndex, ByVal si As Integer) As Integer

        table(mi).slot(si).Access.WaitOne()

        getAddr = table(mi).slot(si).ObjAddr

        table(mi).slot(si).Access.ReleaseMutex()

    End Function

    ''' <summary>
    ''' Returns the slot's value masked to its size, so &amp;H1234 for ND_BYTE gives &amp;H34. A
    ''' slot not yet read yields 0; the three-argument form tells this apart through its -6002
    ''' result.
    ''' </summary>
    Public Function getData(ByVal mi As E_MainIndex, ByVal si As Integer) As Integer

        Dim ObjSize As E_ObjSize
        Dim newData As Integer

        getData(mi, si, newData)

        ObjSize = getObjSize(mi, si)

        '---<Chop data if object was smaller than read request>---

        If ObjSize = E_ObjSize.ND_BYTE Or ObjSize = E_ObjSize.ND_FLAG Then

            getData = newData And &HFF

        ElseIf ObjSize = E_ObjSize.ND_WORD Or ObjSize = E_ObjSize.ND_XWORD Then

            getData = newData And &HFFFF

        ElseIf ObjSize = E_ObjSize.ND_LONG Then

            getData = newData And &HFFFFFFFF

        ElseIf ObjSize = E_ObjSize.ND_INFO Or ObjSize = E_ObjSize.ND_RESET Then

            getData = newData

        End If

    End Function

    ''' <summary>
    ''' Copies readData into data and returns 0 when readDone is set. Otherwise data is 0 and the
    ''' result is -6002.
    ''' </summary>
    Public Function getData(ByVal mi As E_MainIndex, ByVal si As Integer, ByRef data As Integer) As Integer

        table(mi).slot(si).Access.WaitOne()

        If table(mi).slot(si).readDone = True Then

            data = table(mi).slot(si).readData

            table(mi).slot(si).Access.ReleaseMutex()

            getData = 0

        Else

            data = 0

            table(mi).slot(si).Access.ReleaseMutex()

            getData = -6002

        End If

    End Function

    Public Function getErrorCount(ByVal mi As E_MainIndex) As Integer

        getErrorCount = ErrCount(mi)

    End Function

    ''' <summary>
    ''' Decides whether a read or write at iAddresse is sent for an object of the given size, using
    ''' the ranges in C_Dictionary.E_MemoryLimits. Byte objects at 0 to &amp;H13 pass in both
    ''' directions. Sizes with no case of their own, such as ND_INFO and ND_RESET, always pass.
    ''' </summary>
    Public Function checkValidAddr(ByVal iAddresse As Integer, _
                                          ByVal eObjSize As E_ObjSize, _
                                          ByVal bWr As Boolean) As Boolean

        If bWr = True Then

            Select Case eObjSize

                Case E_ObjSize.ND_BYTE, E_ObjSize.ND_WORD, E_ObjSize.ND_LONG

                    If (iAddresse >= C_Dictionary.E_MemoryLimits.WR_LW And iAddresse <= C_Dictionary.E_MemoryLimits.WR_HI) Then

                        Return True

                    ElseIf eObjSize = E_ObjSize.ND_BYTE And (0 <= iAddresse And iAddresse < &H14) Then

                        Return True

                    Else

                        Return False

                    End If

                Case E_ObjSize.ND_FLAG

                    If (iAddresse >= C_Dictionary.E_MemoryLimits.LOGIC_LW And iAddresse <= C_Dictionary.E_MemoryLimits.LOGIC_HI) Then


                        Return True
                    Else

                        Return False

                    End If

                Case E_ObjSize.ND_XWORD

                    If (iAddresse >= C_Dictionary.E_MemoryLimits.WRF_XLW And iAddresse <= C_Dictionary.E_MemoryLimits.WRS_XHI) Then


                        Return True
                    Else

                        Return False

                    End If
                Case Else

                    Return True

            End Select

        Else

            Select Case eObjSize

                Case 0 ' slot not set up: nothing to read

                    Return False

                Case E_ObjSize.ND_BYTE, E_ObjSize.ND_WORD, E_ObjSize.ND_LONG, E_ObjSize.ND_FLAG

                    ' Reads accept two ranges, except address &H42. A long read must also lie in
                    ' the second range, at or above RD_2LW.
                    If ((iAddresse >= C_Dictionary.E_MemoryLimits.RD_1LW And iAddresse <= C_Dictionary.E_MemoryLimits.RD_1HI) Or _
                       (iAddresse >= C_Dictionary.E_MemoryLimits.RD_2LW And iAddresse <= C_Dictionary.E_MemoryLimits.RD_2HI)) And Not (iAddresse = &H42) Then

                        If eObjSize = E_ObjSize.ND_LONG And iAddresse < C_Dictionary.E_MemoryLimits.RD_2LW Then

                            Return False

                        End If

                        Return True

                    ElseIf eObjSize = E_ObjSize.ND_BYTE And (0 <= iAddresse And iAddresse < &H14) Then

                        Return True

                    Else

                        Return False

                    End If

                Case E_ObjSize.ND_XWORD

                    If (iAddresse >= C_Dictionary.E_MemoryLimits.RD_XLW And iAddresse <= C_Dictionary.E_MemoryLimits.RD_XHI) Then


                        Return True
                    Else

                        Return False

                    End If
                Case Else

                    Return True

            End Select

        End If

    End Function

    Public Function isValid(ByVal mi As E_MainIndex) As Boolean

        isValid = table(mi).valid

    End Function

    ''' <summary>
    ''' True when the last round succeeded or the table is out of use (maxSubIndex -1), so an unused
    ''' table does not count as a bad connection.
    ''' </summary>
    Public Function ConnectionQuality(ByVal mi As E_MainIndex) As Boolean

        ConnectionQuality = table(mi).valid Or table(mi).maxSubIndex = -1

    End Function

    Public Sub errorLogging(ByVal OnOff As Boolean)

        DoErrorLogging = OnOff

    End Sub

    ''' <summary>
    ''' Appends a timestamped line to the log file through file number 1, the same number the test
    ''' in New uses. It writes only when logging is on and a file name was read, and errors while
    ''' writing are swallowed.
    ''' </summary>
    Public Sub logPrintf(ByVal LogMessage As String)

        If DoErrorLogging = True Then

            If LogFileName = "" Then Exit Sub

            Try

                FileOpen(1, LogFileName, OpenMode.Append)

                WriteLine(1, (TimeString & "> " & LogMessage).ToCharArray())

                FileClose(1)

            Catch exc As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Reads length bytes little-endian into a Double, then maps values above 2147483647 to
    ''' negative ones. FF FF FF FF gives -1 and 2C 01 00 00 gives 300. For length 2 the result lies
    ''' in 0 to 65535.
    ''' </summary>
    Public Function Stream2Int(ByRef Buffer() As Byte, ByVal pos As Integer, ByVal length As Integer) As Integer

        Dim i As Integer
        Dim Value As Double

        Value = 0

        For i = pos To pos + length - 1

            Value = Value + Buffer(i) * 256 ^ (i - pos)

        Next i

        If Value > 2147483647 Then

            Value = Value - 4294967296

        End If

        Stream2Int = Value

    End Function

    ''' <summary>
    ''' Writes the low 4 bytes of Value little-endian at pos, so 300 gives 2C 01 00 00.
    ''' </summary>
    Public Sub Int2Stream(ByRef Stream() As Byte, ByVal pos As Integer, ByVal Value As Double)

        Dim i As Integer

        Value = Fix(Value)

        For i = 0 To 3

            ' The And takes the low byte of CInt(Value) in two's complement, so it works for
            ' negative values too.
            Stream(pos + i) = CInt(Value) And &HFF

            ' Floor keeps a negative value in two's complement: -1 gives FF FF FF FF.
            Value = Math.Floor(Value / 256)

        Next i

    End Sub

    ''' <summary>
    ''' Writes three little-endian bytes at pos. Fix truncates toward zero, so for the 16-bit
    ''' addresses used here the third byte is 0.
    ''' </summary>
    Public Sub Short2Stream(ByRef Stream() As Byte, ByVal pos As Integer, ByVal Value As Double)

        Dim i As Integer

        Value = Fix(Value)

        For i = 0 To 2

            Stream(pos + i) = CInt(Value) And &HFF

            Value = Fix(Value / 256)

        Next i

    End Sub

    ''' <summary>
    ''' Plain sum of the first Length bytes with no wraparound. For 21 bytes it is at most 21 * 255
    ''' = 5355.
    ''' </summary>
    Public Function MakeChecksum(ByVal BufferToCheck() As Byte, ByVal Length As Integer) As Integer

        Dim i, Sum As Integer

        Sum = 0

        For i = 0 To Length - 1

            Sum = Sum + BufferToCheck(i)

        Next i

        MakeChecksum = Sum

    End Function
End Class
