Imports Microsoft.Win32

' The settings dialogs: device, cycle time and IP address
<Collection("Bus")>
Public Class DialogTests

    Private Shared Function Setting(ByVal sName As String) As Object
        Using k As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            Return k.GetValue(sName)
        End Using
    End Function

    <Fact>
    Public Sub Device_AddressIsKeptAndHeldBelowTheServersDeviceCount()
        ' The map is joined to drive 0 on COM1 through the same tables DialogDevice uses, so the
        ' dialog and the test share one connection.
        Dim m As C_NBMap = Bus.Connect(0)
        Dim dia As New DialogDevice(m)
        ' The server's GLOBAL_INFO word at FE00 is fetched first, so the dialog has the device
        ' count it holds the address below; with Bus.Drives = 4 the highest address is 3.
        m.setMaxIndex(C_NBMap.E_MainIndex.GLOBAL_INFO, 1)
        m.setObj(C_NBMap.E_MainIndex.GLOBAL_INFO, 1, &HFE00, C_NBMap.E_ObjSize.ND_WORD)
        Assert.True(Bus.Exchange(m, C_NBMap.E_MainIndex.GLOBAL_INFO))
        ' Setting Value alone is enough to store the address: the registry holds 9 before any
        ' click has clamped it.
        dia.N_NetAddr.Value = 9
        Assert.Equal(9, Setting("NetAddr"))
        ' OnMouseDown is invoked through reflection as a user's click on the field; after it, the
        ' 9 is held at 3, both in getAddrName and in the stored NetAddr.
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(dia.N_NetAddr, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Assert.Equal("3", dia.getAddrName)
        Assert.Equal(3, Setting("NetAddr"))
        dia.N_NetSystem.SelectedIndex = 1
        Assert.Equal("COM2", dia.getNetName)
        Assert.Equal(1, Setting("NetSystem"))
        ' COM1 and drive 0 are put back, since later tests and every MainWindow start read the
        ' same registry key.
        dia.N_NetSystem.SelectedIndex = 0
        dia.N_NetAddr.Value = 0
        ' a stored address the field cannot take: defaults, and the fields locked
        Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg").SetValue("NetAddr", 200)
        ' The constructor reads the stored 200; the field cannot take it, so the bus falls back to
        ' COM1 and the address field is disabled.
        dia = New DialogDevice(m)
        Assert.Equal("COM1", dia.getNetName)
        Assert.False(dia.N_NetAddr.Enabled)
        Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg").SetValue("NetAddr", 0)
        m.close()
    End Sub

    <Fact>
    Public Sub CycleTime_IsKeptWithin250To5000ms()
        Dim m As C_NBMap = Bus.Connect(0)
        Dim dia As New DialogZykluszeit(m)
        ' 100 lies below the lower bound, so the timer interval is raised to 250.
        dia.SetCycleTime(100)
        Assert.Equal(250, dia.CycleTimer.Interval)
        dia.SetCycleTime(1000)
        Assert.Equal(1000, Setting("ZyklusZeit"))
        ' A fresh dialog takes its interval from the stored ZyklusZeit, so the value outlives the
        ' instance that set it.
        Assert.Equal(1000, New DialogZykluszeit(m).CycleTimer.Interval)
        dia.SetCycleTime(250)
        m.close()
    End Sub

    <Fact>
    Public Sub IpAddress_ThatDoesNotConnectIsRefused()
        Dim m As C_NBMap = Bus.Connect(0)
        Dim dia As New DialogIpKonfig(m)
        Dim bRefused As Boolean
        dia.ChkBxLocal.Checked = False
        dia.TextBox1.Text = "127.0.0.2"
        ' Whatever modal form the answer timer finds first is taken as the refusal and closed; the
        ' flag only shows that some modal form opened.
        Bus.Answering(Sub(f)
                          bRefused = True
                          f.Close()
                      End Sub, Sub() Bus.Raise(dia.OkBtn, "OnClick"))
        Assert.True(bRefused)
        Assert.Equal("127.0.0.1", dia.TextBox1.Text)
        Assert.Null(Setting("IpAdresse"))
        ' A write and read on FF70 shows the map still works after the refused switch.
        Bus.Poke(m, &HFF70, 9)
        Assert.Equal(9, Bus.Peek(m, &HFF70))
        m.close()
    End Sub

    <Fact>
    Public Sub IpAddress_DialogShowsTheStoredAddressAndClosesUnchangedWithoutAWarning()
        Dim m As C_NBMap = Bus.Connect(0)
        Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg").SetValue("IpAdresse", "127.0.0.2")
        Dim dia As New DialogIpKonfig(m)
        Dim bWarned As Boolean
        dia.Show()
        Assert.Equal("127.0.0.2", dia.TextBox1.Text)
        Assert.False(dia.ChkBxLocal.Checked)
        ' Any modal form that opens during Close sets bWarned; an address that is shown but
        ' unchanged must raise none.
        Bus.Answering(Sub(f)
                          bWarned = True
                          f.Close()
                      End Sub, Sub() dia.Close())
        Assert.False(bWarned)
        ' The stored address is removed, so later dialogs start without one.
        Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg").DeleteValue("IpAdresse")
        dia.Dispose()
        m.close()
    End Sub

    <Fact>
    Public Sub ClosedDialogs_GiveTheMainWindowBack()
        Dim m As C_NBMap = Bus.Connect(0)
        ' While a modal dialog runs, other open forms are disabled, so this shown form's Enabled
        ' after each dialog tells whether it was given back.
        Dim main As New Form
        main.Show()
        ' DialogInfo is closed through its own Button1 rather than Close.
        Bus.Answering(Sub(f) CType(f, DialogInfo).Button1.PerformClick(), Sub() Call New DialogInfo().MyShowDialog())
        Assert.True(main.Enabled)
        Dim dia As New DialogZykluszeit(m)
        Bus.Answering(Sub(f) f.Close(), Sub() dia.ShowDialog())
        Assert.True(main.Enabled)
        ' A form shown with ShowDialog is hidden on Close, not disposed, so the same dialog can be
        ' shown again.
        Assert.False(dia.IsDisposed)
        main.Close()
        m.close()
    End Sub
End Class
