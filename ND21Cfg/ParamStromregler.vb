''' <summary>
''' A settings page that reads two controller gains, iKp and iKi, from a device's EEPROM through a
''' mapped byte-register window, shows them on track bars, and writes changed values back.
''' ParamActive maps eight byte registers and starts a read. Each call to ParamUpdate then advances
''' a three-step handshake for one address: set the address (and data), send a command byte, then
''' poll the control register for a completion bit, restarting the whole sequence after a timeout.
''' When the read finishes, AfterReadEEPROM unpacks the version byte and three parameter bytes into
''' the gains, with a layout chosen by version bits. Moving a bar repacks the gain and pushes the
''' bytes to live registers, and the button copies them into the buffer and starts the EEPROM write
''' sequence.
''' </summary>
Public Class ParamStromregler
    Inherits C_ParamPage

    Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Selects what each ParamUpdate call does: show the gains, or take one step of an EEPROM write
    ''' or read.
    ''' </summary>
    Private Enum E_PageState
        NormalState
        WriteEEProm
        ReadEEProm
    End Enum
    ''' <summary>
    ''' Steps of a single EEPROM transfer: load address (and data), issue the command, poll for
    ''' completion.
    ''' </summary>
    Private Enum E_EEState
        State1
        State2
        State3
    End Enum
    ''' <summary>
    ''' EEPROM addresses, paired by index with m_iEE_Data. Reads start at index 1 and writes at
    ''' index 2, so index 0 is never transferred by either sequence.
    ''' </summary>
    Private m_iEE_Addr() As Integer = {0, 12, 65, 66, 67}
    ''' <summary>
    ''' Upper bound 4 gives five elements, one per address. Index 1 holds the version byte, and
    ''' indexes 2 to 4 hold the three parameter bytes unpacked by AfterReadEEPROM.
    ''' </summary>
    Private m_iEE_Data(4) As Integer
    Private m_PageState As E_PageState = E_PageState.NormalState
    Private m_iCntData As Integer
    ''' <summary>
    ''' Polls spent in State3 without the completion bit; reset to 0 each time State2 issues a
    ''' command.
    ''' </summary>
    Private m_iCntWait As Integer
    Private m_EEState As E_EEState = E_EEState.State1
    ''' <summary>
    ''' Copies of map slots 3, 1 and 2, refreshed at the top of every valid ParamUpdate before the
    ''' state machine looks at them.
    ''' </summary>
    Private m_iEEPromCont As Integer
    Private m_iEEPromBuf_MSB As Integer
    Private m_iEEPromBuf_LSB As Integer
    Private m_iEEVersion As Integer
    Private m_iMPR1 As Integer
    Private m_iMPR2 As Integer
    ''' <summary>
    ''' In the non-ND2204 layout, bits 7-6 carry iKp bits 9-8 and bits 5-4 carry iKi bits 9-8.
    ''' </summary>
    Private m_iMPR98 As Integer
    Private m_iIKp As Integer
    Private m_iIKi As Integer
    ''' <summary>
    ''' Set from version bits in AfterReadEEPROM. It selects the packing of the gains and caps the
    ''' iKi bar at 255.
    ''' </summary>
    Private m_bIsND2204 As Boolean = False

    Public Overrides Sub ParamActive()
        ' Slots 1-3 are the EEPROM address/MSB buffer, LSB and control registers used by the
        ' handshake. Slots 5-7 are the live parameter bytes. Slots 4 and 8 both map &HFF8C, so
        ' WriteEnable can write two values to it in turn.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 8)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFD88, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFD89, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFD8A, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF8C, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFF80, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HFF81, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &HFF82, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &HFF8C, C_NBMap.E_ObjSize.ND_BYTE)
        ' Starts a read so the bars show the device's stored values rather than stale ones.
        StartRefresh()
        Me.GB_CurrentControl.Focus()

        MyBase.ParamActive()
    End Sub
    Public Overrides Sub ParamDeactive()
        Me.BN_WriteToEEP.ForeColor = Me.BN_WriteToEEP.DefaultForeColor
        Me.GB_CurrentControl.Focus()

        MyBase.ParamDeactive()
    End Sub
    Public Overrides Function ParamUpdate() As Boolean
        ' While the map is invalid, only the labels change and the transfer state machine does not
        ' advance.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iEEPromBuf_MSB = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iEEPromBuf_LSB = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iEEPromCont = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            ' ND2204 keeps iKi in the single byte MPR2, so its bar is capped at 255 instead of the
            ' bar maximum. Yellow marks a value that was pulled back into range.
            If m_bIsND2204 Then
                If TB_iKi.Value < TB_iKi.Minimum Then
                    TB_iKi.Value = TB_iKi.Minimum
                    Me.TB_iKi.BackColor = Color.Yellow
                ElseIf TB_iKi.Value > 255 Then
                    TB_iKi.Value = 255
                    Me.TB_iKi.BackColor = Color.Yellow
                Else
                    Me.TB_iKi.BackColor = Me.TB_iKi.DefaultBackColor
                End If
            Else
                If TB_iKi.Value < TB_iKi.Minimum Then
                    TB_iKi.Value = TB_iKi.Minimum
                    Me.TB_iKi.BackColor = Color.Yellow
                ElseIf TB_iKi.Value > TB_iKi.Maximum Then
                    TB_iKi.Value = TB_iKi.Maximum
                    Me.TB_iKi.BackColor = Color.Yellow
                Else
                    Me.TB_iKi.BackColor = Me.TB_iKi.DefaultBackColor
                End If
            End If
            Select Case m_PageState
                Case E_PageState.NormalState
                    AllControlState(True)
                    '===================================================================================================
                    ' Set Label_iKp
                    Me.LB_iKp.Text = "0x" + Dic.Int2Hex(16, m_iIKp)
                    If m_iIKp < 0 Then
                        Me.TB_iKp.Value = Me.TB_iKp.Minimum
                        Me.TB_iKp.BackColor = Color.Yellow
                    ElseIf m_iIKp > Me.TB_iKp.Maximum Then
                        Me.TB_iKp.Value = Me.TB_iKp.Maximum
                        Me.TB_iKp.BackColor = Color.Yellow
                    Else
                        Me.TB_iKp.Value = m_iIKp
                        Me.TB_iKp.BackColor = Me.TB_iKp.DefaultBackColor
                    End If
                    '===================================================================================================
                    ' Set Label_iKi
                    Me.LB_iKi.Text = "0x" + Dic.Int2Hex(16, m_iIKi)
                    If m_iIKi < 0 Then
                        Me.TB_iKi.Value = TB_iKi.Minimum
                        Me.TB_iKi.BackColor = Color.Yellow
                    ElseIf m_iIKi > 1023 Then
                        Me.TB_iKi.Value = TB_iKi.Maximum
                        Me.TB_iKi.BackColor = Color.Yellow
                    Else
                        ' Values 17 to 1023 turn the bar red and leave its position unchanged.
                        ' Only 0 to 16 move the bar.
                        If m_iIKi > 16 Then
                            Me.TB_iKi.BackColor = Color.Red
                        Else
                            Me.TB_iKi.Value = m_iIKi
                            Me.TB_iKi.BackColor = Me.TB_iKi.DefaultBackColor
                        End If
                    End If

                Case E_PageState.ReadEEProm
                    ' During a transfer, the controls are disabled and the bars parked at minimum
                    ' so no scroll can change the bytes mid-sequence.
                    AllControlState(False)
                    Me.TB_iKi.Value = Me.TB_iKi.Minimum
                    Me.TB_iKp.Value = Me.TB_iKp.Minimum
                    Select Case m_EEState
                        Case E_EEState.State1
                            ' The address goes into slot 1. The next call sends read command &H81,
                            ' and the call after that starts polling.
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_iEE_Addr(m_iCntData))
                            m_EEState = E_EEState.State2
                        Case E_EEState.State2
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &H81)
                            m_EEState = E_EEState.State3
                            m_iCntWait = 0
                        Case E_EEState.State3
                            ' Control bit &H20 signals that the read is done. The byte is taken
                            ' from slot 1, the same register the address was written into.
                            If m_iEEPromCont And &H20 Then
                                m_EEState = E_EEState.State1
                                m_iEE_Data(m_iCntData) = m_iEEPromBuf_MSB
                                ' Index 4 is the last address, so the fifth completion ends the
                                ' read and unpacks the bytes.
                                If m_iCntData = m_iEE_Addr.Length - 1 Then
                                    m_iCntData = 0
                                    m_PageState = E_PageState.NormalState
                                    AfterReadEEPROM()
                                Else
                                    m_iCntData = m_iCntData + 1
                                End If
                            Else
                                ' The counter runs 0 to 5 over six waiting polls, and the seventh
                                ' poll without the bit restarts the read from index 1.
                                If m_iCntWait > 5 Then
                                    StartRefresh()
                                Else
                                    m_EEState = E_EEState.State3
                                    m_iCntWait = m_iCntWait + 1
                                End If

                            End If
                    End Select
                Case E_PageState.WriteEEProm
                    AllControlState(False)
                    Me.TB_iKi.Value = Me.TB_iKi.Minimum
                    Me.TB_iKp.Value = Me.TB_iKp.Minimum
                    Select Case m_EEState
                        Case E_EEState.State1
                            ' Address and data are loaded together. The next call sends write
                            ' command &H82.
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_iEE_Addr(m_iCntData))
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_iEE_Data(m_iCntData))
                            m_EEState = E_EEState.State2
                        Case E_EEState.State2
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &H82)
                            m_EEState = E_EEState.State3
                            m_iCntWait = 0
                        Case E_EEState.State3
                            ' Control bit &H10 signals that the write is complete.
                            If m_iEEPromCont And &H10 Then
                                m_EEState = E_EEState.State1
                                If m_iCntData = m_iEE_Addr.Length - 1 Then
                                    m_iCntData = 0
                                    m_PageState = E_PageState.NormalState
                                    AfterWriteEEPROM()
                                Else
                                    m_iCntData = m_iCntData + 1
                                End If
                            Else
                                ' On timeout the write restarts at index 2, so all three parameter
                                ' bytes are sent again.
                                If m_iCntWait > 5 Then
                                    StartWriteEEP()
                                Else
                                    m_EEState = E_EEState.State3
                                    m_iCntWait = m_iCntWait + 1
                                End If

                            End If
                    End Select
            End Select
        Else
            Me.LB_iKp.Text = "--"
            Me.LB_iKi.Text = "--"
        End If
        Return True
    End Function
    Private Sub AllControlState(ByVal bState As Boolean)
        BN_WriteToEEP.Enabled = bState
        TB_iKi.Enabled = bState
        TB_iKp.Enabled = bState
        LB_iKi.Enabled = bState
        LB_iKp.Enabled = bState
    End Sub
    Private Sub StartRefresh()
        ' Index 1 makes the version byte the first value read. Address 0 is skipped.
        m_iCntData = 1
        m_PageState = E_PageState.ReadEEProm
        m_EEState = E_EEState.State1
    End Sub
    Private Sub StartWriteEEP()
        ' Index 2 leaves the version byte unwritten, so only addresses 65 to 67 are sent.
        m_iCntData = 2
        m_PageState = E_PageState.WriteEEProm
        m_EEState = E_EEState.State1
    End Sub
    Private Sub AfterReadEEPROM()
        m_iEEVersion = m_iEE_Data(1)
        m_iMPR1 = m_iEE_Data(2)
        m_iMPR2 = m_iEE_Data(3)
        m_iMPR98 = m_iEE_Data(4)
        ' Version &H20 or &H23 matches, since bits 5, 3 and 2 must read 1, 0, 0. Version &H28 does
        ' not match.
        If ((&H2C And m_iEEVersion) = &H20) Then
            m_bIsND2204 = True
            m_iIKp = m_iMPR1 * 4
            m_iIKi = m_iMPR2
        Else
            m_bIsND2204 = False
            ' Example: MPR98 = &HF0, MPR1 = &H10 gives iKp = &HC0*4 + &H10 = 784. &H30*16 = &H300
            ' puts MPR98 bits 5-4 into iKi bits 9-8.
            m_iIKp = (&HC0 And m_iMPR98) * 4 + m_iMPR1
            m_iIKi = (&H30 And m_iMPR98) * 16 + m_iMPR2
        End If
    End Sub
    Private Sub AfterWriteEEPROM()
    End Sub
    Private Sub WriteEnable()
        ' \ binds tighter than And, so this takes version bits 3-2. For &H0C that is 3. For &H28
        ' it is 2, and bit &H20 is set, so no write follows.
        Dim iWriteLev As Integer = m_iEEVersion \ 4 And &H3
        If (m_iEEVersion And &H20) = 0 Then iWriteLev += 4
        ' A version with bit &H20 clear always reaches at least 4 here, so both values are
        ' written.
        If iWriteLev >= 3 Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, 31)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, 28)
        End If
    End Sub

    Private Sub TB_iKi_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TB_iKi.Scroll
        ' Scroll events while the page is inactive change nothing.
        If PageActiveFlag = False Then
        Else
            m_iIKi = Me.TB_iKi.Value
            Me.TB_iKi.BackColor = Me.TB_iKi.DefaultBackColor
            ' Example: iKi = 700 (&H2BC) puts &HBC in MPR2. Non-ND2204 adds &H200\16 = &H20 to
            ' MPR98 bits 5-4, the inverse of AfterReadEEPROM.
            m_iMPR2 = m_iIKi And &HFF
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, m_iMPR2)
            If m_bIsND2204 = False Then
                m_iMPR98 = ((m_iMPR98 And &HCF) Or ((m_iIKi And &H300) \ 16))
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, m_iMPR98)
            End If
            Me.BN_WriteToEEP.ForeColor = Color.Red
            WriteEnable()

        End If

    End Sub

    Private Sub TB_iKp_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TB_iKp.Scroll
        If PageActiveFlag = False Then
        Else
            m_iIKp = Me.TB_iKp.Value
            Me.TB_iKp.BackColor = Me.TB_iKp.DefaultBackColor
            If m_bIsND2204 Then
                ' This is the inverse of the *4 in AfterReadEEPROM, so the low two bits are
                ' dropped: 785 is stored as 196 and reads back as 784.
                m_iMPR1 = m_iIKp \ 4
            Else
                m_iMPR1 = m_iIKp
                ' iKp\4 moves bits 9-8 to bits 7-6. For example, 784 (&H310) gives &HC4, masked to
                ' &HC0.
                m_iMPR98 = ((m_iMPR98 And &H3F) Or ((m_iIKp \ 4) And &HC0))
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, m_iMPR98)
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, m_iMPR1)
            Me.BN_WriteToEEP.ForeColor = Color.Red
            WriteEnable()
        End If
    End Sub


    Private Sub BN_WriteToEEP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_WriteToEEP.Click
        If PageActiveFlag Then
            Me.BN_WriteToEEP.ForeColor = Me.BN_WriteToEEP.DefaultForeColor
            ' Index 1 is filled too, but StartWriteEEP begins at index 2, so the version byte is
            ' not written back.
            m_iEE_Data(1) = m_iEEVersion
            m_iEE_Data(2) = m_iMPR1
            m_iEE_Data(3) = m_iMPR2
            m_iEE_Data(4) = m_iMPR98

            StartWriteEEP()
            Me.GB_CurrentControl.Focus()
        End If
    End Sub

End Class
