Imports Microsoft.Win32

' Each page through its own ParamActive / ParamUpdate / handlers, as MainTimer_Tick drives it
<Collection("Bus")>
Public Class PageTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own map and dictionary, and
    ''' Dispose closes the map.
    ''' </summary>
    Private ReadOnly m As C_NBMap = Bus.Connect(0)
    Private ReadOnly dic As New C_Dictionary

    ''' <summary>
    ''' ParamActive and three cycles, as the page goes through when MainWindow shows it.
    ''' </summary>
    Private Function Show(ByVal page As C_ParamPage) As C_ParamPage
        page.ParamActive()
        Bus.Cycle(page, m)
        Return page
    End Function

    <Fact>
    Public Sub Info_RefreshReadsTheDriveDataFromTheEEPROM()
        ' Pairs of EEPROM address and byte, each written through the drive's handshake; the texts
        ' asserted below all follow from these bytes.
        For Each b As Integer() In {New Integer() {1, &H12}, New Integer() {2, &H34}, New Integer() {3, &H56}, New Integer() {5, 10}, New Integer() {6, 0}, New Integer() {8, 0}, New Integer() {10, &H28}, New Integer() {11, &HF}, New Integer() {12, &H11}}
            Bus.WriteEeprom(m, b(0), b(1))
        Next
        Dim p As ParamInfo = Show(New ParamInfo(dic, m))
        Assert.Equal("ND21", p.LB_Typ.Text)
        p.BN_Refresh.PerformClick()
        ' Refresh reads the EEPROM over many ticks, and 40 cycles give it room to finish.
        Bus.Cycle(p, m, 40)
        Assert.Equal("23456", p.LB_Seriennummer.Text)
        Assert.Equal("10 h", p.LB_BS_aktiv.Text)
        Assert.Equal("20 Aeff", p.LB_MaxCurrent.Text)
        Assert.Equal("15 Aeff", p.LB_NominalCurrent.Text)
        ' the date word 280F has month 0
        Assert.Equal("not valid", p.LB_EEPDate.Text)
    End Sub

    <Fact>
    Public Sub MaxSpeed_ShowsAndLimitsNMax()
        Bus.Poke(m, &HFF63, 0)
        ' nMax of 1000 in the word at FF68.
        Bus.Poke(m, &HFF68, 1000, C_NBMap.E_ObjSize.ND_WORD)
        Dim p As ParamDrehzahlMax = Show(New ParamDrehzahlMax(dic, m))
        ' The expected texts come from the same dictionary functions the page uses, so they follow
        ' any change to SpdDisplay or DrehzahlFaktor.
        Assert.Equal(dic.SpdDisplay(1000, 1, 0, True).ToString("0"), p.LB_SpeedVal.Text)
        Assert.Equal(CInt(1000 * dic.DrehzahlFaktor(1)), p.TB_MaxDrehzahl.Value)
        ' above 12000 rpm the page writes the limit back
        Bus.Poke(m, &HFF68, &HFFF0, C_NBMap.E_ObjSize.ND_WORD)
        Bus.Cycle(p, m)
        ' The value written back is 12000 divided by the speed factor, rounded down.
        Assert.Equal(CInt(Math.Floor(12000 / dic.DrehzahlFaktor(1))), Bus.Peek(m, &HFF68, C_NBMap.E_ObjSize.ND_WORD))
    End Sub

    <Fact>
    Public Sub CurrentLimits_MarkAMaximumBelowTheContinuousCurrent()
        ' Maximum 50 at FF66, continuous current 20 at FF67; the sliders show them as they are.
        Bus.Poke(m, &HFF66, 50)
        Bus.Poke(m, &HFF67, 20)
        Dim p As ParamStromgrenzwerte = Show(New ParamStromgrenzwerte(dic, m))
        Assert.Equal(50, p.TB_Imax.Value)
        Assert.Equal(20, p.TB_Ieff.Value)
        Assert.NotEqual(Color.Red, p.TB_Imax.BackColor)
        ' A maximum of 10 below the continuous 20 turns TB_Imax red on the next cycles.
        Bus.Poke(m, &HFF66, 10)
        Bus.Cycle(p, m)
        Assert.Equal(Color.Red, p.TB_Imax.BackColor)
        p.ParamDeactive()
    End Sub

    <Fact>
    Public Sub Ramps_OnOffAndSymmetry()
        Bus.Poke(m, &HFF6C, 1000, C_NBMap.E_ObjSize.ND_WORD)
        ' Unequal ramps, 1000 up and 2000 down.
        Bus.Poke(m, &HFF6E, 2000, C_NBMap.E_ObjSize.ND_WORD)
        Dim p As ParamRampe = Show(New ParamRampe(dic, m))
        Assert.True(p.CB_Active.Checked)
        Assert.Equal(1000, p.TB_Rampe_plus.Value)
        ' Symmetry copies the up ramp to FF6E, so it reads 1000 afterwards.
        p.BN_Symetry.PerformClick()
        Bus.Cycle(p, m)
        Assert.Equal(1000, Bus.Peek(m, &HFF6E, C_NBMap.E_ObjSize.ND_WORD))
        ' The click clears the box; the page then writes &H7FFF to FF6C and disables the ramp
        ' group.
        Bus.Raise(p.CB_Active, "OnClick")
        Bus.Cycle(p, m)
        Assert.Equal(&H7FFF, Bus.Peek(m, &HFF6C, C_NBMap.E_ObjSize.ND_WORD))
        Assert.False(p.CB_Active.Checked)
        Assert.False(p.GB_Ramps.Enabled)
    End Sub

    <Fact>
    Public Sub CurrentController_GainsFromTheEEPROMAndWrittenBack()
        Bus.WriteEeprom(m, 12, 0)
        Bus.WriteEeprom(m, 65, &H10)
        Bus.WriteEeprom(m, 66, 5)
        Bus.WriteEeprom(m, 67, 0)
        Dim p As ParamStromregler = Show(New ParamStromregler(dic, m))
        ' The gains come from the EEPROM over several ticks, hence the 30 cycles.
        Bus.Cycle(p, m, 30)
        Assert.Equal("0x0010", p.LB_iKp.Text)
        Assert.Equal("0x0005", p.LB_iKi.Text)
        p.TB_iKp.Value = &H20
        ' Value is set and OnScroll raised, as a user's drag does both.
        Bus.Raise(p.TB_iKp, "OnScroll")
        p.BN_WriteToEEP.PerformClick()
        Bus.Cycle(p, m, 30)
        ' EEPROM byte 65 is read back through the handshake, address to FD88 and &H81 to FD8A, and
        ' the test expects the written &H20 at FD88 afterwards.
        Bus.Poke(m, &HFD88, 65)
        Bus.Poke(m, &HFD8A, &H81)
        Assert.Equal(&H20, Bus.Peek(m, &HFD88))
    End Sub

    <Fact>
    Public Sub CurrentController_PinsAKpAboveTheSlidersRange()
        Bus.WriteEeprom(m, 12, &H24)
        Bus.WriteEeprom(m, 65, &H10)
        Bus.WriteEeprom(m, 67, &H40)
        ' With these EEPROM bytes Kp shows as 0x0110, above the slider's range, so the slider is
        ' pinned at its maximum and marked yellow.
        Dim p As ParamStromregler = Show(New ParamStromregler(dic, m))
        Bus.Cycle(p, m, 30)
        Assert.Equal("0x0110", p.LB_iKp.Text)
        Assert.Equal(p.TB_iKp.Maximum, p.TB_iKp.Value)
        Assert.Equal(Color.Yellow, p.TB_iKp.BackColor)
    End Sub

    <Fact>
    Public Sub SpeedController_ShowsGainsAndMarksAZeroKp()
        ' FF70 = 64 shows as 50.0 %, and FF71 = 200 as ">100%".
        Bus.Poke(m, &HFF70, 64)
        Bus.Poke(m, &HFF71, 200)
        Dim p As ParamDrehzahlregler = Show(New ParamDrehzahlregler(dic, m))
        Assert.Equal((0.5).ToString("0.0%"), p.LB_nKp.Text)
        Assert.Equal(">100%", p.LB_nKi.Text)
        Bus.Poke(m, &HFF70, 0)
        Bus.Cycle(p, m)
        ' A zero Kp marks the slider red.
        Assert.Equal(Color.Red, p.TB_nKp.BackColor)
    End Sub

    <Fact>
    Public Sub PositionController_ActiveFlagIsBit6()
        ' FF62 = &H1 has bit 6 clear, so the box starts unchecked.
        Bus.Poke(m, &HFF62, &H1)
        Bus.Poke(m, &HFF72, 32)
        Dim p As ParamLageregler = Show(New ParamLageregler(dic, m))
        Assert.False(p.CB_LageReglerAktiv.Checked)
        Assert.Equal(32, p.TB_LKp.Value)
        Bus.Raise(p.CB_LageReglerAktiv, "OnClick")
        Bus.Cycle(p, m)
        ' The click sets bit 6: &H01 Or &H40 = &H41.
        Assert.Equal(&H41, Bus.Peek(m, &HFF62))
        Assert.True(p.CB_LageReglerAktiv.Checked)
    End Sub

    <Fact>
    Public Sub TestSpeed_DirectionAndLimit()
        ' FF62 = 3 shows the test speed as active.
        Bus.Poke(m, &HFF62, 3)
        Bus.Poke(m, &HFF68, 1000, C_NBMap.E_ObjSize.ND_WORD)
        Bus.Poke(m, &HFF08, 500, C_NBMap.E_ObjSize.ND_WORD)
        Dim p As ParamTestDrehzahl = Show(New ParamTestDrehzahl(dic, m))
        Assert.True(p.CB_Active.Checked)
        Assert.Equal(500, p.TB_SpeedInput.Value)
        Assert.True(p.RB_DirP.Checked)
        p.RB_DirN.PerformClick()
        Bus.Cycle(p, m)
        ' -500 as a 16-bit word: 65536 - 500 = 65036 = &HFE0C.
        Assert.Equal(&HFE0C, Bus.Peek(m, &HFF08, C_NBMap.E_ObjSize.ND_WORD))
        ' a set value above nMax is cut to it
        Bus.Poke(m, &HFF08, 3000, C_NBMap.E_ObjSize.ND_WORD)
        Bus.Cycle(p, m)
        ' 3000 is cut to the nMax of 1000 set at FF68.
        Assert.Equal(1000, Bus.Peek(m, &HFF08, C_NBMap.E_ObjSize.ND_WORD))
    End Sub

    <Fact>
    Public Sub ServerInfo_ShowsTheServersFigures()
        ' the GLOBAL_INFO table as MainWindow.ParamInit sets it up
        m.setMaxIndex(C_NBMap.E_MainIndex.GLOBAL_INFO, 10)
        For i As Integer = 0 To 9
            ' Ten words, FE00 to FE12, two bytes apart.
            m.setObj(C_NBMap.E_MainIndex.GLOBAL_INFO, i + 1, &HFE00 + 2 * i, C_NBMap.E_ObjSize.ND_WORD)
        Next
        Dim p As New ParamServerInfo(dic, m)
        p.ParamUpdate()
        ' Before any exchange, the table has no data and the page shows "--".
        Assert.Equal("--", p.L_NumOfDevice.Text)
        Assert.True(Bus.Exchange(m, C_NBMap.E_MainIndex.GLOBAL_INFO))
        p.ParamUpdate()
        Assert.Equal(Bus.Drives.ToString, p.L_NumOfDevice.Text)
        Assert.Equal("COM1", p.L_Schnittstelle.Text)
        Assert.Equal("OK", p.L_COMState.Text)
    End Sub

    <Fact>
    Public Sub EEPROM_WriteAndReadAByteAndRefuseAnInvalidAddress()
        Dim p As ParamEEProm = Show(New ParamEEProm(dic, m))
        p.TB_EEpromAddr.Text = "30"
        p.TB_EEpromData.Text = "A5"
        p.BN_Write.PerformClick()
        ' Eight cycles let the write go through.
        Bus.Cycle(p, m, 8)
        Assert.Equal("Write EEProm success", p.LB_Message.Text)
        ' The data field is cleared, so the read has to fill it.
        p.TB_EEpromData.Text = ""
        p.BN_Read.PerformClick()
        Bus.Cycle(p, m, 8)
        Assert.Equal("A5", p.TB_EEpromData.Text)
        p.TB_EEpromAddr.Text = "10"
        p.BN_Read.PerformClick()
        ' Address 10 is refused at once, with no cycle run.
        Assert.Equal("Read EEPROM fail, EEProm addr not valid!", p.LB_Message.Text)
        p.ParamDeactive()
    End Sub

    <Fact>
    Public Sub RAMEditor_AddressSizeAndValueInHexAndTextThatIsNotHexIgnored()
        Bus.Poke(m, &HFF6C, &H1234, C_NBMap.E_ObjSize.ND_WORD)
        Dim p As ParamRAMEditor = Show(New ParamRAMEditor(dic, m))
        Assert.Equal(1, p.VisibleAbUserLevel)
        p.TB_Address.Text = "FF6C"
        ' Enter commits the address, and size index 1 reads it as a word.
        Bus.Press(p.TB_Address, Keys.Enter)
        p.DUD_Size.SelectedIndex = 1
        Bus.Cycle(p, m)
        Assert.Equal("1234", p.TB_Value.Text)
        ' The name comes from the dictionary entry for FF6C.
        Assert.Equal("nRampe+", p.LB_Name.Text)
        p.TB_Value.Text = "0BCD"
        Bus.Press(p.TB_Value, Keys.Enter)
        Bus.Cycle(p, m)
        ' "0BCD" plus Enter writes &H0BCD to FF6C.
        Assert.Equal(&HBCD, Bus.Peek(m, &HFF6C, C_NBMap.E_ObjSize.ND_WORD))

        ' 32 bit from 80000000, then text that is not hex writes nothing
        p.TB_Address.Text = "FE80"
        Bus.Press(p.TB_Address, Keys.Enter)
        p.DUD_Size.SelectedIndex = 2
        p.TB_Value.Text = "A1B2C3D4"
        Bus.Press(p.TB_Value, Keys.Enter)
        Bus.Cycle(p, m)
        ' As a hex literal that fills 32 bits, &HA1B2C3D4 is a negative Integer in VB, the same
        ' bit pattern Peek returns.
        Assert.Equal(&HA1B2C3D4, Bus.Peek(m, &HFE80, C_NBMap.E_ObjSize.ND_LONG))
        p.TB_Value.Text = "XYZ"
        Bus.Press(p.TB_Value, Keys.Enter)
        p.TB_Address.Text = "ZZ"
        Bus.Press(p.TB_Address, Keys.Enter)
        Bus.Cycle(p, m)
        ' Neither the bad value nor the bad address wrote anything, and both fields show their
        ' last valid texts.
        Assert.Equal(&HA1B2C3D4, Bus.Peek(m, &HFE80, C_NBMap.E_ObjSize.ND_LONG))
        Assert.Equal("FE80", p.TB_Address.Text)
        Assert.Equal("A1B2C3D4", p.TB_Value.Text)
    End Sub

    <Fact>
    Public Sub Monitor_ShowsAndEditsThePickedRegisters()
        ' Monitor row 1 is preset to nKp in the registry before the page is built.
        Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg\ParamMonitor").SetValue("1", "nKp")
        Bus.Poke(m, &HFF70, 77)
        Dim p As ParamMonitor = Show(New ParamMonitor(dic, m))
        ' Rows are found by their control names, "1", "2" and so on.
        Dim tb As TextBox = p.Controls.OfType(Of TextBox)().First(Function(c) c.Name = "1")
        Assert.Equal("77", tb.Text)
        tb.Text = "12"
        Bus.Press(tb, Keys.Enter)
        Bus.Cycle(p, m)
        ' Enter in row 1 writes 12 to nKp at FF70.
        Assert.Equal(12, Bus.Peek(m, &HFF70))

        ' row 2 through the register dialog: filter, address view and search
        Bus.Answering(Sub(f)
                          ' Taking the first modal form as DialogRegister assumes the button's
                          ' click opens only that dialog.
                          Dim reg As DialogRegister = CType(f, DialogRegister)
                          reg.RB_Variable.PerformClick()
                          Bus.Raise(reg.CB_NachAddr, "OnClick")
                          reg.TB_Auswahl.Text = "FF0C"
                          reg.BN_Accept.PerformClick()
                      End Sub, Sub() Bus.Raise(p.Controls.OfType(Of Button)().First(Function(c) c.Name = "2"), "OnClick"))
        ' The accepted FF0C shows as n(ist) on row 2's button.
        Assert.Equal("n(ist)", p.Controls.OfType(Of Button)().First(Function(c) c.Name = "2").Text)
        Bus.Poke(m, &HFF0C, &HFFFE, C_NBMap.E_ObjSize.ND_WORD)
        Bus.Cycle(p, m)
        ' &HFFFE is read as a signed 16-bit value and shows as -2.
        Assert.Equal("-2", p.Controls.OfType(Of TextBox)().First(Function(c) c.Name = "2").Text)
    End Sub

    <Fact>
    Public Sub Scope_RecordsBothChannelsIntoItsWindow()
        Bus.Poke(m, &HFF0C, &H12)
        Bus.Poke(m, &HFF02, &H5)
        Dim p As ParamScope = ShowScope()
        p.CB_Kanal1.SelectedItem = "n(ist)"
        p.CB_Kanal2.SelectedItem = "m(soll)"
        ' Three seconds of main-timer ticks fill the scope window.
        Bus.Pump(3000)
        tim.Stop()
        ' The picks for n(ist) and m(soll) reach the drive as &HC at FF40 and &H2 at FF41.
        Assert.Equal(&HC, Bus.Peek(m, &HFF40))
        Assert.Equal(&H2, Bus.Peek(m, &HFF41))
        Dim ch1(), ch2() As Integer
        Dim w As WinScope = Application.OpenForms.OfType(Of WinScope)().Last()
        w.GetPlottedData(ch1, ch2)
        ' Each sampled point of both channels equals the value set above.
        Assert.All(ch1, Sub(v) Assert.Equal(&H12, v))
        Assert.All(ch2, Sub(v) Assert.Equal(&H5, v))

        ' preset 1 keeps the channels and the note
        p.TB_Note.Text = "n and m"
        ' Saves the channels and the note into the preset now chosen, 1.
        Bus.Raise(p.BN_Save, "OnClick")
        p.CB_Kanal1.SelectedItem = "ia(ist)"
        p.NUD_Setting.Value = 2
        ' Preset 2 holds no note.
        Assert.Equal("", p.TB_Note.Text)
        p.NUD_Setting.Value = 1
        Assert.Equal("n and m", p.TB_Note.Text)
        Bus.Raise(p.CB_AutoTrigger, "OnClick")
        ' Loading preset 1 puts n(ist) back on channel 1 in place of ia(ist), as FF40 shows &HC
        ' after the next ticks.
        Bus.Raise(p.BN_Load, "OnClick")
        Assert.True(p.CB_AutoTrigger.Checked)
        tim.Start()
        Bus.Pump(1500)
        tim.Stop()
        Assert.Equal(&HC, Bus.Peek(m, &HFF40))
        Assert.Equal(1, p.ParamDo(3))
        p.ParamDo(2)
        ' ParamDo(3) gives 1 at first and 2 after ParamDo(2).
        Assert.Equal(2, p.ParamDo(3))
        p.ParamDeactive()
    End Sub

    <Fact>
    Public Sub Scope_ARegisterChosenThroughTheDialogReachesTheChannel()
        Dim p As ParamScope = ShowScope()
        For Each bTake As Boolean In {True, False}
            Dim n As Integer = 0
            ' the record restarts while the dialog is open, and the list counts as dropped down
            ' while its pick is handled, as under Mono
            Bus.Answering(Sub(f)
                              n += 1
                              ' The dialog is answered only from the 15th answer-timer tick, about
                              ' 1.5 s at 100 ms, so the record restarts while it is open.
                              If n < 15 Then Exit Sub
                              Dim reg As DialogRegister = CType(f, DialogRegister)
                              If Not bTake Then reg.BN_Abort.PerformClick() : Exit Sub
                              reg.RB_Variable.PerformClick()
                              Bus.Raise(reg.CB_NachAddr, "OnClick")
                              reg.TB_Auswahl.Text = "FF01"
                              reg.BN_Accept.PerformClick()
                          End Sub, Sub()
                                       ' DroppedDown stays True while "..." is picked, so the pick
                                       ' is handled as though the list were open.
                                       p.CB_Kanal1.DroppedDown = True
                                       p.CB_Kanal1.SelectedItem = "..."
                                       p.CB_Kanal1.DroppedDown = False
                                   End Sub)
            Bus.Pump(1000)
            ' Both rounds end on mmax at FF01: the first accepts it, and the abort in the second
            ' leaves the earlier pick unchanged.
            Assert.Equal("mmax", p.CB_Kanal1.Text)
            Assert.Equal(1, Bus.Peek(m, &HFF40))
        Next
        tim.Stop()
        p.ParamDeactive()
    End Sub

    <Fact>
    Public Sub Scope_16BitCopyListsTheSampledValues()
        ' &H1234 is 4660 in decimal, the value the copied rows end with.
        Bus.Poke(m, &HFF0C, &H1234, C_NBMap.E_ObjSize.ND_WORD)
        Dim p As ParamScope = ShowScope()
        p.CB_Kanal1.SelectedItem = "n(ist)"
        ' The click switches the record to 16-bit data.
        Bus.Raise(p.CB_16Bit, "OnClick")
        Bus.Pump(3000)
        tim.Stop()
        p.Copy()
        Dim sRows() As String = Clipboard.GetText().Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Contains("16 Bits Data", sRows)
        ' The last 128 rows each end with a tab and 4660.
        Assert.All(sRows.Skip(sRows.Length - 128), Sub(r) Assert.EndsWith(vbTab & "4660", r))
        p.ParamDeactive()
    End Sub

    ''' <summary>
    ''' One timer per test instance; the Scope tests stop it before reading results.
    ''' </summary>
    Private ReadOnly tim As New System.Windows.Forms.Timer With {.Interval = 100}

    ' the Scope page on the main timer, as MainWindow shows it
    Private Function ShowScope() As ParamScope
        ' The page gets the same timer as the test and is run on its ticks, as on the main window.
        Dim p As New ParamScope(dic, m, tim)
        tim.Start()
        p.ParamActive()
        Return p
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes the map each test connected in its field initializer.
        m.close()
    End Sub
End Class
