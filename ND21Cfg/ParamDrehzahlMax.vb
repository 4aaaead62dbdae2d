''' <summary>
''' A parameter page that registers two local map objects when activated, then on update reads a
''' word and a byte from them. Bit 0x80 of the byte picks an 8000 or 12000 limit and a factor from
''' Dic.DrehzahlFaktor. The word is clamped so that word times factor stays within the limit, then
''' shown on the trackbar and label. While the page is active, scrolling writes Value divided by
''' factor back to the map.
''' </summary>
Public Class ParamDrehzahlMax
    Inherits C_ParamPage

    ''' <summary>
    ''' The raw word from local index 1, where 65535 skips clamping and is not pushed to the
    ''' trackbar.
    ''' </summary>
    Private m_inMax As Integer
    Private m_iSwVersion2 As Integer

    ''' <summary>
    ''' A default of 1 lets the scroll handler divide before the first update sets the factor.
    ''' </summary>
    Private m_dSpeedFactor As Double = 1
    Private m_iMaxSpeed As Integer

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
    End Sub

    Public Overrides Sub ParamActive()

        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 2)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF68, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF63, C_NBMap.E_ObjSize.ND_BYTE)

        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then

            m_inMax = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)

            m_iSwVersion2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)

            Dim i_sp As Integer

            ' A clear bit 0x80 selects the 12000 limit and speed index 1, while a set bit selects
            ' 8000 and index 0.
            If (m_iSwVersion2 And &H80) = 0 Then
                'Ist ein 12.000 Drehzahler
                i_sp = 1
                m_dSpeedFactor = Dic.DrehzahlFaktor(1)
                m_iMaxSpeed = 12000
            Else
                i_sp = 0
                m_dSpeedFactor = Dic.DrehzahlFaktor(0)
                m_iMaxSpeed = 8000

            End If

            ' With the 12000 limit, ticks fall every 400 and a large change is 240.
            SetTrackBarVal(TB_MaxDrehzahl, 0, m_iMaxSpeed, m_iMaxSpeed \ 30, 1, m_iMaxSpeed \ 50)


            ' For example, with factor 2 and limit 8000, a raw 4500 gives 9000, so raw becomes
            ' 4000 and is written back.
            If m_inMax * m_dSpeedFactor > m_iMaxSpeed And m_inMax <> 65535 Then
                m_inMax = Math.Floor(m_iMaxSpeed / m_dSpeedFactor)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_inMax)
            End If

            If m_inMax <> 65535 Then
                TB_MaxDrehzahl.Value = m_inMax * m_dSpeedFactor
            End If

            LB_SpeedVal.Text = Dic.SpdDisplay(m_inMax, i_sp, 0, True).ToString("0")

        Else
            LB_SpeedVal.Text = "--"
        End If

        Return (True)
    End Function

    Private Sub SetTrackBarVal(ByRef TB_TrackBar As TrackBar, ByVal iMin As Integer, ByVal iMax As Integer, ByVal iTick As Integer, ByVal iSChange As Integer, ByVal iLChange As Integer)
        TB_TrackBar.Minimum = (iMin)
        TB_TrackBar.Maximum = (iMax)
        TB_TrackBar.TickFrequency = (iTick)
        TB_TrackBar.SmallChange = (iSChange)
        TB_TrackBar.LargeChange = (iLChange)
    End Sub

    Private Sub TB_MaxDrehzahl_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_MaxDrehzahl.Scroll
        If PageActiveFlag Then
            ' This reverses the display scaling by flooring Value/factor, so 8001 with factor 2
            ' stores 4000.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Math.Floor(TB_MaxDrehzahl.Value / m_dSpeedFactor))
        End If
    End Sub
End Class
