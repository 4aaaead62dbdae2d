''' <summary>
''' Drives a device EEPROM through three byte-sized LOCAL map objects, used as address or read
''' result, data, and control byte, so the user can read or write one byte or copy RAM into EEPROM.
''' The button handlers only check the hex text boxes, pick an operation in m_PageState and reset
''' m_EEState to State1. ParamUpdate does all the register traffic later, one step per call: it
''' writes the operands, then a command byte, then polls a status bit until success or a retry
''' limit. Each outcome posts a message that MyTimer clears after 3000 ms. ParamActive must run
''' first so the LOCAL objects exist and both states start idle.
''' </summary>
Public Class ParamEEProm
    Inherits ND21Cfg.C_ParamPage
#Region "Datas"
    ''' <summary>
    ''' Step within the current operation; a single ParamUpdate call advances it by at most one
    ''' step.
    ''' </summary>
    Private Enum E_EEState
        State1
        State2
        State3
    End Enum
    ''' <summary>
    ''' Selects the operation ParamUpdate drives; NormalState is idle, with the Read and Write
    ''' buttons enabled.
    ''' </summary>
    Private Enum E_PageState
        NormalState
        WriteEEProm
        ReadEEProm
        CopyRamEEprom
    End Enum
    ''' <summary>
    ''' Snapshots of the three LOCAL objects, taken at the start of every ParamUpdate call while the
    ''' map is valid, so polling tests the value seen in that call.
    ''' </summary>
    Private m_iEEPromBuffa As Integer
    Private m_iEEPromBuffb As Integer
    Private m_iEEPromCont As Integer
    Private m_EEState As E_EEState = E_EEState.State1
    Private m_PageState As E_PageState = E_PageState.NormalState
    ''' <summary>
    ''' Address from TB_EEpromAddr, kept within 32 to 95 (&amp;H20 to &amp;H5F) by CheckTB_Addr.
    ''' </summary>
    Private m_iEE_Addr As Integer
    ''' <summary>
    ''' Holds the byte to write or the byte just read back; a rejected data box leaves -1 here.
    ''' </summary>
    Private m_iEE_Data As Integer
    Private m_iCntWait As Integer
#End Region
#Region "Methods"
    ''' <summary>
    ''' Hands the dictionary and map to C_ParamPage before the designer builds the controls that
    ''' later methods use.
    ''' </summary>
    Public Sub New(ByRef d As ND21Cfg.C_Dictionary, ByRef m As ND21Cfg.C_NBMap)
        MyBase.New(d, m)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
#End Region
#Region "Functions"
    ''' <summary>
    ''' Binds LOCAL indexes 1 to 3 to byte objects &HFD88, &HFD89 and &HFD8A. ParamUpdate relies on
    ''' this order: 1 holds the address or read result, 2 the data, 3 the control byte.
    ''' </summary>
    Public Overrides Sub ParamActive()

        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 3)

        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFD88, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFD89, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFD8A, C_NBMap.E_ObjSize.ND_BYTE)
        ' Clearing the boxes and forcing NormalState and State1 drops any operation left
        ' unfinished when the page was last active.
        TB_EEpromAddr.Text = String.Empty
        TB_EEpromData.Text = String.Empty
        LB_Message.Text = String.Empty
        m_PageState = E_PageState.NormalState
        m_EEState = E_EEState.State1
        ' Each MyTimer.Start then keeps a status message on screen for 3000 ms before MyTimer_Tick
        ' clears it.
        MyTimer.Interval = 3000
        MyBase.ParamActive()

    End Sub
    ''' <summary>
    ''' Advances the selected operation by one step per call. While the LOCAL map is invalid nothing
    ''' moves, so an operation pauses rather than fails, and the function returns True in every
    ''' case.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            ' Read data on map
            m_iEEPromBuffa = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iEEPromBuffb = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iEEPromCont = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            ' State machine to send EEProm commands
            Select Case m_PageState
                ' The buttons are re-enabled here and not in the handlers, so they come back on
                ' the first valid update after an operation ends.
                Case E_PageState.NormalState
                    BN_Read.Enabled = True
                    BN_Write.Enabled = True
                Case E_PageState.ReadEEProm
                    ' Both buttons stay disabled for the whole sequence, so neither can restart it
                    ' from State1 midway.
                    BN_Read.Enabled = False
                    BN_Write.Enabled = False
                    Select Case m_EEState
                        Case E_EEState.State1
                            ' The address is written one call before the command byte, so it is
                            ' already in place when &H81 reaches the control object.
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_iEE_Addr)
                            m_PageState = E_PageState.ReadEEProm
                            m_EEState = E_EEState.State2
                        Case E_EEState.State2
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &H81)
                            m_PageState = E_PageState.ReadEEProm
                            m_EEState = E_EEState.State3
                            ' The wait counter is zeroed when the command is written. State3 then
                            ' allows seven polls (counter 0 to 6) and reports failure on the
                            ' seventh if bit &H20 is still clear.
                            m_iCntWait = 0
                        Case E_EEState.State3
                            ' Bit &H20 of the control byte signals a completed read. The byte read
                            ' back then sits in the first buffer object.
                            If ((m_iEEPromCont And &H20) <> 0) Then
                                m_PageState = E_PageState.NormalState
                                m_EEState = E_EEState.State1
                                ' For example, reading address &H30 writes 48 to object 1 and &H81
                                ' to object 3. Once bit &H20 is set, object 1 is copied into
                                ' m_iEE_Data and shown in TB_EEpromData.
                                m_iEE_Data = m_iEEPromBuffa
                                LB_Message.ForeColor = Control.DefaultForeColor
                                LB_Message.Text = "Read EEProm success"
                                MyTimer.Start()
                                TB_EEpromData.Text = Dic.Int2Hex(8, m_iEE_Data)
                            ElseIf (m_iCntWait > 5) Then
                                m_PageState = E_PageState.NormalState
                                m_EEState = E_EEState.State1
                                LB_Message.ForeColor = Color.Red
                                LB_Message.Text = "Read EEProm Fail -> EEPromControl!"
                                MyTimer.Start()
                                ' The data box gets "??" so that an older value is not taken for
                                ' the result of this read.
                                TB_EEpromData.Text = "??"
                            Else
                                m_PageState = E_PageState.ReadEEProm
                                m_EEState = E_EEState.State3
                                m_iCntWait = m_iCntWait + 1
                            End If

                        Case Else
                    End Select
                Case E_PageState.WriteEEProm
                    BN_Read.Enabled = False
                    BN_Write.Enabled = False
                    Select Case m_EEState
                        Case E_EEState.State1
                            ' Address and data are both written in one step, and the &H82 write
                            ' command follows in the next call.
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_iEE_Addr)
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_iEE_Data)
                            m_PageState = E_PageState.WriteEEProm
                            m_EEState = E_EEState.State2
                        Case E_EEState.State2
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &H82)
                            m_PageState = E_PageState.WriteEEProm
                            m_EEState = E_EEState.State3
                            m_iCntWait = 0
                        Case E_EEState.State3
                            ' Write completion is bit &H10, not the bit &H20 used for reads.
                            If ((m_iEEPromCont And &H10) <> 0) Then
                                m_PageState = E_PageState.NormalState
                                m_EEState = E_EEState.State1
                                LB_Message.ForeColor = Control.DefaultForeColor
                                LB_Message.Text = "Write EEProm success"
                                MyTimer.Start()
                            ElseIf (m_iCntWait > 5) Then
                                m_PageState = E_PageState.NormalState
                                m_EEState = E_EEState.State1
                                LB_Message.ForeColor = Color.Red
                                LB_Message.Text = "Write EEProm Fail -> EEPromControl!"
                                MyTimer.Start()
                            Else
                                m_PageState = E_PageState.WriteEEProm
                                m_EEState = E_EEState.State3
                                m_iCntWait = m_iCntWait + 1
                            End If
                        Case Else
                    End Select
                Case E_PageState.CopyRamEEprom
                    BN_Read.Enabled = False
                    BN_Write.Enabled = False
                    Select Case m_EEState
                        Case E_EEState.State1
                            ' A copy has no operands, so the &H84 command goes out in the first
                            ' step.
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &H84)
                            m_PageState = E_PageState.CopyRamEEprom
                            m_EEState = E_EEState.State2
                        ' This step only zeroes the counter, which adds one update between the
                        ' command and the first poll.
                        Case E_EEState.State2
                            m_PageState = E_PageState.CopyRamEEprom
                            m_EEState = E_EEState.State3
                            m_iCntWait = 0
                        Case E_EEState.State3
                            ' Copy completion uses the same bit &H10 as a write.
                            If ((m_iEEPromCont And &H10) <> 0) Then
                                m_PageState = E_PageState.NormalState
                                m_EEState = E_EEState.State1
                                LB_Message.ForeColor = Control.DefaultForeColor
                                LB_Message.Text = "Copy RAM to EEProm success"
                                MyTimer.Start()
                            ElseIf (m_iCntWait > 5) Then
                                m_PageState = E_PageState.NormalState
                                m_EEState = E_EEState.State1
                                LB_Message.ForeColor = Color.Red
                                LB_Message.Text = "Copy RAM to EEProm Fail -> EEPromControl!"
                                MyTimer.Start()
                            Else
                                m_PageState = E_PageState.CopyRamEEprom
                                m_EEState = E_EEState.State3
                                m_iCntWait = m_iCntWait + 1
                            End If
                        Case Else
                    End Select
                Case Else
            End Select
        End If
        Return True
    End Function

    ''' <summary>
    ''' Reads the first two characters of the address box as hex and returns the address, or -1 if
    ''' parsing fails or the value is outside 32 to 95. For example, "2A7" is cut to "2A" = 42 and
    ''' accepted, "600" becomes "60" = 96 and is rejected, and an empty box makes CInt throw, giving
    ''' -1.
    ''' </summary>
    Private Function CheckTB_Addr() As Integer
        Dim straux As String = TB_EEpromAddr.Text
        Dim _iRegAddr As Integer
        Dim _iRetValue As Integer
        If (straux.Length > 2) Then
            straux = straux.Substring(0, 2)
        End If
        Try
            _iRegAddr = CInt("&h" & straux)
            If (_iRegAddr < 32 Or _iRegAddr > 95) Then
                _iRetValue = -1
            Else
                _iRetValue = _iRegAddr
            End If
        Catch Ex As Exception
            _iRetValue = -1
        End Try
        Return _iRetValue
    End Function

    ''' <summary>
    ''' Uses the same two-character hex parse with no range check, so two hex digits give at most
    ''' 255. For example, "1FF" is read as "1F" = 31.
    ''' </summary>
    Private Function CheckTB_Data() As Integer
        Dim straux As String = TB_EEpromData.Text
        Dim _iRetValue As Integer
        If (straux.Length > 2) Then
            straux = straux.Substring(0, 2)
        End If
        Try
            _iRetValue = CInt("&h" & straux)
        Catch Ex As Exception
            _iRetValue = -1
        End Try
        Return _iRetValue
    End Function

#End Region
#Region "Handlers"
    ''' <summary>
    ''' Only selects the read; ParamUpdate carries it out. A bad address shows an error and leaves
    ''' the page idle, and m_EEState is reset either way so the next operation starts at State1.
    ''' </summary>
    Private Sub BN_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Read.Click
        ' Clicks while the page is inactive change no state; only the focus moves.
        If (PageActiveFlag) Then
            m_iEE_Addr = CheckTB_Addr()
            If (m_iEE_Addr <> -1) Then
                m_PageState = E_PageState.ReadEEProm
            Else
                m_PageState = E_PageState.NormalState
                LB_Message.ForeColor = Color.Red
                LB_Message.Text = "Read EEPROM fail, EEProm addr not valid!"
                MyTimer.Start()
            End If
            m_EEState = E_EEState.State1
        End If
        GB_EEProm.Focus()
    End Sub

    ''' <summary>
    ''' Stops itself on the first tick, so each MyTimer.Start leads to exactly one clear of the
    ''' message.
    ''' </summary>
    Private Sub MyTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyTimer.Tick
        MyTimer.Stop()
        LB_Message.Text = String.Empty
        LB_Message.ForeColor = Control.DefaultForeColor
    End Sub

    Private Sub BN_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Write.Click
        If (PageActiveFlag) Then
            m_iEE_Addr = CheckTB_Addr()
            ' Both fields are overwritten even if one is invalid, so a rejected write also
            ' replaces the last read value in m_iEE_Data.
            m_iEE_Data = CheckTB_Data()
            m_EEState = E_EEState.State1
            If (m_iEE_Addr <> -1) And (m_iEE_Data <> -1) Then
                m_PageState = E_PageState.WriteEEProm
            Else
                m_PageState = E_PageState.NormalState
                LB_Message.ForeColor = Color.Red
                LB_Message.Text = "Write EEPROM fail, addr or data not valid!"
                MyTimer.Start()
            End If
        End If
        GB_EEProm.Focus()
    End Sub

    ''' <summary>
    ''' Has no inputs to check. This button is not among those ParamUpdate disables, so a click
    ''' during another operation restarts the sequence as a copy from State1.
    ''' </summary>
    Private Sub BN_CopyRamToEEP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_CopyRamToEEP.Click
        If (PageActiveFlag) Then
            m_EEState = E_EEState.State1
            m_PageState = E_PageState.CopyRamEEprom
        End If
        GB_EEProm.Focus()
    End Sub
#End Region


End Class
