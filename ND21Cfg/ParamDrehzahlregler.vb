''' <summary>
''' Shows four one-byte controller parameters (filter, KD, KP, KI) on track bars with percentage
''' labels, and writes slider moves back into the local section of the map. ParamActive registers
''' the four objects at local indices 1 to 4 before calling the base activation. ParamUpdate reads
''' the same indices back, but only while the local section is valid. Each Scroll handler writes its
''' slider's value to the matching index. The index order (1 filter, 2 KD, 3 KP, 4 KI) must stay the
''' same in registration, reads and writes.
''' </summary>
Public Class ParamDrehzahlregler

    ''' <summary>
    ''' Raw byte values from the last valid read, one per local index.
    ''' </summary>
    Private m_inFilter, m_inKd, m_inKp, m_inKi As Integer


    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        InitializeComponent()

    End Sub

    Public Overrides Sub ParamActive()

        ' Sets four local entries to match the four objects registered below.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)

        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF79, C_NBMap.E_ObjSize.ND_BYTE) 'N_Filter
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF6B, C_NBMap.E_ObjSize.ND_BYTE) 'KD
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF70, C_NBMap.E_ObjSize.ND_BYTE) 'KP
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF71, C_NBMap.E_ObjSize.ND_BYTE) 'KI

        ' Runs after all four objects are registered.
        MyBase.ParamActive()

    End Sub

    Public Overrides Function ParamUpdate() As Boolean

        'Daten der Map aktualisieren
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_inFilter = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_inKd = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_inKp = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_inKi = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)

            'Ausgabe der Werte
            If m_inFilter <= 127 Then
                LB_nFilter.Text = (m_inFilter / 128).ToString("0.0%")
                TB_nFilter.Value = m_inFilter
                TB_nFilter.BackColor = Control.DefaultBackColor
            Else
                LB_nFilter.Text = ">100%"
                TB_nFilter.Value = TB_nFilter.Maximum
                TB_nFilter.BackColor = Drawing.Color.Yellow
            End If

            If m_inKd <= 127 Then
                LB_nKd.Text = (m_inKd / 128).ToString("0.0%")
                TB_nKd.Value = m_inKd
                TB_nKd.BackColor = Control.DefaultBackColor
            Else
                LB_nKd.Text = ">100%"
                TB_nKd.Value = TB_nKd.Maximum
                TB_nKd.BackColor = Drawing.Color.Yellow
            End If

            If m_inKp <= 127 Then
                LB_nKp.Text = (m_inKp / 128).ToString("0.0%")
                TB_nKp.Value = m_inKp
                ' KP 0 turns the slider red and KP 1 or 2 turns it yellow. Any other value keeps
                ' the default color.
                Select Case m_inKp
                    Case 0
                        TB_nKp.BackColor = Drawing.Color.Red
                    Case 1, 2
                        TB_nKp.BackColor = Drawing.Color.Yellow
                    Case Else
                        TB_nKp.BackColor = Control.DefaultBackColor
                End Select
            Else
                LB_nKp.Text = ">100%"
                TB_nKp.Value = TB_nKp.Maximum
                TB_nKp.BackColor = Drawing.Color.Yellow
            End If

            If m_inKi <= 127 Then
                LB_nKi.Text = (m_inKi / 128).ToString("0.0%")
                TB_nKi.Value = m_inKi
                TB_nKi.BackColor = Control.DefaultBackColor
            Else
                LB_nKi.Text = ">100%"
                TB_nKi.Value = TB_nKi.Maximum
                TB_nKi.BackColor = Drawing.Color.Yellow
            End If
        Else
            ' Only the labels are reset here, so the sliders keep their last position and color.
            LB_nFilter.Text = "--"
            LB_nKd.Text = "--"
            LB_nKp.Text = "--"
            LB_nKi.Text = "--"
        End If

        ' Returns True whether or not the map was valid.
        Return True

    End Function

    Private Sub TB_nFilter_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_nFilter.Scroll
        ' Writes nothing unless PageActiveFlag is set. The KD, KP and KI handlers below follow the
        ' same rule for indices 2 to 4.
        If PageActiveFlag Then Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, TB_nFilter.Value)
    End Sub

    Private Sub TB_nKd_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_nKd.Scroll
        If PageActiveFlag Then Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, TB_nKd.Value)
    End Sub

    Private Sub TB_nKp_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_nKp.Scroll
        If PageActiveFlag Then Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, TB_nKp.Value)
    End Sub

    Private Sub TB_nKi_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_nKi.Scroll
        If PageActiveFlag Then Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, TB_nKi.Value)
    End Sub

End Class
