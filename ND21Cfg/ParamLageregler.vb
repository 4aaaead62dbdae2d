' A settings page that binds three local entries (two byte values and one flag byte) at fixed
' addresses to two trackbars with percentage labels and a checkbox, and writes user changes back
' into the same map. ParamActive registers the entries before the base activation. ParamUpdate
' copies them into the controls when the map reports them valid. The scroll and click handlers
' write back only while PageActiveFlag is set.
Partial Public Class ParamLageregler

    Public Sub New(ByRef d As ND21Cfg.C_Dictionary, ByRef m As ND21Cfg.C_NBMap)
        MyBase.New(d, m)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    Private m_iLKp As Integer
    Private m_iLkd As Integer
    Private m_iSwVersion As Integer

    Public Overrides Sub ParamActive()

        ' Slots 1 to 3 are the indices read in ParamUpdate and written by the handlers, so all
        ' three places must use the same numbering.
        Me.Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 3)
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF72, C_NBMap.E_ObjSize.ND_BYTE)  ' LKp 
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF73, C_NBMap.E_ObjSize.ND_BYTE)  ' LKD 
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF62, C_NBMap.E_ObjSize.ND_FLAG)
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        If Me.Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then

            m_iLKp = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iLkd = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iSwVersion = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)


            ' Bit &H40 of the flag entry drives the checkbox, and the click handler sets or clears
            ' that same bit.
            If (m_iSwVersion And &H40) Then
                CB_LageReglerAktiv.Checked = True
            Else
                CB_LageReglerAktiv.Checked = False
            End If

            'Werte anzeigen
            If m_iLkd <= &H7F Then
                ' Raw values 0 to 127 are shown as a fraction of 128, so 64 gives "50.0%". Larger
                ' values pin the bar at its maximum and mark it yellow.
                TB_LKd.Value = m_iLkd
                LB_LKd.Text = (m_iLkd / 128).ToString("0.0%")
                TB_LKd.BackColor = System.Windows.Forms.Control.DefaultBackColor
            Else
                TB_LKd.Value = TB_LKd.Maximum
                LB_LKd.Text = ">100.0%"
                TB_LKd.BackColor = System.Drawing.Color.Yellow
            End If

            'Werte anzeigen
            If m_iLKp <= &H7F Then
                TB_LKp.Value = m_iLKp
                LB_LKp.Text = (m_iLKp / 128).ToString("0.0%")
                TB_LKp.BackColor = System.Windows.Forms.Control.DefaultBackColor
            Else
                TB_LKp.Value = TB_LKp.Maximum
                LB_LKp.Text = ">100.0%"
                TB_LKp.BackColor = System.Drawing.Color.Yellow
            End If
        Else
            ' An invalid map only blanks the labels, so the bars and the checkbox keep their last
            ' state.
            LB_LKp.Text = "--"
            LB_LKd.Text = "--"
        End If

        ' Success is returned whether or not the data was valid.
        Return True
    End Function

    Private Sub TB_LKd_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_LKd.Scroll
        If (Me.PageActiveFlag = True) Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, TB_LKd.Value)
        End If
    End Sub

    Private Sub TB_LKp_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_LKp.Scroll
        If (Me.PageActiveFlag = True) Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, TB_LKp.Value)
        End If
    End Sub

    Private Sub CB_LageReglerAktiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_LageReglerAktiv.Click
        If (Me.PageActiveFlag = True) Then
            If (CB_LageReglerAktiv.Checked = True) Then
                Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 3, &H40)
            Else
                Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 3, &H40)
            End If
        End If
    End Sub

End Class
