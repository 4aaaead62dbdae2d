''' <summary>
''' Shows and edits two ramp values held in slots 2 and 3 of the local map, with slot 1 holding a
''' version value whose bit &amp;H80 selects the scaling factor. ParamActive declares the three
''' slots and then calls the base, and ParamUpdate reads them back to set the trackbars, labels and
''' enable states. The scroll, button and checkbox handlers only write into the map, and only while
''' PageActiveFlag is set; they do not refresh the controls themselves. Both ramp slots holding
''' &amp;H7FFF together mean the ramps are off, which is what unchecking the checkbox writes.
''' </summary>
Public Class ParamRampe
    Inherits C_ParamPage


    '==========================================================================
    ' Member
    Private m_iSwVersion2 As Int32
    ''' <summary>
    ''' Plus ramp as last read by ParamUpdate; BN_Symetry_Click copies this value, so it is only as
    ''' fresh as the last update.
    ''' </summary>
    Private m_inRampeP As Int32
    Private m_inRampeN As Int32
    ''' <summary>
    ''' Either 0 or 1; it picks the Dic.RampenFaktor entry that scales both labels.
    ''' </summary>
    Private m_iDrehIndex As Int32

    '-------------------------------------------------------------------------
    '   Construktor
    '
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        Me.InitializeComponent()
    End Sub


    '-------------------------------------------------------------------------
    '   Karte darstellen
    '
    Public Overrides Sub ParamActive()
        ' Slot 1 is read as a byte and slots 2 and 3 as words, matching the indices used by
        ' ParamUpdate and the handlers; the layout is set before the base activation runs.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 3)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF63, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF6C, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF6E, C_NBMap.E_ObjSize.ND_WORD)
        MyBase.ParamActive()
    End Sub

    '-------------------------------------------------------------------------
    '   Anzeige auf Datenänderung aktualisieren
    '
    Public Overrides Function ParamUpdate() As Boolean
        ' Lokale Karte gültig?
        If (Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True) Then
            ' Lokale Karte einlesen und prüfen
            m_iSwVersion2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_inRampeP = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_inRampeN = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            ' The ramps count as off only when both slots equal &H7FFF; a single such slot still
            ' shows as active.
            If (m_inRampeP = &H7FFF And m_inRampeN = &H7FFF) Then
                GB_Ramps.Enabled = False
                CB_Active.Checked = False
                BN_Symetry.Enabled = False
                TB_Rampe_minus.Value = TB_Rampe_minus.Minimum
                TB_Rampe_plus.Value = TB_Rampe_plus.Minimum
                LB_Rampe_minus.Text = String.Empty
                LB_Rampe_plus.Text = String.Empty
            Else
                GB_Ramps.Enabled = True
                CB_Active.Checked = True
                BN_Symetry.Enabled = True

                ' Drehgeber mit 4 Drehungen?
                If (m_iSwVersion2 And &H80) <> 0 Then
                    m_iDrehIndex = 0
                Else
                    m_iDrehIndex = 1
                End If

                ' The label shows the raw value times the factor, e.g. raw 10 with factor 0.5
                ' reads "5.0"; the trackbar stays in raw units.
                LB_Rampe_plus.Text = (m_inRampeP * Dic.RampenFaktor(m_iDrehIndex)).ToString("0.0")
                ' A value above the maximum is shown as a full bar and marked yellow, since
                ' assigning it to Value directly would throw.
                If (m_inRampeP > TB_Rampe_plus.Maximum) Then
                    TB_Rampe_plus.Value = TB_Rampe_plus.Maximum ' Höchsten balken anzeigen
                    TB_Rampe_plus.BackColor = System.Drawing.Color.Yellow ' Hintergrundfarbe gelb
                Else
                    TB_Rampe_plus.Value = m_inRampeP
                    TB_Rampe_plus.BackColor = System.Windows.Forms.Control.DefaultBackColor ' Hintergrundfarbe normal
                End If

                LB_Rampe_minus.Text = (m_inRampeN * Dic.RampenFaktor(m_iDrehIndex)).ToString("0.0")
                If (m_inRampeN > TB_Rampe_minus.Maximum) Then
                    TB_Rampe_minus.Value = TB_Rampe_minus.Maximum ' Höchsten balken anzeigen
                    TB_Rampe_minus.BackColor = System.Drawing.Color.Yellow ' Hintergrundfarbe gelb
                Else
                    TB_Rampe_minus.Value = m_inRampeN
                    TB_Rampe_minus.BackColor = System.Windows.Forms.Control.DefaultBackColor ' Hintergrundfarbe normal
                End If

            End If
        Else
            ' Nicht gültig?
            LB_Rampe_plus.Text = "--"
            LB_Rampe_minus.Text = "--"
            ' Unlike the off case, the checkbox and trackbar positions are left as they were.
            GB_Ramps.Enabled = False
            BN_Symetry.Enabled = False
        End If

        ' Returns True whether or not the map was valid.
        Return True
    End Function

    '-------------------------------------------------------------------------
    '   Ereignis: Scroll Rampe +
    '
    Private Sub TB_Rampe_plus_Scroll_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Rampe_plus.Scroll
        ' The guard keeps scroll events from writing while the page is inactive.
        If (PageActiveFlag = True) Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, TB_Rampe_plus.Value)
        End If
    End Sub

    '-------------------------------------------------------------------------
    '   Ereignis: Scroll Rampe -
    '
    Private Sub TB_Rampe_minus_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Rampe_minus.Scroll
        If (PageActiveFlag = True) Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, TB_Rampe_minus.Value)
        End If
    End Sub


    '-------------------------------------------------------------------------
    '   Ereignis: Rampen Symetrie ->+
    '
    Private Sub BN_Symetry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_Symetry.Click
        If (PageActiveFlag = True) Then
            ' Copies the stored plus ramp, not the current trackbar position, into the minus slot.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, m_inRampeP)
        End If
    End Sub

    '-------------------------------------------------------------------------
    '   Ereignis: Rampen Ein/Aus
    '
    Private Sub CB_Active_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Active.Click
        If (PageActiveFlag = True) Then
            ' With the default AutoCheck, Checked has already flipped when Click fires, so True
            ' means the ramps were just switched on.
            If (CB_Active.Checked = True) Then
                ' Any pair other than both 32767 makes ParamUpdate show the ramps as active.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 16383)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, 16383)
            Else
                ' 32767 equals &H7FFF, the exact off pattern ParamUpdate tests for.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 32767)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, 32767)
            End If
        End If
    End Sub

End Class
