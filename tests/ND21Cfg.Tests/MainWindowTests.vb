Imports Microsoft.Win32

' ND21Cfg's start as MainWindow.Main runs it, its status bar and the language menu
<Collection("Bus")>
Public Class MainWindowTests

    ''' <summary>
    ''' The 1.5 s pump lets the load and the first timer ticks run before the status bar is read.
    ''' </summary>
    Private Shared Function Start() As MainWindow
        Dim w As New MainWindow
        w.Show()
        Bus.Pump(1500)
        Return w
    End Function

    <Fact>
    Public Sub Start_LoadsEveryScreenAndTheFirstTicksFillTheStatusBar()
        Dim m As C_NBMap = Bus.Connect(0)
        Bus.Poke(m, &HFF00, 0)
        ' The error word 605 at FD82 is set before the start and must show as "605" in SBP_Error.
        Bus.Poke(m, &HFD82, &H605, C_NBMap.E_ObjSize.ND_WORD)
        Dim w As MainWindow = Start()
        Assert.Equal("ND21", w.SBP_Type.Text)
        Assert.Equal("COM1", w.SBP_NET.Text)
        Assert.Equal("0", w.SBP_Adresse.Text)
        Assert.Equal("605", w.SBP_Error.Text)
        ' PB_Ok being visible shows the connection was made.
        Assert.True(w.SBP_Verbindung.PB_Ok.Visible)
        Assert.True(w.CB_Start.Checked)
        Assert.True(w.TC_ParamTree.Nodes.Count > 0)

        ' emergency stop writes status 129: start and enable drop
        w.BN_NotAus.PerformClick()
        ' The pump lets the main timer send the status write.
        Bus.Pump(1000)
        Assert.Equal(129, Bus.Peek(m, &HFF00))
        Assert.False(w.CB_Start.Checked)
        Assert.False(w.CB_Freigabe.Checked)
        ' start clears bit 7, delete error writes 44800, which shows as no error
        Bus.Raise(w.CB_Start, "OnClick")
        w.BN_DeleteError.PerformClick()
        Bus.Pump(1000)
        ' 129 is &H81; clearing bit 7 leaves 1.
        Assert.Equal(1, Bus.Peek(m, &HFF00))
        Assert.True(w.CB_Start.Checked)
        Assert.Equal("---", w.SBP_Error.Text)
        w.Close()
        m.close()
    End Sub

    <Fact>
    Public Sub IpAddressOK_KeepsTheChosenBusAndDrive()
        ' COM2 and drive 2 are stored before the start, so the window opens on them.
        Dim k As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
        k.SetValue("NetSystem", 1)
        k.SetValue("NetAddr", 2)
        k.Close()
        Try
            Dim w As MainWindow = Start()
            ' The IP dialog's OK is clicked with no change; the status bar must still show COM2
            ' and drive 2 afterwards.
            Bus.Answering(Sub(f) Bus.Raise(CType(f, DialogIpKonfig).OkBtn, "OnClick"), Sub() w.MenuItem99.PerformClick())
            Bus.Pump(1500)
            Assert.Equal("COM2", w.SBP_NET.Text)
            Assert.Equal("2", w.SBP_Adresse.Text)
            w.Close()
        Finally
            ' Runs even when an assertion fails, so later tests start on COM1, drive 0 and no IP
            ' address.
            k = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            k.SetValue("NetSystem", 0)
            k.SetValue("NetAddr", 0)
            k.DeleteValue("IpAdresse", False)
        End Try
    End Sub

    <Fact>
    Public Sub LanguageMenu_GermanTextsAfterTheRestart()
        Dim w As MainWindow = Start()
        ' MenuItem13 picks German and the message that follows is closed; the texts change only in
        ' the next window.
        Bus.Answering(Sub(f) f.Close(), Sub() w.MenuItem13.PerformClick())
        w.Close()
        Try
            w = Start()
            Assert.Equal("&Datei", w.MenuItem1.Text)
            Assert.True(w.MenuItem13.Checked)
            Bus.Answering(Sub(f) f.Close(), Sub() w.MenuItem12.PerformClick())
            w.Close()
            w = Start()
            Assert.Equal("&File", w.MenuItem1.Text)
            w.Close()
        Finally
            ' The language setting and this thread's UI culture are put back even on failure, so
            ' later windows do not start in German.
            Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg").SetValue("Sprache", "")
            Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.InvariantCulture
        End Try
    End Sub
End Class
