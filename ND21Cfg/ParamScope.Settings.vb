' Event handlers and helpers for the scope settings page. Every handler returns at once unless
' PageActiveFlag is set, and many set ScopeState to Interrupted before passing the new value on,
' either to numbered entries 3 to 8 of the SCOPE map or to MyScope. Settings are saved to and
' loaded from a numbered registry slot under the current user, chosen by NUD_Setting. Loading sets
' page controls whose own change handlers then forward the time base, delay and divisions. When
' opened, the channel and trigger combo boxes drop listed registers that the dictionary cannot
' find, and ReadScopeData hands 64 sample values from the SCOPE_DATA map to MyScope.
Partial Public Class ParamScope
    Inherits C_ParamPage

    ' --- Control -----------------------------------------------------



    Public Structure T_TimeFakt
        ''' <summary>
        ''' iTimerVal is the number written to SCOPE entry 7 when the time base changes; m_TimeFakt
        ''' is indexed by the CB_ZeitBasis list position, so its order must match the combo items.
        ''' </summary>
        Public iTimerVal As Integer
        Public sText As String
        Public iAutoTime As Integer
        Public iTimeBase As Integer
        Public Sub New(ByVal timerVal As Integer, ByVal text As String, ByVal autoTime As Integer, ByVal timeBase As Integer)
            Me.iTimerVal = timerVal
            Me.sText = text
            Me.iAutoTime = autoTime
            Me.iTimeBase = timeBase
        End Sub
    End Structure

    Public Structure T_SignalChoose
        Public sRegisterName As String
        Public sDisplayText As String
        Public Sub New(ByVal registerName As String, ByVal displayText As String)
            Me.sRegisterName = registerName
            Me.sDisplayText = displayText
        End Sub
    End Structure

    ''' <summary>
    ''' INIT is -1, so REC_RUN, REC_STOP, HOLD and Interrupted take 0 to 3; user changes set
    ''' Interrupted and ReadScopeData sets REC_STOP.
    ''' </summary>
    Private Enum E_SC_STATE
        INIT = -1
        REC_RUN
        REC_STOP
        HOLD
        Interrupted
    End Enum

    Private Enum E_SC_UPDATE
        PARAM_UPDATE = 0
        PIC_UPDATE = 1
    End Enum

    Private Enum E_SEND_CMD
        NOT_SEND = -1
        PARAM_VAR = 0
        FIFO_VAR = 1
    End Enum

    Private Sub CB_Lupe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Lupe3.Click

        If PageActiveFlag = False Then Return

        ScopeState = E_SC_STATE.Interrupted

        SetChannel(CB_Trigger, 6, CB_Lupe3)

    End Sub

    ' Hier wird eine beim Aendern der Zeitbasis ein Datenwert in die MAP gesetzt.
    Private Sub CB_ZeitBasis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_ZeitBasis.SelectedIndexChanged
        If PageActiveFlag = False Then Return
        ScopeState = E_SC_STATE.Interrupted

        ' Picks the entry by list position, not by text, so adding a time base item needs a
        ' matching m_TimeFakt entry at the same index.
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 7, m_TimeFakt(CB_ZeitBasis.SelectedIndex).iTimerVal)

    End Sub

    Private Sub BN_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Save.Click

        If PageActiveFlag = False Then Return

        ' Saves into the slot numbered by NUD_Setting; BN_Load_Click reads from the same slot.
        WriteRegistry(NUD_Setting.Value)

    End Sub

    Private Sub CB_Hold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Hold.Click

        If PageActiveFlag = False Then Return

        ScopeState = E_SC_STATE.Interrupted

        m_bScHold = CB_Hold.Checked

        MyScope.Hold(m_bScHold)

    End Sub

    Private Sub CB_AutoTrigger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_AutoTrigger.Click

        If PageActiveFlag = False Then Return

        ScopeState = E_SC_STATE.Interrupted

        m_bScAutoTrigger = CB_AutoTrigger.Checked

        MyScope.AutoTrigger(m_bScAutoTrigger)

    End Sub

    Private Sub BN_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Load.Click

        If PageActiveFlag = False Then Return

        ScopeState = E_SC_STATE.Interrupted

        ' Laden von Werten aus Registry wird als Aenderung am Ozilloskop gewertet
        ' Somit muss beim Schreiben des Schreibregisters 3 
        m_iScope_Status = m_iScope_Status Or &H80
        ' Or keeps every other status bit and only adds &H80, so repeated loads leave the value
        ' unchanged after the first.
        Map.setData(C_NBMap.E_MainIndex.SCOPE, 3, m_iScope_Status)

        ReadRegistry(NUD_Setting.Value)

    End Sub


    Private Sub RB_SlopeTrgPos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_SlopeTrgPos.Click

        If PageActiveFlag = False Then Return

        ' With auto trigger on, a slope change does not interrupt the scope; the slope is only
        ' stored in m_bTriggerSlope, which WriteRegistry saves as Bit4Status.
        If CB_AutoTrigger.Checked = False Then
            ScopeState = E_SC_STATE.Interrupted
        End If
        m_bTriggerSlope = True

    End Sub

    Private Sub RB_SlopeTrgNeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_SlopeTrgNeg.Click

        If PageActiveFlag = False Then Return

        If CB_AutoTrigger.Checked = False Then
            ScopeState = E_SC_STATE.Interrupted
        End If
        m_bTriggerSlope = False
    End Sub

    Private Sub TB_TriggerLevel_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_TriggerLevel.Enter

        If PageActiveFlag = False Then Return

        ' m_bLevelModify marks that the user is editing the level text; it is cleared on Enter,
        ' Escape or Leave and set again by any other key.
        m_bLevelModify = True

    End Sub

    Private Sub TB_TriggerLevel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TB_TriggerLevel.MouseDown

        If PageActiveFlag = False Then Return

        m_bLevelModify = True

    End Sub

    Private Sub TB_TriggerLevel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_TriggerLevel.KeyDown

        If PageActiveFlag = False Then Return

        ' Enter and Escape both end editing, but only Enter converts and sends the level; Escape
        ' just drops focus handling and clears the flag.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Escape Then
            If e.KeyData = Keys.Enter Then
                Try
                    Dim iLevel As Integer
                    ' The text is parsed according to the data type of the register chosen as
                    ' trigger; a type not listed leaves iLevel at 0, so &H80 is sent.
                    Select Case Dic.RegisterByName(CB_Trigger.Text, C_Dictionary.E_AccessLevel.REG_PRIVATE).Type
                        Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32
                            iLevel = Dic.Hex2Int(8, TB_TriggerLevel.Text, 2)
                        Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                            iLevel = Dic.Bin2Int(8, TB_TriggerLevel.Text)
                        Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE16
                            iLevel = Dic.Degree2Int(8, TB_TriggerLevel.Text)
                        Case C_Dictionary.E_DataType.DEGREE12
                            iLevel = Dic.Degree2Int(8, TB_TriggerLevel.Text)
                            ' A 12-bit degree value is scaled to 8 bits by dividing by 16 and
                            ' rounding on assignment, so 48 becomes 3.
                            iLevel = iLevel / 16
                        Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
                            iLevel = TB_TriggerLevel.Text
                    End Select
                    ' Only the low byte is kept, then bit 7 is flipped: a result of 300 (&H12C)
                    ' becomes &H2C and is sent as &HAC, while &H90 would be sent as &H10.
                    iLevel = &HFF And iLevel
                    Map.setData(C_NBMap.E_MainIndex.SCOPE, 8, &H80 Xor iLevel)

                Catch ex As Exception

                End Try
            End If

            Me.Select(True, True)

            m_bLevelModify = False
        Else
            m_bLevelModify = True
        End If

    End Sub

    Private Sub TB_TriggerLevel_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_TriggerLevel.Leave

        If PageActiveFlag = False Then Return

        m_bLevelModify = False

    End Sub

    Private Sub NUD_TrigDelay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_TrigDelay.ValueChanged


        If PageActiveFlag = False Then Return

        ScopeState = E_SC_STATE.Interrupted

        MyScope.SetDelay(NUD_TrigDelay.Value)

    End Sub

    Private Sub NUD_Setting_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_Setting.ValueChanged

        If PageActiveFlag = False Then Return

        Dim objRegistryKey2 As Microsoft.Win32.RegistryKey

        Try

            ' CreateSubKey opens the slot or creates it empty, so choosing a new number shows an
            ' empty note instead of failing.
            objRegistryKey2 = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg\Scope\" + NUD_Setting.Value.ToString("0"))

            TB_Note.Text = objRegistryKey2.GetValue("Notes", String.Empty)

        Catch ex As Exception
            Map.logPrintf("ParamOzilloskop: Unable to open Registrykey! ")
        End Try

        ' The key is closed whether or not reading succeeded.
        If Not objRegistryKey2 Is Nothing Then objRegistryKey2.Close()

    End Sub

    Private Sub CB_Kanal1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Kanal1.DropDown

        If PageActiveFlag = False Then Return

        Dim iPos, index, iStart As Integer
        Dim sItem As String
        Dim sReg As String

        ' Keeps the text shown before the list opens, so it can be restored if pruning removes it.
        m_sOldSelection = CB_Kanal1.Text

        iPos = CB_Kanal1.Items.Count - 1
        ' Only items after the "..." marker are checked; if there is no marker, IndexOf gives -1
        ' and the scan starts at item 0.
        iStart = CB_Kanal1.Items.IndexOf("...") + 1
        index = 0

        While iPos >= iStart
            sItem = CB_Kanal1.Items.Item(index + iStart)
            sReg = Dic.RegisterByName(sItem, C_Dictionary.E_AccessLevel.REG_PRIVATE).Name
            ' After a removal the indices shift, so the scan restarts at the first item after the
            ' marker. With items A, "...", X, Y: if X is removed, the list becomes A, "...", Y and
            ' Y is checked next at index 0.
            If sReg = "---" Then ' Wenn Retrun von Func, wenn Register nicht vorhanden
                CB_Kanal1.Items.Remove(sItem)
                iPos = CB_Kanal1.Items.Count - 1
                iStart = CB_Kanal1.Items.IndexOf("...") + 1
                index = 0
                If iPos < iStart Then Return
            Else
                index += 1
                ' Ends once the position after the last item is reached, so every remaining entry
                ' has been checked once.
                If (index + iStart) > iPos Then Return
            End If
        End While

    End Sub

    Private Sub CB_Kanal2_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Kanal2.DropDown

        If PageActiveFlag = False Then Return

        Dim iPos, index, iStart As Integer
        Dim sItem As String
        Dim sReg As String

        m_sOldSelection = CB_Kanal2.Text

        iPos = CB_Kanal2.Items.Count - 1
        ' Same pruning as CB_Kanal1_DropDown, applied to the second channel list.
        iStart = CB_Kanal2.Items.IndexOf("...") + 1
        index = 0
        While iPos >= iStart
            sItem = CB_Kanal2.Items.Item(index + iStart)
            sReg = Dic.RegisterByName(sItem, C_Dictionary.E_AccessLevel.REG_PRIVATE).Name
            If sReg = "---" Then ' Wenn Retrun von Func, wenn Register nicht vorhanden
                CB_Kanal2.Items.Remove(sItem)
                iPos = CB_Kanal2.Items.Count - 1
                iStart = CB_Kanal2.Items.IndexOf("...") + 1
                index = 0
                If iPos < iStart Then Return
            Else
                index += 1
                If (index + iStart) > iPos Then Return
            End If
        End While

    End Sub

    Private Sub CB_Trigger_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Trigger.DropDown

        If PageActiveFlag = False Then Return

        Dim iPos, index, iStart As Integer
        Dim sItem As String
        Dim sReg As String

        m_sOldSelection = CB_Trigger.Text

        iPos = CB_Trigger.Items.Count - 1
        ' Same pruning as CB_Kanal1_DropDown, applied to the trigger list.
        iStart = CB_Trigger.Items.IndexOf("...") + 1
        index = 0

        While iPos >= iStart
            sItem = CB_Trigger.Items.Item(index + iStart)
            sReg = Dic.RegisterByName(sItem, C_Dictionary.E_AccessLevel.REG_PRIVATE).Name
            If sReg = "---" Then ' Wenn Retrun von Func, wenn Register nicht vorhanden
                CB_Trigger.Items.Remove(sItem)
                iPos = CB_Trigger.Items.Count - 1
                iStart = CB_Trigger.Items.IndexOf("...") + 1
                index = 0
                If iPos < iStart Then Return
            Else
                index += 1
                If (index + iStart) > iPos Then Return
            End If
        End While

    End Sub

    Private Sub CB_IncDiv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_IncDiv.SelectedIndexChanged

        If PageActiveFlag = False Then Return

        MyScope.SetIncPerDiv(CB_IncDiv.Text)

        ' Moves focus off the combo box into its group box once the new division is sent.
        GB_IncDiv.Focus()

    End Sub


    Private Sub ReadRegistry(ByVal index As Integer)
        Dim objRegistryKey As Microsoft.Win32.RegistryKey

        Try
            objRegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg\Scope\" + index.ToString)

            ' Absent values fall back to the given defaults; channel and trigger selections go
            ' straight to SCOPE entries 4 to 6.
            Map.setData(C_NBMap.E_MainIndex.SCOPE, 4, objRegistryKey.GetValue("Channel1", &HFF08))
            Map.setData(C_NBMap.E_MainIndex.SCOPE, 5, objRegistryKey.GetValue("Channel2", &HFF0C))
            Map.setData(C_NBMap.E_MainIndex.SCOPE, 6, objRegistryKey.GetValue("TriggerCh", &HFF08))
            ' Setting the item raises CB_ZeitBasis_SelectedIndexChanged, which writes the timer
            ' value to entry 7 while the page is active.
            CB_ZeitBasis.SelectedItem = objRegistryKey.GetValue("TimeBase", "100 ms")

            ' The stored level gets the same &H80 Xor as a level typed in TB_TriggerLevel_KeyDown
            ' before it reaches entry 8.
            Map.setData(C_NBMap.E_MainIndex.SCOPE, 8, &H80 Xor objRegistryKey.GetValue("TrgLevel", 0))
            If CBool(objRegistryKey.GetValue("Bit4Status", True)) Then
                RB_SlopeTrgPos.Checked = True
                m_bTriggerSlope = True
            Else
                RB_SlopeTrgNeg.Checked = True
                m_bTriggerSlope = False
            End If
            ' Setting the value raises NUD_TrigDelay_ValueChanged, which passes the delay to
            ' MyScope when the value differs.
            NUD_TrigDelay.Value = objRegistryKey.GetValue("TrgDelay", 0)
            ' Booleans saved by WriteRegistry come back as text such as "True", so CBool turns
            ' them into flags again.
            m_bScAutoTrigger = CBool(objRegistryKey.GetValue("AutoTrigger", "False"))
            m_bScHold = CBool(objRegistryKey.GetValue("Hold", "False"))
            ' The boxes and the scope follow at once, not only at the next update, so that a
            ' save before it keeps the loaded state.
            CB_AutoTrigger.Checked = m_bScAutoTrigger
            MyScope.AutoTrigger(m_bScAutoTrigger)
            CB_Hold.Checked = m_bScHold
            MyScope.Hold(m_bScHold)
            CB_IncDiv.SelectedItem = objRegistryKey.GetValue("IncPerDiv", "32")

            CB_16Bit.Checked = objRegistryKey.GetValue("16BitMode", "False")

            ' In 16-bit mode the second channel group is disabled and Lupe2 is forced on with
            ' Lupe1 off before MyScope is switched.
            If CB_16Bit.Checked = True Then
                CB_Lupe2.Checked = True
                CB_Lupe1.Checked = False
                GB_Channel2.Enabled = False
                MyScope.To16BitMode(True)
            Else
                GB_Channel2.Enabled = True
                MyScope.To16BitMode(False)
            End If

        Catch ex As Exception
            Map.logPrintf("ParamOzilloskop: Unable to open Registrykey! ")
        End Try

        If Not objRegistryKey Is Nothing Then objRegistryKey.Close()

    End Sub


    Private Sub WriteRegistry(ByVal index As Integer)

        Dim objRegistryKey As Microsoft.Win32.RegistryKey

        Try
            objRegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg\Scope\" + index.ToString)

            ' Channel, trigger and level are saved from the m_ fields, while time base, delay,
            ' flags, notes and divisions are taken from the controls.
            objRegistryKey.SetValue("Channel1", m_iSignal1)
            objRegistryKey.SetValue("Channel2", m_iSignal2)
            objRegistryKey.SetValue("TriggerCh", m_iTrigger)
            objRegistryKey.SetValue("TimeBase", CB_ZeitBasis.Text)
            objRegistryKey.SetValue("TrgLevel", m_iLevel)
            objRegistryKey.SetValue("Bit4Status", m_bTriggerSlope)
            objRegistryKey.SetValue("TrgDelay", NUD_TrigDelay.Value)
            objRegistryKey.SetValue("AutoTrigger", CB_AutoTrigger.Checked)
            objRegistryKey.SetValue("Hold", CB_Hold.Checked)
            ' Notes are written here but read back only by NUD_Setting_ValueChanged, not by
            ' ReadRegistry.
            objRegistryKey.SetValue("Notes", TB_Note.Text)
            objRegistryKey.SetValue("IncPerDiv", CB_IncDiv.Text)
            objRegistryKey.SetValue("16BitMode", CB_16Bit.Checked)

        Catch ex As Exception
            Map.logPrintf("ParamOzilloskop: Unable to open Registrykey! ")
        End Try

        If Not objRegistryKey Is Nothing Then objRegistryKey.Close()

    End Sub


    Private Sub ReadScopeData()
        Dim iIndex As Integer
        ' Map entries 2 to 65 fill SCOPE_DATA(1) to SCOPE_DATA(64), one place lower; entry 1 is
        ' read separately below.
        For iIndex = 1 To 64
            SCOPE_DATA(iIndex) = Map.getData(C_NBMap.E_MainIndex.SCOPE_DATA, iIndex + 1)
        Next

        ' Only the low byte of entry 1 is passed to TransferScopeData along with the samples.
        iIndex = Map.getData(C_NBMap.E_MainIndex.SCOPE_DATA, 1) And &HFF

        ' No data is handed over while either channel list is open, since the dropdown handlers
        ' may be removing items at that moment; the state changes below still happen.
        If (CB_Kanal1.DroppedDown = False And CB_Kanal2.DroppedDown = False) Then
            MyScope.TransferScopeData(SCOPE_DATA, iIndex, Dic.RegisterByName(CB_Kanal1.Text, C_Dictionary.E_AccessLevel.REG_PRIVATE).Type, Dic.RegisterByName(CB_Kanal2.Text, C_Dictionary.E_AccessLevel.REG_PRIVATE).Type)
        End If

        ' After each read, the state becomes REC_STOP and update and send return to parameter
        ' mode.
        ScopeState = E_SC_STATE.REC_STOP
        ScopeUpdate = E_SC_UPDATE.PARAM_UPDATE
        ScopeSend = E_SEND_CMD.PARAM_VAR

    End Sub

End Class
