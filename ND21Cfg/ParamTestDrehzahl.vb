' Implements a parameter page for a speed test: it shows a speed setpoint, its direction and two
' control bits, and writes user changes back. ParamActive maps five local objects and then lets
' the base class start computing them. ParamUpdate reads those objects into fields and controls
' and clamps the setpoint to the current maximum. The event handlers write slot 1 (the signed
' setpoint) or slot 2 (control bits, built from the cached m_iSwVersion). Writes happen only while
' PageActiveFlag is set, so ParamUpdate must have run first to fill that cache.
Option Strict Off
Option Explicit On
Imports System.Math
Public Class ParamTestDrehzahl
	Inherits C_ParamPage
	
	Private m_iSwVersion As Integer 'Hält Zugriff auf SwVersion aufrecht
	Private m_iSwVersion2 As Integer 'Hält Zugriff auf oberen Teil der SwVersion aufrecht
	Private m_inSoll As Integer 'Steuerwort für Drehzahlsoll
	Private m_dSpeedFactor As Double 'Basisfaktor zur Drehzahlbestimmung
	Private m_iMaxSpeed As Integer 'Aktuelle Maximaldrehzahl einstellbar 0.1 U/min
	Private m_iStatus As Integer 'Aktueller Status von STW2
	Private m_inMax As Integer 'Aktuelle Maximaldrehzahl 0.1 U/min
	
	'Ein neues Objekt der Klasse ParamTestDrehzahl wird erzeugt
	Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
        ImageIndex = 14
	End Sub
    	
	'Achtung: Diese Function ist Prozedur- und nicht Eigenschafts-orientiert
	'Sie wird aufgerufen, wenn diese Seite aktiviert wird
    Public Overrides Sub ParamActive()

        'Mapping aktualisieren
		Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 5)

        ' The slot indices 1 to 5 used by ParamUpdate and the handlers refer to this layout;
        ' setMaxIndex above must match the highest slot.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF08, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF62, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF63, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF00, C_NBMap.E_ObjSize.ND_FLAG)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFF68, C_NBMap.E_ObjSize.ND_WORD)

        'und jetzt die Berechnung der Parameter starten
        MyBase.ParamActive()
    End Sub

    'Diese Funktion wird immer wieder aufgerufen, wenn in der View alle Objekte berechnet und festgehalten werden sollen
    'Kann in abgeleiteten Klassen überschrieben werden
    Public Overrides Function ParamUpdate() As Boolean 'Anforderungen
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            ' The raw 16-bit word is reinterpreted with Dic.Unsign2Sign, so the sign carries the
            ' direction and the magnitude carries the speed.
            m_inSoll = Dic.Unsign2Sign(16, Map.getData(C_NBMap.E_MainIndex.LOCAL, 1))
            m_iSwVersion = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iSwVersion2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iStatus = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_inMax = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)

            Dim ndSpeed As Integer
            Dim ndPhase As Integer
            ndSpeed = Abs(m_inSoll)

            ' Both low bits must be set for the box to be checked; a value of 1 or 2 leaves it
            ' unchecked.
            If (m_iSwVersion And 3) = 3 Then CB_Active.Checked = True Else CB_Active.Checked = False
            If (m_iSwVersion And &H80) <> 0 Then CB_Reverse.Checked = True Else CB_Reverse.Checked = False

            ' A clear bit 7 selects phase 1 and factor index 1; a set bit selects index 0 for
            ' both.
            If (m_iSwVersion2 And &H80) = 0 Then
                ndPhase = 1
                m_dSpeedFactor = Dic.DrehzahlFaktor(1)
            Else 'Phase-Bit ist gesetzt
                ndPhase = 0
                m_dSpeedFactor = Dic.DrehzahlFaktor(0)
            End If
            m_iMaxSpeed = m_inMax
            ' The trackbar range follows the live maximum; for example, a maximum of 3000 gives a
            ' tick every 100 and a large step of 30.
            SetTrackBarVal(TB_SpeedInput, 0, m_iMaxSpeed, m_iMaxSpeed \ 30, 1, m_iMaxSpeed \ 100)
            ' If the setpoint exceeds the maximum, it is clamped with its sign kept and written
            ' back to the device; for example, -3500 with a maximum of 3000 becomes -3000.
            If ndSpeed > m_iMaxSpeed Then 'Werte werden begrenzt
                m_inSoll = Math.Sign(m_inSoll) * m_iMaxSpeed
                ndSpeed = m_iMaxSpeed
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_inSoll)
            End If

            TB_SpeedInput.Value = ndSpeed
            L_Speed.Text = Dic.SpdDisplay(ndSpeed, ndPhase, 0, True).ToString("0.000")

            ' A zero setpoint matches neither case, so the direction image and radio buttons keep
            ' their previous state.
            Select Case Math.Sign(m_inSoll)
                Case 1
                    LB_Direction.ImageIndex = 0
                    RB_DirP.Checked = True
                Case -1
                    LB_Direction.ImageIndex = 1
                    RB_DirN.Checked = True
            End Select
        Else
            ' If the mapping is not valid, only the label changes; every other control keeps its
            ' last values.
            L_Speed.Text = "--"
        End If
        Return True
    End Function

    Private Sub SetTrackBarVal(ByRef TB_TrackBar As TrackBar, ByVal iMin As Integer, ByVal iMax As Integer, ByVal iTick As Integer, ByVal iSChange As Integer, ByVal iLChange As Integer)
        TB_TrackBar.Minimum = iMin
        TB_TrackBar.Maximum = iMax
        TB_TrackBar.TickFrequency = iTick
        TB_TrackBar.SmallChange = iSChange
        TB_TrackBar.LargeChange = iLChange
    End Sub

    Private Sub CB_Reverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Reverse.Click
        ' The write uses m_iSwVersion as cached by the last ParamUpdate, so the other bits of slot
        ' 2 are sent back as last read.
        If Me.PageActiveFlag Then
            If CB_Reverse.Checked Then Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_iSwVersion Or &H80) Else Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_iSwVersion And Not &H80)
        End If
    End Sub

    Private Sub TB_SpeedInput_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_SpeedInput.Scroll
        If Me.PageActiveFlag Then
            Dim SpeedVal As Integer

            ' The direction is taken from the image index, which is set either by ParamUpdate or
            ' by the radio-button handler.
            If LB_Direction.ImageIndex = 1 Then
                SpeedVal = Dic.Sign2Unsign(16, -1 * TB_SpeedInput.Value)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, SpeedVal)
            Else
                SpeedVal = Dic.Sign2Unsign(16, TB_SpeedInput.Value)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, SpeedVal)
            End If
        End If
    End Sub


    Private Sub RB_DirAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    RB_DirP.Click, RB_DirN.Click
        If Me.PageActiveFlag Then
            Dim SpeedVal As Integer

            ' The trackbar holds only the magnitude, so the chosen direction supplies the sign
            ' before conversion to an unsigned 16-bit value.
            If RB_DirP.Checked Then
                SpeedVal = Dic.Sign2Unsign(16, TB_SpeedInput.Value)
                LB_Direction.ImageIndex = 0
            Else
                SpeedVal = Dic.Sign2Unsign(16, -1 * TB_SpeedInput.Value)
                LB_Direction.ImageIndex = 1
            End If

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, SpeedVal)

        End If
    End Sub

    Private Sub CB_Active_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Active.Click
        If Me.PageActiveFlag Then
            ' Unchecking clears both bits 0 and 1 together, which matches the two-bit test used in
            ' ParamUpdate.
            If CB_Active.Checked Then Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_iSwVersion Or &H3) Else Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_iSwVersion And Not &H3)
        End If
    End Sub

End Class
