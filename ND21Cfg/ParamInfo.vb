' Shows a drive's identity data on a configuration page: serial number, operating hours, EEPROM
' date, current ratings, ASIC version and option flags. A refresh starts a byte-by-byte EEPROM
' read, and each ParamUpdate call advances one step. A step writes an address or control byte
' through three mapped byte objects, or polls a ready bit. After all entries arrive,
' AfterReadEEProm decodes them into the labels. Copy exports the labels as tab-separated text to
' the clipboard.
Option Strict On
Option Explicit On 

Partial Public Class ParamInfo
    Inherits C_ParamPage

    Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)

        MyBase.New(d, m)
        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

       
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        ImageIndex = 6
        ' Until the first successful read, every value label shows "??".
        WriteAllLabel("??")
    End Sub
    ''' <summary>
    ''' Maps each data index to its EEPROM address, so index 4 reads address 5 and addresses 4 and 7
    ''' are never requested.
    ''' </summary>
    Dim m_iEE_Addr As Integer() = {0, 1, 2, 3, 5, 6, 8, 9, 10, 11, 12}
    ''' <summary>
    ''' Eleven slots, indexes 0 to 10, matching m_iEE_Addr.
    ''' </summary>
    Dim m_iEE_Data As Integer() = New Integer(10) {}
    Dim m_bReadEE As Boolean = False
    Dim m_iCntData As Integer
    Dim m_iCntWait As Integer
    Dim m_EEState As E_EEState = E_EEState.State1

    Dim m_iEEPromCont As Integer
    Dim m_iEEPromBuf_MSB As Integer
    Dim m_iEEPromBuf_LSB As Integer

    ''' <summary>
    ''' State1 writes the address, State2 starts the read with &amp;H81, and State3 waits for the
    ''' ready bit.
    ''' </summary>
    Private Enum E_EEState
        State1
        State2
        State3
    End Enum

#Region "Events"

    Public Overrides Sub ParamActive()
        ' Object 1 carries the EEPROM address out and the data byte back, object 2 a second buffer
        ' byte, and object 3 the control/status byte.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 3)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFD88, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFD89, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFD8A, C_NBMap.E_ObjSize.ND_BYTE)
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        ' The three bytes are refreshed on every valid cycle, so State3 tests the control byte
        ' from the latest poll.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then
            m_iEEPromBuf_MSB = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iEEPromBuf_LSB = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iEEPromCont = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            If m_bReadEE Then
                BN_Refresh.Enabled = False
                Select Case m_EEState

                    Case E_EEState.State1
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_iEE_Addr(m_iCntData))
                        m_EEState = E_EEState.State2
                    Case E_EEState.State2
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &H81)
                        m_EEState = E_EEState.State3
                        m_iCntWait = 0
                    Case E_EEState.State3
                        ' Bit &H20 of the control byte marks that the data byte in object 1 is
                        ' ready.
                        If (m_iEEPromCont And &H20) <> 0 Then
                            m_EEState = E_EEState.State1
                            m_iEE_Data(m_iCntData) = m_iEEPromBuf_MSB
                            ' Index 10 is the last slot, so reaching it ends the sequence and
                            ' triggers decoding.
                            If m_iCntData = 10 Then
                                m_iCntData = 0
                                m_bReadEE = False
                                AfterReadEEProm()
                            Else
                                m_iCntData += 1
                            End If
                        Else
                            ' State2 resets the counter to 0, so the seventh poll without the
                            ' ready bit gives up. Because m_iCntData and m_bReadEE are unchanged,
                            ' State1 then requests the same address again.
                            If m_iCntWait > 5 Then
                                m_EEState = E_EEState.State1
                                FehlerBeimLesen()
                            Else
                                m_EEState = E_EEState.State3
                                m_iCntWait += 1
                            End If
                        End If
                End Select
            Else
                BN_Refresh.Enabled = True
            End If
        End If
        ' Always reports success, whether or not the map was valid.
        Return True
    End Function

    Public Overrides Function Copy() As Boolean
        Dim dtObj As New DataObject
        Dim strCopy As String
        strCopy = ExportDataToString()
        dtObj.SetData(DataFormats.Text, True, strCopy)
        Clipboard.SetDataObject(dtObj)
        Return True
    End Function

#End Region

#Region "rutinen"

    Private Function ExportDataToString() As String
        ' Variable für Clibboard
        Dim ExportString As String = String.Empty
        Dim Separator As String = ControlChars.Tab

        ' info page text
        Dim newline As String
        'Fill info page text and capturing it to process 
        newline = ControlChars.CrLf
        ExportString = "Evteza GmbH (c)" & newline
        ExportString &= "Recorded on: " & " " & Today.ToLongDateString() & "  " & TimeString & newline
        ExportString &= "Page Name :    " & PageNameForRec & newline
        ExportString &= newline
        ExportString &= "Drive Info :" & newline
        ExportString &= LB_LGeraettyp.Text & Separator & LB_Typ.Text & newline
        ExportString &= LB_LSeriennummer.Text & Separator & "* " & LB_Seriennummer.Text & newline
        ExportString &= LB_LCurrent.Text & Separator & LB_NominalCurrent.Text & newline
        ExportString &= LB_LMaxCurrent.Text & Separator & LB_MaxCurrent.Text & newline
        ExportString &= LB_LAsic.Text & Separator & LB_AsicVer.Text & newline
        ExportString &= LB_LEEPDate.Text & Separator & LB_EEPDate.Text & newline
        ' Both hour values sit on one line, each followed by its own suffix.
        ExportString &= LB_LBetriebstunden.Text & Separator & LB_BS_aktiv.Text & " (Aktiv)" & Separator & LB_BS_passiv.Text & " (Passiv)" & newline
        ExportString &= LB_LPositioniersteurung.Text & Separator & LB_Positionier.Text & newline
        ExportString &= LB_LEncoder.Text & Separator & LB_EncoderEmulation.Text & newline
        'End of copy statement
        Return ExportString

    End Function

    Private Sub BN_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Refresh.Click
        If PageActiveFlag Then
            ' The sequence covers indexes 1 to 10, the only entries AfterReadEEProm decodes.
            m_iCntData = 1
            m_bReadEE = True
            m_EEState = E_EEState.State1
            ' Values are blanked while the read runs, and the button stays disabled until it
            ' finishes.
            WriteAllLabel(String.Empty)
        End If
    End Sub

    Private Sub FehlerBeimLesen()
        WriteAllLabel("??")
    End Sub

    Private Sub WriteAllLabel(ByVal sString As String)
        For Each objAllCtrl As Label In GB_Info.Controls
            With objAllCtrl
                ' Only the bordered value labels are overwritten; any label reading "ND21" keeps
                ' its text.
                If (.BorderStyle = BorderStyle.Fixed3D) And (objAllCtrl.Text <> "ND21") Then
                    .Text = sString
                End If
            End With
        Next
    End Sub

    Private Sub AfterReadEEProm()

        ' The serial number takes the second character of the first byte's hex text, followed by
        ' the hex text of the next two bytes.
        LB_Seriennummer.Text = Dic.Int2Hex(8, m_iEE_Data(1)).Substring(1, 1) & _
                               Dic.Int2Hex(8, m_iEE_Data(2)) & _
                               Dic.Int2Hex(8, m_iEE_Data(3))
        ' The bytes are little-endian: 16 and 2 give 16 + 2*256 = 528 h active. The passive label
        ' shows that sum plus the next pair.
        Dim temp As Integer = m_iEE_Data(4) + m_iEE_Data(5) * 256
        LB_BS_aktiv.Text = temp.ToString("0") & " h"
        temp += m_iEE_Data(6) + m_iEE_Data(7) * 256
        LB_BS_passiv.Text = temp.ToString("0") & " h"

        ' Byte 8 is the high byte and byte 9 the low byte of the packed date.
        LB_EEPDate.Text = PrintDate(m_iEE_Data(8) * 256 + m_iEE_Data(9))

        If (m_iEE_Data(10) And 16) <> 0 Then
            LB_NominalCurrent.Text = "15 Aeff"
        Else
            LB_NominalCurrent.Text = "10 Aeff"
        End If
        ' A clear bit 0 overrides the bit-4 result: max current becomes 10 and nominal becomes 5.
        ' For example, &H11 gives 15/20 and &H10 gives 5/10.
        If (m_iEE_Data(10) And 1) <> 0 Then
            LB_MaxCurrent.Text = "20 Aeff"
        Else
            LB_MaxCurrent.Text = "10 Aeff"
            LB_NominalCurrent.Text = "5 Aeff"
        End If
        LB_AsicVer.Text = PrintASICVer(m_iEE_Data(10))
        ' Bit 1 flags encoder emulation and bit 7 (&H80) a positioning control.
        LB_EncoderEmulation.Text = Format(Not ((m_iEE_Data(10) And 2) = 0), "yes/no")

        LB_Positionier.Text = Format(Not ((m_iEE_Data(10) And &H80) = 0), "yes/no")

    End Sub
    Private Function PrintDate(ByVal iDate As Integer) As String
        Dim datWert As DateTime
        iDate = iDate And &HFFFF
        ' säubern der undefinierten bits
        If (iDate And &HFF) = 0 Then Return "not valid"
        ' A low byte of 0 or &HFF is rejected before decoding, since it holds the day and the low
        ' month bits.
        If (iDate And &HFF) = &HFF Then Return "not valid"

        ' jahr muss nachfolgend eingerechnet werden.
        Dim iTag As Integer = (iDate) And &H1F
        iDate = iDate \ 32
        Dim iMonat As Integer = iDate And &HF
        ' Bits 0-4 are the day, bits 5-8 the month, and bits 9-15 the years after 1993. For
        ' example, &HA4F gives day 15, month 2 and year 1998.
        Dim iJahr As Integer = (iDate \ 16) + 1993

        ' Day 0, month 0 or 13 to 15 and a day past the month's end are no date.
        Try
            datWert = New DateTime(iJahr, iMonat, iTag)
        Catch ex As ArgumentOutOfRangeException
            Return "not valid"
        End Try

        Return datWert.ToShortDateString
    End Function


    Private Function PrintASICVer(ByVal iEEVer As Integer) As String

        ' Bits 2-3 give the version, and 4 is added when bit 5 is clear. For example, &H08 gives 2
        ' + 4 = 6, shown as "ND2206". If bit 5 is set and bits 2-3 are zero, the result is "not
        ' valid".
        Dim iVal As Integer = 3 And (iEEVer \ 4)
        If (iEEVer And &H20) = 0 Then iVal = iVal Or 4
        If (iVal) <> 0 Then
            Return "ND220" & iVal.ToString("0")
        Else
            Return "not valid"
        End If

    End Function
#End Region


End Class
