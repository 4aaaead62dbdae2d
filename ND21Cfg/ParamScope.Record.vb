' Runs an oscilloscope parameter page that polls scope registers through Map, drives the MyScope
' window and lets the user pick channels, trigger, time base and level. MainTimerTick is the
' heartbeat: depending on ScopeUpdate it calls ParamUpdateScope or ReadScopeData, and depending on
' ScopeSend it requests either the SCOPE parameter block or the SCOPE_DATA sample block.
' ParamUpdateScope is a state machine over ScopeState that switches those two fields, so the next
' request is decided by the last status it saw. UI handlers only set ScopeState to Interrupted and
' write the new channel register; the following updates stop the recording and restart it with the
' new settings. Copy exports the plotted picture and a tab-separated table of the samples to the
' clipboard.
Partial Public Class ParamScope
    Inherits C_ParamPage

    ''' <summary>
    ''' Reads the notes saved for the current setting number from a per-user registry key, then
    ''' shows the scope window. The key name ends in NUD_Setting's value formatted as an integer, so
    ''' each setting keeps its own notes. CreateSubKey creates the key when it is missing, so a
    ''' fresh setting shows empty notes.
    ''' </summary>
    Public Overrides Sub ParamActive()
        MyBase.ParamActive()

        Dim hkReg As Microsoft.Win32.RegistryKey
        Try
            ' A failure here is only logged; the page still opens and the scope window is still
            ' shown below.
            hkReg = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg\Scope\" & NUD_Setting.Value.ToString("0"))
            TB_Note.Text = CType(hkReg.GetValue("Notes", String.Empty), String)
        Catch E As Exception
            Map.logPrintf("ParamOzilloskop: Unable to open Registrykey! ")
        End Try
        If Not hkReg Is Nothing Then hkReg.Close()

        OpenWinScope()
    End Sub

    ''' <summary>
    ''' Command 1 shows the scope window and 2 hides it, and each returns its own command number.
    ''' Command 3 reports visibility as 1 for shown and 2 for hidden. Any other command falls out of
    ''' the Select and returns the Integer default 0.
    ''' </summary>
    Public Overloads Overrides Function ParamDo(ByVal iCmd As Integer, Optional ByVal iParam As Integer = 0) As Integer
        Const ENABLE_SCOPE As Integer = 1
        Const DISABLE_SCOPE As Integer = 2
        Const ENABLE_CHECK As Integer = 3

        Select Case iCmd
            Case ENABLE_SCOPE
                OpenWinScope()
                Return 1
            Case DISABLE_SCOPE
                CloseWinScope()
                Return 2
            Case ENABLE_CHECK
                If IsOpenWinScope() Then
                    Return 1
                Else
                    Return 2
                End If
        End Select
    End Function

    ''' <summary>
    ''' Always reports success because the data refresh happens in MainTimerTick, not here.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        ' im MainTimer wird der Scope mit Daten gefüllt
        Return True
    End Function

    ''' <summary>
    ''' Places two formats on the clipboard at once, the scope's background bitmap and the text
    ''' table from ExportDataToString. A paste target picks whichever format it supports.
    ''' </summary>
    Public Overrides Function Copy() As Boolean

        Dim objData As New System.Windows.Forms.DataObject
        objData.SetData(System.Windows.Forms.DataFormats.Bitmap, True, MyScope.BackgroundImage)

        'get the SourceString and pass it to the Clipboard
        Dim strSource As String = ExportDataToString()
        objData.SetData(System.Windows.Forms.DataFormats.Text, True, strSource)

        ' Put the DataObject on Clipboard.
        System.Windows.Forms.Clipboard.SetDataObject(objData)

        Return True
    End Function

    ''' <summary>
    ''' Builds a header followed by 128 tab-separated rows, one per sample, with the time in
    ''' milliseconds in the first column. The per-sample time comes from the selected time base
    ''' entry.
    ''' </summary>
    Private Function ExportDataToString() As String
        Dim dataSourceString As String = String.Empty
        Dim TAB As String = vbTab
        Dim CR As String = vbCrLf

        Dim ipltData0 As Integer()
        Dim ipltData1 As Integer()
        Dim iCnt As Integer
        Dim eKanalTyp1 As C_Dictionary.E_DataType
        Dim eKanalTyp2 As C_Dictionary.E_DataType

        ' Fills both arrays from the scope. The loops below read indices 0 to 127 from them.
        MyScope.GetPlottedData(ipltData0, ipltData1)

        Dim iTimeBase As Double
        ' Only entries up to Length-2 are compared, the same range the combo box is filled from in
        ' Initialize. When no entry matches, the last compared index falls back to entry 0's
        ' iTimeBase.
        For iCnt = 0 To m_TimeFakt.Length - 2
            If String.Compare(CB_ZeitBasis.Text, m_TimeFakt(iCnt).sText) = 0 Then

                ' The timer value is scaled by 512/1000 to get milliseconds per sample. For
                ' example, iTimerVal 10 gives 5.12 ms, so row 3 is stamped 15.36.
                iTimeBase = (m_TimeFakt(iCnt).iTimerVal * 512) / 1000
                Exit For

            ElseIf iCnt = m_TimeFakt.Length - 2 Then

                iTimeBase = m_TimeFakt(0).iTimeBase

            End If
        Next

        ' The channel types choose how each column is headed and formatted. BIT types widen a
        ' channel to eight columns.
        eKanalTyp1 = Dic.RegisterByName(CB_Kanal1.Text, C_Dictionary.E_AccessLevel.REG_PRIVATE).Type
        eKanalTyp2 = Dic.RegisterByName(CB_Kanal2.Text, C_Dictionary.E_AccessLevel.REG_PRIVATE).Type

        dataSourceString &= "Evteza GmbH (c)" & CR
        dataSourceString &= "Recorded on:  " & Today.ToLongDateString() & "  " & TimeString & CR
        dataSourceString &= "Time Base :  " & CB_ZeitBasis.Text & CR
        dataSourceString &= "Ch1 (Type) :  " & CB_Kanal1.Text & "  (" & eKanalTyp1.ToString & ")" & CR
        dataSourceString &= "Ch2 (Type) :  " & CB_Kanal2.Text & "  (" & eKanalTyp2.ToString & ")" & CR
        dataSourceString &= CR

        ' In 16-bit mode only channel 1 is exported, because both scope channels then hold halves
        ' of the same register.
        If CB_16Bit.Checked Then
            dataSourceString &= "16 Bits Data" & CR
            dataSourceString &= "Time [ms] " & TAB & FeldTitle(CB_Kanal1.Text, eKanalTyp1) & CR

            For iCnt = 0 To 127
                ' WinScope puts the whole 16-bit sample into both channels; for example, 0x1234
                ' gives 4660.
                dataSourceString &= (iCnt * iTimeBase).ToString("0.00") & TAB & ValueToString(ipltData0(iCnt), eKanalTyp1) & CR
            Next
        Else
            dataSourceString &= "8 Bits Data" & CR
            ' FeldTitle and ValueToString expand BIT types to the same eight columns, so the
            ' header stays aligned with the data rows.
            dataSourceString &= "Time [ms] " & TAB & FeldTitle(CB_Kanal1.Text, eKanalTyp1) & TAB & FeldTitle(CB_Kanal2.Text, eKanalTyp2) & CR
            For iCnt = 0 To 127
                dataSourceString &= (iCnt * iTimeBase).ToString("0.00") & TAB & ValueToString(ipltData0(iCnt), eKanalTyp1) & TAB & ValueToString(ipltData1(iCnt), eKanalTyp2) & CR
            Next
        End If

        Return dataSourceString
    End Function

    ''' <summary>
    ''' Formats one sample for the export table. For BIT8 or BIT16, the low eight bits are written
    ''' as eight tab-separated 0/1 columns, bit 0 first. For the other listed types the value is
    ''' written as a plain integer.
    ''' </summary>
    Private Function ValueToString(ByVal iVal As Integer, ByVal DataType As C_Dictionary.E_DataType) As String
        Select Case DataType
            Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                Dim iCnt As Integer
                Dim sIndex As String = String.Empty
                Dim TAB As String = vbTab

                For iCnt = 0 To 7

                    ' 2 ^ iCnt is a Double that VB converts for the And, so this tests bit iCnt.
                    ' For example, iVal 5 yields 1,0,1,0,0,0,0,0.
                    If iVal And 2 ^ iCnt Then
                        sIndex &= "1"
                    Else
                        sIndex &= "0"
                    End If

                    If iCnt < 7 Then
                        sIndex &= TAB
                    End If

                Next

                Return sIndex


            Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16, C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32, C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.UNSIGNED8

                Return iVal.ToString("0")
        End Select

    End Function

    ''' <summary>
    ''' Produces the column header for one channel. It matches ValueToString, giving eight Name_Bit0
    ''' to Name_Bit7 headers for BIT types and the plain register name for the others.
    ''' </summary>
    Private Function FeldTitle(ByVal sName As String, ByVal DataType As C_Dictionary.E_DataType) As String
        Select Case DataType
            Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                Dim iCnt As Integer
                Dim sIndex As String = String.Empty
                Dim TAB As String = vbTab

                For iCnt = 0 To 7

                    sIndex &= sName & "_Bit" & iCnt.ToString("0")

                    If iCnt < 7 Then
                        sIndex &= TAB
                    End If

                Next

                Return sIndex


            Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16, C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32, C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.UNSIGNED8

                Return sName
        End Select
    End Function

    ''' <summary>
    ''' Polls the device each tick in two halves. It first consumes the data that arrived for the
    ''' block currently being watched, then requests the block chosen by ScopeSend. Data is only
    ''' read when Map reports the block as valid, so a tick that comes before the answer does
    ''' nothing.
    ''' </summary>
    Private Sub MainTimerTick(ByVal sender As Object, ByVal e As System.EventArgs)
        Const ACTIVE As Boolean = True

        ' Daten im MainTimer aktualisieren
        If ScopeUpdate = E_SC_UPDATE.PARAM_UPDATE And Map.isValid(C_NBMap.E_MainIndex.SCOPE) = ACTIVE Then
            ParamUpdateScope()
        ElseIf ScopeUpdate = E_SC_UPDATE.PIC_UPDATE And Map.isValid(C_NBMap.E_MainIndex.SCOPE_DATA) = ACTIVE Then
            ReadScopeData()
        End If

        Select Case ScopeSend
            Case E_SEND_CMD.PARAM_VAR
                ' The -1 arguments are passed together for every block request made here.
                Map.send(C_NBMap.E_MainIndex.SCOPE, -1, -1)

            Case E_SEND_CMD.FIFO_VAR
                Map.send(C_NBMap.E_MainIndex.SCOPE_DATA, -1, -1)

        End Select

    End Sub

    ''' <summary>
    ''' Copies the SCOPE block into member fields, advances the recording state and mirrors the
    ''' device settings onto the page controls. When recording has stopped, it writes the channel,
    ''' delay and status registers to start a new one.
    ''' </summary>
    Public Sub ParamUpdateScope()
        Const ACTIVE As Boolean = True

        m_iCnt = Map.getData(C_NBMap.E_MainIndex.SCOPE, 1)
        m_iDelay = Map.getData(C_NBMap.E_MainIndex.SCOPE, 2)
        m_iScope_Status = Map.getData(C_NBMap.E_MainIndex.SCOPE, 3)
        ' Map holds only the low byte of each signal address, so &HFF00 is ORed back in to rebuild
        ' the full register address. For example, &H34 becomes &HFF34, which GetSignalByAddr then
        ' looks up.
        m_iSignal1 = &HFF00 Or (Map.getData(C_NBMap.E_MainIndex.SCOPE, 4) And &HFF)
        m_iSignal2 = &HFF00 Or (Map.getData(C_NBMap.E_MainIndex.SCOPE, 5) And &HFF)
        m_iTrigger = &HFF00 Or (Map.getData(C_NBMap.E_MainIndex.SCOPE, 6) And &HFF)
        m_iTimer0 = Map.getData(C_NBMap.E_MainIndex.SCOPE, 7)
        m_iLevel = Map.getData(C_NBMap.E_MainIndex.SCOPE, 8)

        If (m_iSignal1 = 0 And m_iSignal2 = 0 And m_iTrigger = 0) Then
            Exit Sub
        End If

        ' Bit &H80 of the status marks a finished recording. INIT or REC_RUN then switch to
        ' REC_STOP and fetch the sample block with picture updates. Without that bit, they keep
        ' polling the parameter block.
        Select Case ScopeState
            Case E_SC_STATE.INIT
                If m_iScope_Status And &H80 Then
                    ScopeState = E_SC_STATE.REC_STOP
                    ScopeSend = E_SEND_CMD.FIFO_VAR
                    ScopeUpdate = E_SC_UPDATE.PIC_UPDATE
                Else
                    ScopeState = E_SC_STATE.REC_RUN
                    ScopeSend = E_SEND_CMD.PARAM_VAR
                    ScopeUpdate = E_SC_UPDATE.PARAM_UPDATE
                End If

            Case E_SC_STATE.REC_RUN
                If m_iScope_Status And &H80 Then
                    ScopeState = E_SC_STATE.REC_STOP
                    ScopeSend = E_SEND_CMD.FIFO_VAR
                    ScopeUpdate = E_SC_UPDATE.PIC_UPDATE
                Else
                    ScopeSend = E_SEND_CMD.PARAM_VAR
                    ScopeUpdate = E_SC_UPDATE.PARAM_UPDATE
                    MyScope.ResetTriggerMark()
                End If

            ' After a stop, hold or interruption, polling returns to the parameter block. The hold
            ' checkbox only moves the state to HOLD, which the restart block below never acts on,
            ' so recording stays frozen.
            Case E_SC_STATE.REC_STOP, E_SC_STATE.HOLD, E_SC_STATE.Interrupted
                ScopeSend = E_SEND_CMD.PARAM_VAR
                ScopeUpdate = E_SC_UPDATE.PARAM_UPDATE
                If m_bScHold Then
                    ScopeState = E_SC_STATE.HOLD
                End If
        End Select

        ' Controls whose drop-down list is open are not updated, so a periodic refresh does not
        ' overwrite the choice the user is making.
        If Not CB_Kanal1.DroppedDown Then
            ' Only channel 1 passes CB_16Bit, which lets GetSignalByAddr lock its byte checkbox
            ' while 16-bit mode is on.
            GetSignalByAddr(m_iSignal1, CB_Kanal1, CB_Lupe1, CB_16Bit)
            MyScope.SetSignal1Name(CB_Kanal1.Text)
        End If
        If Not CB_Kanal2.DroppedDown Then
            GetSignalByAddr(m_iSignal2, CB_Kanal2, CB_Lupe2)
            MyScope.SetSignal2Name(CB_Kanal2.Text)
        End If
        If Not CB_Trigger.DroppedDown Then
            GetSignalByAddr(m_iTrigger, CB_Trigger, CB_Lupe3)
        End If


        Dim iCnt As Integer
        If Not CB_ZeitBasis.DroppedDown Then
            ' Selects the time base entry whose timer value equals the device's. If none of the
            ' compared entries matches, both the combo box and the scope caption show "???".
            For iCnt = 0 To m_TimeFakt.Length - 2
                If m_TimeFakt(iCnt).iTimerVal = m_iTimer0 Then
                    CB_ZeitBasis.Text = m_TimeFakt(iCnt).sText
                    MyScope.SetTimeBaseDisplay(CB_ZeitBasis.Text)
                    Exit For

                ElseIf iCnt = m_TimeFakt.Length - 2 Then

                    CB_ZeitBasis.Text = "???"
                    MyScope.SetTimeBaseDisplay("???")

                End If
            Next
        End If

        ' The level is rebuilt from the device value unless the user is editing it. It is then
        ' formatted for the trigger register's type.
        If Not m_bLevelModify Then
            ' toogle level high
            m_iLevel = (128 Xor m_iLevel)

            Dim sLevel As String
            Select Case Dic.RegisterByName(CB_Trigger.Text, C_Dictionary.E_AccessLevel.REG_PRIVATE).Type
                Case C_Dictionary.E_DataType.HEX8, _
                    C_Dictionary.E_DataType.HEX16, _
                    C_Dictionary.E_DataType.HEX32
                    sLevel = Dic.Int2Hex(8, m_iLevel)

                Case C_Dictionary.E_DataType.BIT8, _
                    C_Dictionary.E_DataType.BIT16
                    sLevel = Dic.Int2Bin(8, m_iLevel)


                Case C_Dictionary.E_DataType.DEGREE8, _
                    C_Dictionary.E_DataType.DEGREE16
                    sLevel = Dic.Int2Degree(8, m_iLevel)

                Case C_Dictionary.E_DataType.DEGREE12
                    sLevel = Dic.Int2Degree(8, m_iLevel)
                    ' For DEGREE12 the text comes from the 8-bit value first and the stored level
                    ' is then scaled by 16. For example, 9 is shown as degrees of 9 and kept as
                    ' 144.
                    m_iLevel = m_iLevel * 16

                Case C_Dictionary.E_DataType.SIGNED8, _
                      C_Dictionary.E_DataType.SIGNED16
                    sLevel = Dic.Unsign2Sign(8, m_iLevel).ToString("0")

                Case C_Dictionary.E_DataType.UNSIGNED8, _
                    C_Dictionary.E_DataType.UNSIGNED16
                    sLevel = m_iLevel.ToString()

            End Select
            TB_TriggerLevel.Text = sLevel
        End If

        If m_bTriggerSlope Then
            RB_SlopeTrgPos.Checked = True
        Else
            RB_SlopeTrgNeg.Checked = True
        End If

        CB_AutoTrigger.Checked = m_bScAutoTrigger
        MyScope.AutoTrigger(CB_AutoTrigger.Checked)
        CB_Hold.Checked = m_bScHold
        MyScope.Hold(CB_Hold.Checked)

        ' initialize REC_RUN after REC_STOP
        If ScopeState = E_SC_STATE.REC_STOP And ScopeUpdate = E_SC_UPDATE.PARAM_UPDATE And ScopeSend = E_SEND_CMD.PARAM_VAR And MyScope.Visible = ACTIVE Then
            ScopeState = E_SC_STATE.INIT
            SetChannel(CB_Kanal1, 4, CB_Lupe1)
            SetChannel(CB_Kanal2, 5, CB_Lupe2)
            SetChannel(CB_Trigger, 6, CB_Lupe3)

            If m_bScAutoTrigger Then
                ' Auto trigger writes a delay of 0 and a count of 256, keeps the low five status
                ' bits and sets &H40. For example, status &H85 becomes &H45, or &H55 with a
                ' positive slope.
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 2, 0)
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 1, 256)
                m_iScope_Status = (m_iScope_Status And &H1F) Or &H40

                If m_bTriggerSlope Then
                    m_iScope_Status = m_iScope_Status Or &H10
                Else
                    m_iScope_Status = m_iScope_Status And &HFFFFFFEF
                End If

                Map.setData(C_NBMap.E_MainIndex.SCOPE, 3, m_iScope_Status)

            Else
                ' A negative delay goes into register 2 scaled by 46, and register 1 becomes 256
                ' plus the scaled delay. For example, -2 writes 92 and 164. For +3, register 2
                ' gets 0 and register 1 gets 394.
                If NUD_TrigDelay.Value < 0 Then
                    Map.setData(C_NBMap.E_MainIndex.SCOPE, 2, Convert.ToInt32(-NUD_TrigDelay.Value) * 46)

                Else
                    Map.setData(C_NBMap.E_MainIndex.SCOPE, 2, 0)
                End If
                Map.setData(C_NBMap.E_MainIndex.SCOPE, 1, 256 + Convert.ToInt32(NUD_TrigDelay.Value) * 46)

                ' Normal trigger mode sets &H20 instead of &H40. Bit &H10 carries the slope in
                ' both modes.
                m_iScope_Status = (m_iScope_Status And &H1F) Or &H20

                If m_bTriggerSlope Then
                    m_iScope_Status = m_iScope_Status Or &H10
                Else
                    m_iScope_Status = m_iScope_Status And &HFFFFFFEF
                End If

                Map.setData(C_NBMap.E_MainIndex.SCOPE, 3, m_iScope_Status)
            End If

        ElseIf ScopeState = E_SC_STATE.Interrupted And ScopeUpdate = E_SC_UPDATE.PARAM_UPDATE And ScopeSend = E_SEND_CMD.PARAM_VAR And MyScope.Visible = ACTIVE Then
            ScopeState = E_SC_STATE.REC_STOP
            m_iScope_Status = m_iScope_Status Or &H80
            Map.setData(C_NBMap.E_MainIndex.SCOPE, 3, m_iScope_Status)
        End If

        Dim iIncDiv As Integer

        Try
            ' When the selected item cannot be read as an Integer, the scale falls back to 32,
            ' which displays as 1 : 1.
            iIncDiv = CB_IncDiv.SelectedItem

        Catch e As Exception
            iIncDiv = 32
        End Try

        ' 32 is the reference. 64 shows "2 : 1" and 8 shows "1 : 4", with integer division
        ' truncating other values.
        If iIncDiv > 32 Then
            LB_VScale.Text = (iIncDiv \ 32).ToString("0") & " : 1"
        Else
            LB_VScale.Text = "1 : " & (32 \ iIncDiv).ToString("0")

        End If

    End Sub

    ''' <summary>
    ''' Registers the object layout Map uses for both blocks and fills the time base list. Indices 1
    ''' to 9 of SCOPE are the values ParamUpdateScope reads and writes; index 1 is a word and the
    ''' rest are bytes. SCOPE_DATA gets 65 indices: one byte object, then the sample objects.
    ''' </summary>
    Private Sub Initialize()


        Map.setMaxIndex(C_NBMap.E_MainIndex.SCOPE, 9)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 1, &HFF3A, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 2, &HFF3C, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 3, &HFF38, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 4, &HFF40, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 5, &HFF41, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 6, &HFF3E, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 7, &HFF39, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 8, &HFF3F, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.SCOPE, 9, &HFD8A, C_NBMap.E_ObjSize.ND_BYTE)

        Map.setMaxIndex(C_NBMap.E_MainIndex.SCOPE_DATA, 65)
        ' Variable #1 is written to refresh Scope data acquisition
        Map.setObj(C_NBMap.E_MainIndex.SCOPE_DATA, 1, &HFF3D, C_NBMap.E_ObjSize.ND_BYTE)
        For iCnt As Integer = 1 To 64
            ' 64 four-byte objects from &HFDA0 cover 256 bytes.
            Map.setObj(C_NBMap.E_MainIndex.SCOPE_DATA, iCnt + 1, &HFDA0 + (iCnt - 1) * 4, C_NBMap.E_ObjSize.ND_LONG)
        Next

        CB_ZeitBasis.Items.Clear()
        ' The last m_TimeFakt entry is left out, matching the ranges searched in
        ' ExportDataToString and ParamUpdateScope.
        For iCnt As Integer = 0 To m_TimeFakt.Length - 2
            CB_ZeitBasis.Items.Add(m_TimeFakt(iCnt).sText)
        Next

        ' Starts the vertical scale at 32, which ParamUpdateScope shows as 1 : 1.
        CB_IncDiv.SelectedItem = "32"
    End Sub

    Private Sub OpenWinScope()
        MyScope.Show()

    End Sub

    Private Sub CloseWinScope()
        MyScope.Hide()
    End Sub

    ''' <summary>
    ''' The scope window's visibility is both the answer to command 3 and one of the conditions for
    ''' restarting a recording.
    ''' </summary>
    Private Function IsOpenWinScope() As Boolean
        Return MyScope.Visible

    End Function

    ''' <summary>
    ''' Puts the register found at a device address into a channel combo box and sets the
    ''' byte-select checkbox from the address. For 16-bit registers, an odd address checks the box
    ''' and an even one clears it. For other sizes, the boxes are cleared and disabled. When
    ''' cbCheckBox2 is given and checked, the byte checkbox is locked.
    ''' </summary>
    Public Sub GetSignalByAddr(ByVal iAddr As Integer, ByRef cbComboBox As ComboBox, ByRef cbCheckBox As CheckBox, Optional ByRef cbCheckBox2 As CheckBox = Nothing)
        Const Active As Boolean = True

        Dim sText As String
        Dim regDef As C_Dictionary.RegisterDefinition

        regDef = Dic.RegisterByAddress(iAddr, C_Dictionary.E_AccessLevel.REG_PRIVATE, C_Dictionary.E_AccessType.READ_POSSIBLE)
        ' prevent NotFound readings
        If regDef.Name = "---" Then
            regDef = Dic.RegisterByAddress(iAddr - 1, C_Dictionary.E_AccessLevel.REG_PRIVATE, C_Dictionary.E_AccessType.READ_POSSIBLE)
        End If

        If regDef.RegSize = 16 Then

            If cbCheckBox2 IsNot Nothing Then
                cbCheckBox2.Enabled = True

                If cbCheckBox2.Checked = Active Then
                    cbCheckBox.Enabled = False
                Else
                    cbCheckBox.Enabled = True
                    If iAddr Mod 2 = 1 Then
                        cbCheckBox.Checked = True
                    Else
                        cbCheckBox.Checked = False
                    End If
                End If

            Else
                cbCheckBox.Enabled = True
                If iAddr Mod 2 = 1 Then
                    cbCheckBox.Checked = True
                Else
                    cbCheckBox.Checked = False
                End If

            End If

        Else
            cbCheckBox.Checked = False
            cbCheckBox.Enabled = False
            If cbCheckBox2 IsNot Nothing Then
                cbCheckBox2.Checked = False
                cbCheckBox2.Enabled = False
            End If

        End If

        sText = regDef.Name
        Select Case sText
            Case "---"
                ' An address that still resolves to no register shows the "Sollwert" entry. Any
                ' other name is added to the list first if needed, so selecting it always
                ' succeeds.
                cbComboBox.SelectedItem = "Sollwert"
            Case Else
                If Not cbComboBox.Items.Contains(sText) Then
                    cbComboBox.Items.Add(sText)
                End If
                cbComboBox.SelectedItem = sText
        End Select
    End Sub

    ''' <summary>
    ''' Writes the low byte of the chosen register's address into SCOPE index Channel, which is 4, 5
    ''' or 6. A checked byte checkbox on a 16-bit register selects address+1. For example,
    ''' &amp;HFF40 with the box checked writes &amp;H41.
    ''' </summary>
    Private Sub SetChannel(ByRef cbComboBox As ComboBox, ByVal Channel As Integer, ByRef cbCheckBox As CheckBox)
        Dim iDev As Integer
        Dim regDef As C_Dictionary.RegisterDefinition

        ' The "..." entry opens the register dialog. The box first goes back to the previous
        ' register, so a restart of the record while the dialog is open does not open it again;
        ' cancelling it leaves that register to be looked up below.
        If cbComboBox.SelectedItem = "..." Then
            cbComboBox.SelectedItem = m_sOldSelection
            If Dic.DiaReg.ShowDialog(m_sOldSelection) = Windows.Forms.DialogResult.OK Then
                Dim sText As String = Dic.DiaReg.Selection.Name
                Select Case sText
                    Case "---"
                        cbComboBox.SelectedItem = m_sOldSelection
                        Exit Sub
                    Case Else
                        regDef = Dic.RegisterByName(sText, C_Dictionary.E_AccessLevel.REG_PRIVATE)
                        ' A register picked in the dialog below &HFEFF ends the call, so the
                        ' channel register is not written.
                        If regDef.Adress < &HFEFF Then

                            Exit Sub
                        Else
                            If Not cbComboBox.Items.Contains(sText) Then
                                cbComboBox.Items.Add(sText)
                            End If
                            cbComboBox.SelectedItem = sText
                        End If
                End Select
            End If

        End If

        regDef = Dic.RegisterByName(cbComboBox.Text, C_Dictionary.E_AccessLevel.REG_PRIVATE)

        ' A name the dictionary does not know is removed from the list and the previous selection
        ' is restored.
        If regDef.Name = "---" Then
            cbComboBox.Items.Remove(cbComboBox.SelectedItem)
            cbComboBox.SelectedItem = m_sOldSelection

        Else
            If cbCheckBox.Checked And regDef.RegSize = 16 Then
                iDev = regDef.Adress + 1
            Else
                iDev = regDef.Adress
            End If
            Map.setData(C_NBMap.E_MainIndex.SCOPE, Channel, &HFF And iDev)

        End If

    End Sub

    ''' <summary>
    ''' Choosing a new channel 1 signal always leaves 16-bit mode and re-enables channel 2. Setting
    ''' Interrupted makes the following updates restart recording with the new channel.
    ''' </summary>
    Private Sub CB_Kanal1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Kanal1.SelectedIndexChanged
        ' Changes made while the page is inactive, such as refreshes from ParamUpdateScope, do not
        ' touch the device.
        If Not PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        SetChannel(CB_Kanal1, 4, CB_Lupe1)
        CB_16Bit.Checked = False
        GB_Channel2.Enabled = True
        MyScope.To16BitMode(False)

    End Sub

    Private Sub CB_Kanal2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Kanal2.SelectedIndexChanged
        If Not PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        SetChannel(CB_Kanal2, 5, CB_Lupe2)

    End Sub

    Private Sub CB_Trigger_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Trigger.SelectedIndexChanged
        If Not PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        SetChannel(CB_Trigger, 6, CB_Lupe3)

    End Sub


    ''' <summary>
    ''' Toggling the byte checkbox rewrites channel 1 so the other byte of the register is sampled.
    ''' </summary>
    Private Sub CB_Lupe1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Lupe1.Click
        If Not PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        SetChannel(CB_Kanal1, 4, CB_Lupe1)
    End Sub

    Private Sub CB_Lupe2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Lupe2.Click
        If Not PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        SetChannel(CB_Kanal2, 5, CB_Lupe2)
    End Sub

    Private Sub CB_16Bit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_16Bit.Click
        If Not PageActiveFlag Then Exit Sub

        ScopeState = E_SC_STATE.Interrupted
        ' Both scope channels are pointed at channel 1's register, with channel 2 set to one byte
        ' higher. Channel 2's group is disabled so it cannot be changed while this mode is on.
        If CB_16Bit.Checked Then

            ' Channel 1 samples the register's base address and channel 2 the address one higher,
            ' which WinScope joins into one 16-bit value.
            CB_Lupe2.Checked = True
            CB_Lupe1.Checked = False
            SetChannel(CB_Kanal1, 4, CB_Lupe1)
            ' CB_Kanal1 is passed for channel 5 on purpose, so that channel 2 samples the same
            ' register as channel 1.
            SetChannel(CB_Kanal1, 5, CB_Lupe2)
            GB_Channel2.Enabled = False
            MyScope.To16BitMode(True)

        Else

            GB_Channel2.Enabled = True
            MyScope.To16BitMode(False)
        End If
    End Sub
End Class
