''' <summary>
''' A parameter page that registers four byte-sized local map objects, reads them on each update and
''' shows two current limits on two track bars and two labels. During updates, a small state machine
''' writes a value to the first object, then a control value to the second, then polls bit 0x20 of
''' the control byte, copying the buffer byte into the version field once it is set. That version's
''' bit 0 chooses how raw values are scaled for the labels. Moving a track bar writes its value back
''' to the map with the timer paused. Each timer tick while the page is active restarts the
''' sequence.
''' </summary>
Public Class ParamStromgrenzwerte
    Inherits C_ParamPage

    ''' <summary>
    ''' Steps of the read sequence run by ParamUpdate; DoNothing keeps it idle until something
    ''' resets it to EEState1.
    ''' </summary>
    Private Enum E_EEState
        EEState1 = 0
        EEState2 = 1
        EEState3 = 2
        DoNothing = 3
    End Enum
    Private m_iImax As Integer
    Private m_iIeff As Integer
    Private m_iEEPBuf As Integer
    Private m_iEEPControl As Integer
    Private m_EEState As E_EEState = E_EEState.EEState1
    ''' <summary>
    ''' Counts the updates spent polling in EEState3.
    ''' </summary>
    Private m_iWaitCnt As Integer
    Private m_iEEVersion As Integer

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Overrides Sub ParamActive()
        ' Indices 1 to 4 set here are the ones ParamUpdate and the scroll handlers read and write.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)

        'Obj 5104 - Systemparameter
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFD88, C_NBMap.E_ObjSize.ND_BYTE)                 'subobj 15: EEPBUF
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFD8A, C_NBMap.E_ObjSize.ND_BYTE)                 'subobj 17: EECONTROL 
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF67, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF66, C_NBMap.E_ObjSize.ND_BYTE)

        ' Resetting here makes the read sequence run again on every activation.
        m_EEState = E_EEState.EEState1
        MyTimer.Start()
        MyBase.ParamActive()
    End Sub

    Public Overrides Sub ParamDeactive()
        MyTimer.Stop()
        TB_Imax.BackColor = Control.DefaultBackColor
        TB_Ieff.BackColor = Control.DefaultBackColor
        MyBase.ParamDeactive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        ' With invalid data, both labels show "--", the track bars keep their old values, and the
        ' function still returns True.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then
            m_iEEPBuf = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iEEPControl = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iIeff = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iImax = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)

            Select Case m_EEState
                Case E_EEState.EEState1
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, &HC)
                    m_EEState = E_EEState.EEState2
                Case E_EEState.EEState2
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, &H81)
                    m_EEState = E_EEState.EEState3
                    m_iWaitCnt = 0
                Case E_EEState.EEState3 'Wait for answer by checking the EEDone flag
                    ' The control byte was read at the top of this same update. The counter starts
                    ' at 0, so six polls without the flag are retried and the seventh restarts the
                    ' whole sequence.
                    If (m_iEEPControl And &H20) Then
                        m_iEEVersion = m_iEEPBuf
                        m_EEState = E_EEState.DoNothing
                    Else
                        If (m_iWaitCnt <= 5) Then
                            m_iWaitCnt += 1
                            m_EEState = E_EEState.EEState3
                        Else
                            m_EEState = E_EEState.EEState1
                        End If
                    End If
                Case E_EEState.DoNothing
            End Select

            ' Imax is flagged when outside 6 to 116 or below Ieff; for example, Imax 50 with Ieff
            ' 60 turns red.
            If m_iImax < 6 Or m_iImax > 116 Then
                TB_Imax.BackColor = Color.Red
            Else
                If m_iImax < m_iIeff Then
                    TB_Imax.BackColor = Color.Red
                Else
                    TB_Imax.BackColor = Control.DefaultBackColor
                End If
            End If

            ' Values are clamped to the bar's range because TrackBar.Value rejects values outside
            ' Minimum..Maximum.
            If m_iImax > TB_Imax.Maximum Or m_iImax < TB_Imax.Minimum Then
                If m_iImax > TB_Imax.Maximum Then
                    TB_Imax.Value = TB_Imax.Maximum
                Else
                    TB_Imax.Value = TB_Imax.Minimum
                End If
            Else
                TB_Imax.Value = m_iImax
            End If

            If m_iIeff > TB_Ieff.Maximum Or m_iIeff < TB_Ieff.Minimum Then
                If m_iIeff > TB_Ieff.Maximum Then
                    TB_Ieff.Value = TB_Ieff.Maximum
                Else
                    TB_Ieff.Value = TB_Ieff.Minimum
                End If
            Else
                TB_Ieff.Value = m_iIeff
            End If

            ' Raw 58 gives 50*58/10/29 = 10.000 Aeff when bit 0 is set, and 5.000 Aeff otherwise.
            If (m_iEEVersion And &H1) Then
                LB_imax.Text = ((50 * m_iImax) / 10 / 29).ToString("0.000") & " Aeff"
                LB_ieff.Text = ((50 * m_iIeff) / 10 / 29).ToString("0.000") & " Aeff"
            Else
                LB_imax.Text = ((50 * m_iImax) / 10 / 29 / 2).ToString("0.000") & " Aeff"
                LB_ieff.Text = ((50 * m_iIeff) / 10 / 29 / 2).ToString("0.000") & " Aeff"
            End If
        Else
            LB_ieff.Text = "--"
            LB_imax.Text = "--"
        End If
        Return True
    End Function

    Private Sub TB_Ieff_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Ieff.Scroll
        ' Writes happen only while the page is active, and the timer is paused during the write.
        If PageActiveFlag = True Then
            MyTimer.Stop()
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, TB_Ieff.Value)
            MyTimer.Start()
        End If
    End Sub

    Private Sub TB_Imax_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Imax.Scroll
        If PageActiveFlag = True Then
            MyTimer.Stop()
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, TB_Imax.Value)
            MyTimer.Start()
        End If
    End Sub

    Private Sub MyTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyTimer.Tick
        ' Each tick while the page is active re-arms the read sequence, so the version is fetched
        ' again.
        If PageActiveFlag = True Then
            m_EEState = E_EEState.EEState1
        End If
    End Sub

End Class
