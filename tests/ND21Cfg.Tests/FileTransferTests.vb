' File > Save / Load parameters: DialogFileTransfer on the program's timer against the stand-in
<Collection("Bus")>
Public Class FileTransferTests

    ''' <summary>
    ''' Waits up to 5 s for the transfer; a LOCAL_DATA max index of -1 is taken as the table being
    ''' emptied, that is, the job being done.
    ''' </summary>
    Private Shared Sub WaitDone(ByVal m As C_NBMap)
        Dim t As Date = Now.AddSeconds(5)
        Do While m.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA) > -1 And Now < t
            ' Pump rather than Sleep, so the Windows Forms timer given to the dialog gets its
            ' ticks.
            Bus.Pump(50)
        Loop
        Assert.Equal(-1, m.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA))
    End Sub

    <Fact>
    Public Sub SaveThenLoad_SetsTheDriveBack()
        Dim m As C_NBMap = Bus.Connect(0)
        ' The dialog's steps run on this timer's ticks; unstarted, nothing would be sent.
        Dim tim As New Timer
        tim.Interval = 100
        tim.Start()
        Dim dia As New DialogFileTransfer(New C_Dictionary, m, tim)
        Dim sFile As String = IO.Path.GetTempFileName()
        ' A word at FF6C and a byte at FF72 give known rows in the file: the word as four hex
        ' digits, the byte as two.
        Bus.Poke(m, &HFF6C, &H1234, C_NBMap.E_ObjSize.ND_WORD)
        Bus.Poke(m, &HFF72, &H2A)

        Assert.True(dia.StartSave(sFile))
        WaitDone(m)
        Dim sText As String = IO.File.ReadAllText(sFile)
        Assert.StartsWith("Evteza GmbH (c)", sText)
        Assert.Contains("nRampe+" & vbTab & "FF6C" & vbTab & "1234", sText)
        Assert.Contains("LKp" & vbTab & "FF72" & vbTab & "2A", sText)

        ' Both objects are overwritten before loading, so the final reads prove that the file set
        ' them back.
        Bus.Poke(m, &HFF6C, 7, C_NBMap.E_ObjSize.ND_WORD)
        Bus.Poke(m, &HFF72, 0)
        Assert.True(dia.StartLoad(sFile))
        WaitDone(m)
        Assert.Equal(&H1234, Bus.Peek(m, &HFF6C, C_NBMap.E_ObjSize.ND_WORD))
        Assert.Equal(&H2A, Bus.Peek(m, &HFF72))
        Assert.Contains("26 parameters loaded", dia.LB_Status.Text)
        tim.Stop()
        m.close()
    End Sub

    <Fact>
    Public Sub FileWithoutParametersOrWithABadValue_IsRefused()
        Dim m As C_NBMap = Bus.Connect(0)
        ' The timer is never started, as both files must be refused before any transfer begins.
        Dim dia As New DialogFileTransfer(New C_Dictionary, m, New Timer)
        Dim sFile As String = IO.Path.GetTempFileName()
        Bus.Poke(m, &HFF70, 5)

        ' Only a header and an n(ist) row: the dialog reports no parameters in it.
        IO.File.WriteAllText(sFile, "Evteza GmbH (c)" & vbCrLf & "n(ist)" & vbTab & "FF0C" & vbTab & "0010" & vbCrLf)
        Assert.False(dia.StartLoad(sFile))
        Assert.Contains("no parameters", dia.LB_Status.Text)

        ' "zz" is no hex value, so the whole file is refused.
        IO.File.WriteAllText(sFile, "nKp" & vbTab & "FF70" & vbTab & "zz" & vbCrLf)
        Assert.False(dia.StartLoad(sFile))
        Assert.Contains("not loaded", dia.LB_Status.Text)

        ' Neither refusal filled the LOCAL_DATA table, and FF70 still holds 5.
        Assert.Equal(-1, m.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA))
        Assert.Equal(5, Bus.Peek(m, &HFF70))
        m.close()
    End Sub
End Class
