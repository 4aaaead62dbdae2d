' C_NBMap against the NBServer stand-in
<Collection("Bus")>
Public Class NBMapTests

    <Fact>
    Public Sub WrittenValue_ReadsBackOnTheSameDriveOnly()
        Dim m0 As C_NBMap = Bus.Connect(0)
        Dim m1 As C_NBMap = Bus.Connect(1)
        ' Drive 1 is zeroed first, so its 0 read below cannot be left over from an earlier test.
        Bus.Poke(m1, &HFF6C, 0, C_NBMap.E_ObjSize.ND_WORD)
        Bus.Poke(m0, &HFF6C, &H1234, C_NBMap.E_ObjSize.ND_WORD)
        Assert.Equal(&H1234, Bus.Peek(m0, &HFF6C, C_NBMap.E_ObjSize.ND_WORD))
        ' big-endian: the high byte stands at the lower address
        Assert.Equal(&H12, Bus.Peek(m0, &HFF6C))
        ' Drive 1 keeps its own 0 while drive 0 holds &H1234.
        Assert.Equal(0, Bus.Peek(m1, &HFF6C, C_NBMap.E_ObjSize.ND_WORD))
        m0.close()
        m1.close()
    End Sub

    <Fact>
    Public Sub FlagObject_SetsAndClearsSingleBits()
        Dim m As C_NBMap = Bus.Connect(0)
        ' &H41 has bits 6 and 0 set.
        Bus.Poke(m, &HFF00, &H41)
        m.setMaxIndex(C_NBMap.E_MainIndex.GLOBAL, 1)
        m.setObj(C_NBMap.E_MainIndex.GLOBAL, 1, &HFF00, C_NBMap.E_ObjSize.ND_FLAG)
        ' Setting &H80 on &H41 gives &HC1.
        m.SetBitData(C_NBMap.E_MainIndex.GLOBAL, 1, &H80)
        Assert.True(Bus.Exchange(m, C_NBMap.E_MainIndex.GLOBAL))
        Assert.Equal(&HC1, Bus.Peek(m, &HFF00))
        ' Clearing bit 0 of &HC1 leaves &HC0.
        m.ClrBitData(C_NBMap.E_MainIndex.GLOBAL, 1, &H1)
        Assert.True(Bus.Exchange(m, C_NBMap.E_MainIndex.GLOBAL))
        Assert.Equal(&HC0, Bus.Peek(m, &HFF00))
        ' a clear and a set before the same send both reach the drive
        m.ClrBitData(C_NBMap.E_MainIndex.GLOBAL, 1, &H40)
        m.SetBitData(C_NBMap.E_MainIndex.GLOBAL, 1, &H1)
        Assert.True(Bus.Exchange(m, C_NBMap.E_MainIndex.GLOBAL))
        ' &HC0 with &H40 cleared is &H80, and with &H1 set it is &H81.
        Assert.Equal(&H81, Bus.Peek(m, &HFF00))
        m.close()
    End Sub

    <Fact>
    Public Sub ReplyForNoTableIsPassedOver_AndAServerThatClosesLeavesTheMapIdle()
        ' Port 0 lets the system pick a free port.
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        ' a thread of its own, as the map's replies are handled on the thread pool
        Dim server As New Threading.Thread(
            Sub()
                Using s As Net.Sockets.Socket = l.AcceptSocket()
                    ' 25 bytes, the size of the request received below.
                    Dim b(24) As Byte
                    s.NoDelay = True
                    ' Four zero bytes open the exchange, and four come back before the eight-byte
                    ' status.
                    s.Send(New Byte(3) {})
                    s.Receive(b, 4, Net.Sockets.SocketFlags.None)
                    s.Send(New Byte(7) {})              ' version and COM status
                    s.Receive(b, 25, Net.Sockets.SocketFlags.None)
                    Dim bad() As Byte = b.Clone()
                    bad(6) = 9                          ' a reply for main index 9, no table
                    s.Send(bad)
                    s.Send(b)                           ' then the request echoed as its reply
                    Threading.Thread.Sleep(500)
                End Using
            End Sub)
        server.Start()
        ' Opened by hand on the listener's port instead of through Bus.Connect.
        Dim m As New C_NBMap(-1)
        Assert.Equal(0, m.open("127.0.0.1", CType(l.LocalEndpoint, Net.IPEndPoint).Port))
        m.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, 1)
        m.setObj(C_NBMap.E_MainIndex.PARAMETER, 1, &HFF00, C_NBMap.E_ObjSize.ND_BYTE)
        ' True means the map passed over the reply for index 9 and took the echoed one.
        Assert.True(Bus.Exchange(m, C_NBMap.E_MainIndex.PARAMETER))
        server.Join()
        l.Stop()
        ' After the server has closed, the process may use at most 1 s of CPU in the next 2 s; a
        ' map that kept looping on the dead socket would exceed it.
        Threading.Thread.Sleep(500)
        Dim t As TimeSpan = Diagnostics.Process.GetCurrentProcess().TotalProcessorTime
        Threading.Thread.Sleep(2000)
        Assert.InRange((Diagnostics.Process.GetCurrentProcess().TotalProcessorTime - t).TotalSeconds, 0, 1)
        m.close()
    End Sub

    <Fact>
    Public Sub ReopenedMap_GoesOnAfterALateReceiveOfTheClosedSocket()
        Dim m As C_NBMap = Bus.Connect(0)
        ' One exchange first, so a receive is pending on the socket that gets closed.
        Bus.Peek(m, &HFF00)
        ' the thread pool held busy, so that the closed socket's receive ends only after open, as on a loaded machine
        Dim go As New Threading.ManualResetEvent(False)
        ' 64 work items hold pool threads until go is set.
        For i As Integer = 1 To 64
            Threading.ThreadPool.QueueUserWorkItem(Sub(o) go.WaitOne())
        Next
        Threading.Thread.Sleep(50)
        ' Close and reopen while the old receive is still held back; once the pool is free, it
        ' ends after open.
        m.close()
        Assert.Equal(0, m.open("127.0.0.1"))
        go.Set()
        Threading.Thread.Sleep(200)
        ' The PARAMETER table is still set up from the Peek, so this exchange shows the reopened
        ' map works.
        Assert.True(Bus.Exchange(m, C_NBMap.E_MainIndex.PARAMETER))
        m.close()
    End Sub

    <Fact>
    Public Sub MissingDrive_CountsAnErrorAndStaysInvalid()
        Dim m As C_NBMap = Bus.Connect(Bus.Drives)
        m.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 1)
        m.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF0C, C_NBMap.E_ObjSize.ND_WORD)
        Assert.False(Bus.Exchange(m, C_NBMap.E_MainIndex.LOCAL))
        ' A single failed send counts exactly one error.
        Assert.Equal(1, m.getErrorCount(C_NBMap.E_MainIndex.LOCAL))
        m.close()
    End Sub

    <Fact>
    Public Sub AddressOutsideTheReadableAreas_IsNotSent()
        Dim m As C_NBMap = Bus.Connect(0)
        m.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 1)
        m.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &H42, C_NBMap.E_ObjSize.ND_WORD)
        m.send(C_NBMap.E_MainIndex.LOCAL)
        ' Nothing was sent, so the object keeps &HFFFF, and receive still returns True.
        Assert.Equal(&HFFFF, m.getData(C_NBMap.E_MainIndex.LOCAL, 1))
        Assert.True(m.receive(C_NBMap.E_MainIndex.LOCAL))
        m.close()
    End Sub
End Class
