' C_NBMap's own jobs against the NBServer stand-in
<Collection("Bus")>
Public Class NBMapTests

    <Fact>
    Public Sub WrittenValue_ReadsBackOnTheSameDriveOnly()
        Dim m0 As C_NBMap = Bus.Connect(0)
        Dim m1 As C_NBMap = Bus.Connect(1)
        Bus.Poke(m1, &HFF6C, 0, C_NBMap.E_ObjSize.ND_WORD)
        Bus.Poke(m0, &HFF6C, &H1234, C_NBMap.E_ObjSize.ND_WORD)
        Assert.Equal(&H1234, Bus.Peek(m0, &HFF6C, C_NBMap.E_ObjSize.ND_WORD))
        ' big-endian: the high byte stands at the lower address
        Assert.Equal(&H12, Bus.Peek(m0, &HFF6C))
        Assert.Equal(0, Bus.Peek(m1, &HFF6C, C_NBMap.E_ObjSize.ND_WORD))
        m0.close()
        m1.close()
    End Sub

    <Fact>
    Public Sub FlagObject_SetsAndClearsSingleBits()
        Dim m As C_NBMap = Bus.Connect(0)
        Bus.Poke(m, &HFF00, &H41)
        m.setMaxIndex(C_NBMap.E_MainIndex.GLOBAL, 1)
        m.setObj(C_NBMap.E_MainIndex.GLOBAL, 1, &HFF00, C_NBMap.E_ObjSize.ND_FLAG)
        m.SetBitData(C_NBMap.E_MainIndex.GLOBAL, 1, &H80)
        Assert.True(Bus.Exchange(m, C_NBMap.E_MainIndex.GLOBAL))
        Assert.Equal(&HC1, Bus.Peek(m, &HFF00))
        m.ClrBitData(C_NBMap.E_MainIndex.GLOBAL, 1, &H1)
        Assert.True(Bus.Exchange(m, C_NBMap.E_MainIndex.GLOBAL))
        Assert.Equal(&HC0, Bus.Peek(m, &HFF00))
        m.close()
    End Sub

    <Fact>
    Public Sub MissingDrive_CountsAnErrorAndStaysInvalid()
        Dim m As C_NBMap = Bus.Connect(Bus.Drives)
        m.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 1)
        m.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF0C, C_NBMap.E_ObjSize.ND_WORD)
        Assert.False(Bus.Exchange(m, C_NBMap.E_MainIndex.LOCAL))
        Assert.Equal(1, m.getErrorCount(C_NBMap.E_MainIndex.LOCAL))
        m.close()
    End Sub

    <Fact>
    Public Sub AddressOutsideTheReadableAreas_IsNotSent()
        Dim m As C_NBMap = Bus.Connect(0)
        m.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 1)
        m.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &H42, C_NBMap.E_ObjSize.ND_WORD)
        m.send(C_NBMap.E_MainIndex.LOCAL)
        Assert.Equal(&HFFFF, m.getData(C_NBMap.E_MainIndex.LOCAL, 1))
        Assert.True(m.receive(C_NBMap.E_MainIndex.LOCAL))
        m.close()
    End Sub
End Class
