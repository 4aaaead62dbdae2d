Imports Microsoft.Win32

Public Class C_Dictionary

#Region "Constants and Enums"

    'Eine Adresse kann einer der folgenden Adressbereiche zugeordnet sein
    Public Enum E_AccessLevel As Integer
        REG_PRIVATE = 2         'Register für Herstellerzugriff, abdeckung Bereich: 49152..65535
        REG_PROTECTED = 1       'Register für gesteuerten Benutzerzugriff, Bereich 65024..65535
        REG_PUBLIC = 0          'Register für Benutzerzugriff, abdeckung Bereich: 256..511
    End Enum
    Public Enum E_MemoryLimits As Integer
        WR_LW = &HC000      'Start/End for Write/Read Area
        WR_HI = &HFFFF
        LOGIC_LW = &HFF00   'Start/End for I2C/RefVals Area
        LOGIC_HI = &HFFFF
        RD_1LW = &H100      'Start/End for ReadOnly Area 1
        RD_1HI = &H1FF
        RD_2LW = &HC000     'Start/End for ReadOnly Area 2
        RD_2HI = &HFFFF
        WRF_XLW = &H0       'Start/End for Fast Write/Read Scope/PS Area
        WRF_XHI = &H1FFF
        WRS_XLW = &H2000    'Start/End for Slow WriteOnly Scope/PS Area
        WRS_XHI = &HFFFF
        RD_XLW = &H0        'Start/End for ReadOnly Scope/PS Area
        RD_XHI = &HFFFF
    End Enum
    Public Enum E_AccessType As Integer
        'RD_XX gilt nur für die RD_1/RD_2 MemoryLimits
        'WR_XX gilt nur für die WR/LOGIC MemoryLimits
        'XXX_POSSIBLE gilt für alle MemoryLimits
        READ_WRITE
        READ_ONLY               'RD_1/RD_2
        READ_POSSIBLE           'WR/WRF_X/WRS_X/LOGIC
        WRITE_ONLY              'WRF_X/WRS_X
        WRITE_POSSIBLE          'WR/WRS_X/LOGIC
        ALL                     'Keine Einschränkung
    End Enum
    Public Enum E_DataType As Integer
        BIT8
        BIT16
        HEX8
        HEX16
        HEX32
        SIGNED8
        SIGNED16
        SIGNED32
        UNSIGNED8
        UNSIGNED16
        DEGREE8
        DEGREE12
        DEGREE16
    End Enum

    'die grössere Geschwindigkeit muss am Index [1] stehen.
    'der erste Faktor bezieht sich auf die Geschwindigkeit und der zweitet auf die Beschleunigung.
    Private Structure T_DrehzahlBereich
        Public MaxDrehzahl As Integer
        Public DrehzahlFaktor As Double
        Public RampenFaktor As Double

        Sub New(ByVal f1 As Double, ByVal f2 As Double, ByVal iMax As Integer)
            DrehzahlFaktor = f1
            RampenFaktor = f2
            MaxDrehzahl = iMax
        End Sub
    End Structure

#End Region

#Region "RegisterDefinition"
    'Registerbeschreibung
    Public Structure RegisterDefinition
        Public Name As String                   'Registername
        Public Adress As Integer                'Registeradresse
        Public RegClass As E_AccessLevel        'Registerschutzklasse
        Public Type As E_DataType               'Registertyp
        Public Access As E_AccessType           'Fast readwrite/slow writeonly usw.

        Sub New(ByVal n As String, ByVal a As Integer, ByVal c As E_AccessLevel, ByVal t As E_DataType, ByVal at As E_AccessType)
            Name = n        'Name
            Adress = a      'Adresse
            RegClass = c    'Klasse
            Type = t        'Typ
            Access = at     'Zugriff
        End Sub

        Function RegSize() As Integer
            'Returns size of register or variable in bits
            Select Case Me.Type
                Case E_DataType.BIT8, E_DataType.HEX8, E_DataType.SIGNED8, E_DataType.UNSIGNED8, E_DataType.DEGREE8
                    Return 8
                Case E_DataType.BIT16, E_DataType.HEX16, E_DataType.SIGNED16, E_DataType.UNSIGNED16, E_DataType.DEGREE12, E_DataType.DEGREE16
                    Return 16
                Case E_DataType.HEX32, E_DataType.SIGNED32
                    Return 32
            End Select
        End Function

    End Structure

    'arry mit Register des Evteza
    Private Datenbank() As RegisterDefinition

    Public Sub New()

        'Datenbank mit aktuellem Stand vom Registerkonzept für Novobus

        Datenbank = New RegisterDefinition() {New RegisterDefinition("---", &HFFFF, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("n(soll)", &HFF08, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("n(ist)", &HFF0C, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("m(soll)", &HFF02, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("ia(soll)", &HFF04, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("ia(ist)", &HFF06, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("ib(soll)", &HFF05, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("ib(ist)", &HFF07, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("Lage(soll)", &HFF14, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("Lage(ist)", &HFF18, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("PoleJump", &HFD80, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("ErrorCode", &HFD82, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("I2", &HFD84, E_AccessLevel.REG_PUBLIC, E_DataType.HEX32, E_AccessType.READ_ONLY), _
        New RegisterDefinition("EEPROMBuffer", &HFD88, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("EEPROMControl", &HFD8A, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("RefV1", &HFD8C, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("RefV2", &HFD8E, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("RefUmdr0", &HFD90, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("RefLage0", &HFD92, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("Vtippen", &HFD94, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("iOffset", &HFD96, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("dResolver", &HFD98, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("PZ", &HFD9A, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("BZ", &HFD9B, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("AS_Command", &HFD9C, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("RefLage", &HFD9E, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("Status", &HFF00, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("mmax", &HFF01, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("msoll", &HFF02, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("nsollrampe", &HFF0A, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("nIntegrator", &HFF0C, E_AccessLevel.REG_PROTECTED, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("emk", &HFF10, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("lagesollL", &HFF11, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("umdrsoll", &HFF12, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("lagesoll", &HFF14, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("umdrist", &HFF16, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("lageist", &HFF18, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("lage0", &HFF1A, E_AccessLevel.REG_PRIVATE, E_DataType.DEGREE16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("nsollAnalog", &HFF1C, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("ICRA", &HFF1E, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("ICARA0", &HFF20, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("VCOoffset", &HFF22, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("adcsr", &HFF24, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("TempKK", &HFF26, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("TempMot", &HFF27, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("nsollDigital", &HFF28, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("Novobus", &HFF2A, E_AccessLevel.REG_PROTECTED, E_DataType.BIT8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("Command", &HFF2B, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("ParamBuffer", &HFF2C, E_AccessLevel.REG_PROTECTED, E_DataType.HEX32, E_AccessType.READ_ONLY), _
        New RegisterDefinition("CheckSumIn", &HFF30, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("CheckSumOut", &HFF31, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("DataIn", &HFF32, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("DataInBuffer", &HFF33, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("DataOut", &HFF34, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("DataOutBuffer", &HFF35, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("BusAddr", &HFF36, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("scope_status", &HFF38, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("scope_time0", &HFF39, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("scope_counter", &HFF3A, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("scope_delay", &HFF3C, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("scope_pointer", &HFF3D, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("scope_trigger", &HFF3E, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("scope_level", &HFF3F, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("scope_signal1", &HFF40, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("scope_signal2", &HFF41, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("ps_status", &HFF43, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("ps_positionH", &HFF44, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("ps_positionL", &HFF46, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("ps_umdrehung", &HFF48, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("ps_impuls", &HFF4A, E_AccessLevel.REG_PUBLIC, E_DataType.HEX16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("ps_v0", &HFF4C, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("ps_k0", &HFF4E, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("ps_v1", &HFF50, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("ps_k1", &HFF52, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("ps_delta", &HFF53, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("Flags", &HFF56, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("Flags2", &HFF57, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("Cnt2", &HFF58, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("uP", &HFF5A, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("RealTimeClock", &HFF5C, E_AccessLevel.REG_PROTECTED, E_DataType.HEX16, E_AccessType.READ_ONLY), _
        New RegisterDefinition("CntBlink", &HFF5E, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("CntRevers", &HFF5F, E_AccessLevel.REG_PROTECTED, E_DataType.HEX8, E_AccessType.READ_ONLY), _
        New RegisterDefinition("HwVersion", &HFF60, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("HwVersion2", &HFF61, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("SwVersion", &HFF62, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("SwVersion2", &HFF63, E_AccessLevel.REG_PUBLIC, E_DataType.BIT8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("MaxTempKK", &HFF64, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("MaxTempMot", &HFF65, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("imax", &HFF66, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("i0", &HFF67, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("nMax", &HFF68, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("nKd", &HFF6B, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("nRampe+", &HFF6C, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("nRampe-", &HFF6E, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("nKp", &HFF70, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("nKi", &HFF71, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("LKp", &HFF72, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("LKd", &HFF73, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("dLage", &HFF74, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("Schleppfehler", &HFF76, E_AccessLevel.REG_PUBLIC, E_DataType.DEGREE16, E_AccessType.READ_WRITE), _
        New RegisterDefinition("VCOlin", &HFF78, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("nFilter", &HFF79, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("emk0", &HFF7A, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("Window", &HFF7B, E_AccessLevel.REG_PUBLIC, E_DataType.UNSIGNED8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("AnOut", &HFF7C, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("AnOutOffset", &HFF7D, E_AccessLevel.REG_PUBLIC, E_DataType.SIGNED8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("ReversTakt", &HFF7E, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE), _
        New RegisterDefinition("VCOlinL", &HFF7F, E_AccessLevel.REG_PUBLIC, E_DataType.HEX8, E_AccessType.READ_WRITE)}

        MostImptReg = New String() {"Sollwert", "nSoll", "nist", "mSoll", "_IASOLL", "_IAIST", "_IBSOLL", "_IBIST", _
                                    "LageSoll", "LageIst", "_UZK", "Sinusencoder Kanal A", "Sinusencoder Kanal B"}

        Dim sCurPwd As String
        sCurPwd = GetCurrentPassWord()
        Select Case PswdHash(sCurPwd)
            Case PswdHashLevel1
                UserAccessLevel = E_AccessLevel.REG_PROTECTED
            Case PswdHashLevel2
                UserAccessLevel = E_AccessLevel.REG_PRIVATE
            Case Else
                UserAccessLevel = E_AccessLevel.REG_PUBLIC
        End Select

        DiaReg = New DialogRegister(Me)

    End Sub


#End Region

    Private Shared DrehzahlBereich() As T_DrehzahlBereich = New T_DrehzahlBereich(1) {New T_DrehzahlBereich(0.264909525, 0.655692582, 32767), _
                                                            New T_DrehzahlBereich(0.52981905, 1.311385164, 32767)}
    'Frequently used vars:

    Public Function MaxDrehzahl(ByVal i As Integer) As Double
        Try
            Return DrehzahlBereich(i).MaxDrehzahl
        Catch ex As Exception
            Return 0.0
        End Try
    End Function

    Public Function DrehzahlFaktor(ByVal i As Integer) As Double
        Try
            Return DrehzahlBereich(i).DrehzahlFaktor
        Catch ex As Exception
            Return 0.0
        End Try
    End Function

    Public Function RampenFaktor(ByVal i As Integer) As Double
        Try
            Return DrehzahlBereich(i).RampenFaktor
        Catch ex As Exception
            Return 0.0
        End Try
    End Function

    Public Function SpdDisplay(ByVal iSpdHex As Integer, ByVal iIndex As Integer, ByVal iGF As Integer, Optional ByVal bUmdr As Boolean = False) As Double
        SpdDisplay = Unsign2Sign(16, iSpdHex) * DrehzahlFaktor(iIndex)
        If bUmdr Then Exit Function

        Dim clRegFaktor As Double = 0
        Select Case iGF
            Case 0
                clRegFaktor = 360
                SpdDisplay = SpdDisplay * clRegFaktor / 60
            Case -1
                clRegFaktor = 65536
                SpdDisplay = SpdDisplay * clRegFaktor / 60
            Case Else
                clRegFaktor = iGF / 500000
                SpdDisplay = SpdDisplay * clRegFaktor / 60
        End Select
    End Function

    Public Function SpdDispl2Hex(ByVal dSpdDbl As Double, ByVal iIndex As Integer, ByVal iGF As Integer, Optional ByVal bUmdr As Boolean = False) As Integer
        Dim dSpd As Double = dSpdDbl / DrehzahlFaktor(iIndex)
        If bUmdr Then
            SpdDispl2Hex = CInt(dSpd)
            If SpdDispl2Hex > 32767 Then
                Return 32767
            ElseIf SpdDispl2Hex < -32767 Then
                Return -32767
            End If
            Exit Function
        End If

        Dim clRegFaktor As Double = 0
        Select Case iGF
            Case 0
                clRegFaktor = 360
                SpdDispl2Hex = CInt(dSpd * 60 / clRegFaktor)
            Case -1
                clRegFaktor = 65536
                SpdDispl2Hex = CInt(dSpd * 60 / clRegFaktor)
            Case Else
                clRegFaktor = iGF / 500000
                SpdDispl2Hex = CInt(dSpd * 60 / clRegFaktor)
        End Select

        If SpdDispl2Hex > 32767 Then
            Return 32767
        ElseIf SpdDispl2Hex < -32767 Then
            Return -32767
        End If
    End Function

    Public Function RmpDisplay(ByVal iRmpHex As Integer, ByVal iIndex As Integer, ByVal iGF As Integer, Optional ByVal bUmdr As Boolean = False) As Double
        'Wandelt den Beschleunigungs- bzw. Rampenwert in der gewünschten Einheit um.
        'Parameter iRmpHex	: Beschleunigungs- bzw. Rampenwert welcher in die gewünschte Einheit um-
        '					  gerechnet werden muss. 
        'Parameter iIndex	: Index welcher den Bereich kennzeichnet, da Rampen- und Drehzahlwerte
        '					  grössenabhängig sind. Für iIndex=1 sind die Werte als Novowerte zu resp.
        'verstehen Parameter iGF	: Gewünschte Übersetzung, welche aus dem relativen
        'Geber-Prefix&Getriebeübersetzung bzw aus der direkten Übersetzung besteht. Der Codehex-
        'Wert ist dabei in der aktuëll gewählten Einheit angegeben.
        'Parameter bUmdr	: Wird True übergeben zeigt diese Prozedur an, dass es sich um ein Dreh-
        '					  zahlwert bzw eine Rampe handelt und nur die Bereichsabhängigkeit SpdIndex
        'berücksichtigt werden muss. Falls False oder gar nicht übergeben wird, wird auch
        'MgtÜbersetzung berücksichtigt.
        'Rückgabewert		: Double; gewünschte Einheit; angeglichener Wert
        RmpDisplay = iRmpHex / RampenFaktor(iIndex)
        If bUmdr Then Exit Function

        Dim clRegFaktor As Double = 0
        Select Case iGF
            Case 0
                clRegFaktor = 360
                RmpDisplay = RmpDisplay * clRegFaktor / 60
            Case -1
                clRegFaktor = 65536
                RmpDisplay = RmpDisplay * clRegFaktor / 60
            Case Else
                clRegFaktor = iGF / 500000
                RmpDisplay = RmpDisplay * clRegFaktor / 60
        End Select
    End Function

    Public Function RmpDispl2Hex(ByVal dRmpDbl As Double, ByVal iIndex As Integer, ByVal iGF As Integer, Optional ByVal bUmdr As Boolean = False) As Integer
        'Wandelt den Beschleunigungs- bzw. Rampenwert in die Hardwaredarstellung um
        'Parameter dRmpDbl	: Beschleunigungs- bzw. Rampenwert welcher in die Hardwaredarstellung
        '					  umgerechnet werden muss. 
        'Parameter iIndex	: Index welcher den Bereich kennzeichnet, da Rampen- und Drehzahlwerte
        '					  grössenabhängig sind. Für iIndex=1 sind die Werte als Novowerte zu resp.
        'verstehen Parameter iGF	: Gewünschte Übersetzung, welche aus dem relativen
        'Geber-Prefix&Getriebeübersetzung bzw aus der direkten Übersetzung besteht. Der Codehex-
        'Wert ist dabei in der aktuëll gewählten Einheit angegeben.
        'Parameter bUmdr	: Wird True übergeben zeigt diese Prozedur an, dass es sich um ein Dreh-
        '					  zahlwert bzw eine Rampe handelt und nur die Bereichsabhängigkeit SpdIndex
        'berücksichtigt werden muss. Falls False oder gar nicht übergeben wird, wird auch
        'MgtÜbersetzung berücksichtigt.
        'Rückgabewert		: Integer
        '1) Einheitenumrechnung mit Bereichsabhängigkeit
        Dim dRmp As Double = dRmpDbl * RampenFaktor(iIndex)
        If bUmdr Then
            If dRmp > 65535 Then
                Return 65535
            ElseIf dRmp < 0 Then
                Return 0
            Else
                Return CInt(dRmp)
            End If
        End If

        Dim clRegFaktor As Double = 0
        Select Case iGF
            Case 0
                clRegFaktor = 360
                dRmp = dRmp * 60 / clRegFaktor
            Case -1
                clRegFaktor = 65536
                dRmp = dRmp * 60 / clRegFaktor
            Case Else
                clRegFaktor = iGF / 500000
                dRmp = dRmp * 60 / clRegFaktor
        End Select

        '4) Kontrolle ob Rampenverlauf im NovobusFormat noch möglich ist und zurückgeben
        If dRmp > 65535 Then
            Return 65535
        ElseIf dRmp < 0 Then
            Return 0
        Else
            Return CInt(dRmp)
        End If
    End Function

    Public Function PosDisplay(ByVal iPos32 As Long, ByVal iGF As Integer) As String
        'Wandelt den Positionswert in die gewünschte Übersetzung um.
        'Parameter iPos32	: Positionswert welcher in die gewünschte Übersetzung um-
        '					  gerechnet werden muss. Parameter iGF	: Gewünschte Übersetzung, welche aus der
        'relativen Geber-Prefix&Ge-
        '					  triebeübersetzung bzw aus der direkten Übersetzung besteht.
        'Rückgabewert		: als String
        Dim clRegFaktor As Double
        If iPos32 And &H80000000 Then iPos32 = iPos32 Or &HFFFFFFFF00000000

        Select Case iGF
            Case 0
                clRegFaktor = 360
                Return (clRegFaktor * iPos32 / 65536).ToString("0.000")
            Case -1
                Return iPos32.ToString("0")
            Case Else
                clRegFaktor = iGF / 500000
                Dim pos As Double = iPos32 * clRegFaktor / 32768 / 2
                If pos > 10000 Then
                    Return pos.ToString("E")
                Else
                    Return pos.ToString("0.000000")
                End If
        End Select
    End Function

    Public Function PosDispl2Hex(ByVal sPos As String, ByVal iGF As Integer) As Long
        'Wandelt den Positionswert aus der gewünschten Übersetzung in die
        'Hardwaredarstellung um zurück.
        'Parameter sPos	   : 	Positionswert welcher in die Hardwaredarstellung umgerechnet
        '						werden muss.
        'Parameter iGF	   :	Gewünschte Übersetzung, welche aus der relativen Geber-Prefix&Ge-
        '						triebeübersetzung bzw aus der direkten Übersetzung besteht.
        'Rückgabewert	   : 	Long
        '---------------------------------------------------------------------------------
        Dim clRegFaktor As Double
        Dim dpos As Double
        Dim Pos As Long
        Select Case iGF
            Case 0
                dpos = CDbl(sPos)
                clRegFaktor = 360
                Pos = dpos * 65536 / clRegFaktor
            Case -1
                dpos = 1
                Pos = CLng(sPos)
            Case Else
                dpos = iGF / 500000
                clRegFaktor = 360
                Pos = CDbl(sPos) * 2 * 32768 / dpos
        End Select

        '4) Kontrolle ob Positionsverlauf im NovobusFormat noch möglich ist und zurückgeben
        If Pos > 2147483647 Then
            Return 2147483647
        ElseIf Pos < -2147483647 Then
            Return -2147483647
        Else
            Return Pos
        End If
    End Function

    Public Function GetH8SwVersion(ByVal lH8Ver As Long) As Integer
        '--------------------------------------------------------------------------------
        'Parameter : lH8Ver : Versionsnr. vom Novo ausgelesen als Long
        'Rückgabe  : Integer : z.B. hex(0101h) = V1.1 build 1
        '---------------------------------------------------------------------------------
        Dim iResult As Integer
        iResult = (lH8Ver And &HF000000) \ &H10000
        iResult = iResult Or ((lH8Ver And &HF00) \ &H10)
        iResult = iResult Or (lH8Ver And &HF)
        Return iResult

    End Function

    Public Function RegisterByName(ByVal name As String, ByVal Key As E_AccessLevel) As RegisterDefinition
        'Sucht Register anhand Registername
        'Parameter name	: Registername
        'Rückgabeparam.	: Registerdefinition; leerer Record, falls Register nicht vorhanden
        Dim i As Integer

        For i = 1 To Datenbank.Length - 1
            If Datenbank(i).RegClass <= Key Then
                If Datenbank(i).Name = name Then
                    Return Datenbank(i)
                End If
            End If
        Next
        Return Datenbank(0)
    End Function

    Public Function RegisterByAddress(ByVal Addr As Integer, ByVal Key As E_AccessLevel, Optional ByVal DesAccessType As E_AccessType = E_AccessType.ALL) As RegisterDefinition
        'Sucht Register anhand Adresse und AccessType
        'Parameter Addr         : Registeradresse
        'Parameter DesAccessType : Registertyp welche gesucht werden (ReadOnly, WriteOnly, usw.)
        '                         Defaultvalue=ALL
        'Rückgabeparam.	        : Registerdefinition; leerer Record, falls Register nicht vorhanden

        Dim i As Integer

        Select Case DesAccessType
            Case E_AccessType.ALL
                For i = 1 To Datenbank.Length - 1
                    If Datenbank(i).RegClass <= Key Then
                        If Datenbank(i).Adress = Addr Then
                            Return Datenbank(i)
                        End If
                    End If
                Next
            Case E_AccessType.READ_WRITE, E_AccessType.READ_ONLY, E_AccessType.WRITE_ONLY
                For i = 1 To Datenbank.Length - 1
                    If Datenbank(i).RegClass <= Key Then
                        If Datenbank(i).Adress = Addr Then

                            If DesAccessType = Datenbank(i).Access Then
                                Return Datenbank(i)
                            End If

                        End If
                    End If
                Next
            Case E_AccessType.READ_POSSIBLE
                For i = 1 To Datenbank.Length - 1
                    If Datenbank(i).RegClass <= Key Then
                        If Datenbank(i).Adress = Addr Then

                            If Datenbank(i).Access = E_AccessType.READ_ONLY Or Datenbank(i).Access = E_AccessType.READ_WRITE Then
                                Return Datenbank(i)
                            End If

                        End If
                    End If
                Next
            Case E_AccessType.WRITE_POSSIBLE
                For i = 1 To Datenbank.Length - 1
                    If Datenbank(i).RegClass <= Key Then
                        If Datenbank(i).Adress = Addr Then

                            If Datenbank(i).Access = E_AccessType.WRITE_ONLY Or Datenbank(i).Access = E_AccessType.READ_WRITE Then
                                Return Datenbank(i)
                            End If

                        End If
                    End If
                Next
        End Select

        Return Datenbank(0)
    End Function

    Public Function RegisterByIndex(ByVal index As Integer, ByVal Key As E_AccessLevel) As RegisterDefinition
        'Sucht Register anhand Registerindex
        'Parameter index	: Registerindex
        'Rückgabeparam.	    : Registerdefinition; leerer Record, falls Register nicht vorhanden

        If index >= 0 And index < Datenbank.Length Then
            If Datenbank(index).RegClass <= Key Then
                Return Datenbank(index)
            End If
        End If
        Return Datenbank(0)
    End Function

    Public Function RegisterCount() As Integer
        Return Datenbank.Length
    End Function

    Private Sub UpdateMaxKeyLevel()
        Dim sCurPwd As String
        sCurPwd = GetCurrentPassWord()
        Select Case PswdHash(sCurPwd)
            Case PswdHashLevel1
                UserAccessLevel = E_AccessLevel.REG_PROTECTED
            Case PswdHashLevel2
                UserAccessLevel = E_AccessLevel.REG_PRIVATE
            Case Else
                UserAccessLevel = E_AccessLevel.REG_PUBLIC
        End Select
    End Sub

#Region "Passworthandling"
    'public vars mit den Templates
    Public DiaReg As DialogRegister
    Public MostImptReg() As String
    Private UserAccessLevel As E_AccessLevel

    ' The level passwords stand in the program only as their salted PBKDF2 hashes (Base64).
    Private Const PswdHashLevel1 As String = "s4hmXU/s6t/2MbRffusm/wQ/Yos="
    Private Const PswdHashLevel2 As String = "wK7BlK6WHgB9J8lB/jVcO9FPLa8="

    Private Shared Function PswdHash(ByVal sPswd As String) As String
        Dim Salt As Byte() = System.Text.Encoding.ASCII.GetBytes("Evteza\ND21Cfg")
        Return Convert.ToBase64String(New System.Security.Cryptography.Rfc2898DeriveBytes(sPswd, Salt, 10000).GetBytes(20))
    End Function

    Public Function GetCurrentPassWord() As String
        Dim PswdKey As RegistryKey
        Dim sPswdDecrypt As String
        Dim sPswdEncrypt As String
        Dim ind As Integer
        Dim sNoPswdRes As String

        Try
            PswdKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            sPswdEncrypt = CStr(PswdKey.GetValue("ZgffRcht", String.Empty))
        Catch ex As Exception
            sPswdEncrypt = String.Empty
        End Try
        If Not PswdKey Is Nothing Then PswdKey.Close()

        sPswdDecrypt = PasswordDecryption(sPswdEncrypt)
        ind = sPswdDecrypt.IndexOf("*")
        If ind <> -1 Then
            sNoPswdRes = sPswdDecrypt.Substring(0, ind)
            sPswdDecrypt = sNoPswdRes
        End If

        Return sPswdDecrypt
    End Function

    Public Function ChangeCurrentPassWord(ByVal UseDialog As Boolean) As Boolean
        Dim myPswdForm As New DialogPassword
        Dim PswdKey As RegistryKey
        Dim bResult As Boolean
        Dim myRM As New Resources.ResourceManager("ND21Cfg.MessageMBX", GetType(C_Dictionary).Assembly)
        Dim sEnteredPswd As String
        Dim sPswdCrypt As String

        If UseDialog = True Then
            If myPswdForm.MyShowDialog() = DialogResult.OK Then
                sEnteredPswd = myPswdForm.ReadEnteredPswd().ToUpper()
                sPswdCrypt = PasswordEncryption(sEnteredPswd)
                If String.Compare(sPswdCrypt, String.Empty) = 0 Then
                    MessageBox.Show(myRM.GetString("WrongPswd"), myRM.GetString("PswdText"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Return False
                End If
                'UserPassword bewertung im form
                Select Case PswdHash(sEnteredPswd)
                    Case PswdHashLevel1
                        MessageBox.Show(myRM.GetString("Lev1Access"), myRM.GetString("PswdText"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Case PswdHashLevel2
                        MessageBox.Show(myRM.GetString("Lev2Access"), myRM.GetString("PswdText"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Case Else
                        MessageBox.Show(myRM.GetString("WrongPswd"), myRM.GetString("PswdText"), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End Select

                Try
                    PswdKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
                    PswdKey.SetValue("ZgffRcht", sPswdCrypt)
                    bResult = True
                Catch e As Exception
                    bResult = False
                End Try
                If Not PswdKey Is Nothing Then PswdKey.Close()
            Else
                bResult = False
            End If
        Else
            sEnteredPswd = "STANDARD"
            sPswdCrypt = PasswordEncryption(sEnteredPswd)
            If String.Compare(sPswdCrypt, String.Empty) = 0 Then
                Return False
            End If
            Try
                PswdKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
                PswdKey.SetValue("ZgffRcht", sPswdCrypt)
                bResult = True
            Catch ex As Exception
                bResult = False
            End Try
            If Not PswdKey Is Nothing Then PswdKey.Close()
        End If
        Call UpdateMaxKeyLevel()
        Return bResult
    End Function

    Private Function PasswordDecryption(ByVal sPswdEncrypt As String) As String
        'Parameter : sPswdEncrypt : Verschlüsseltes Password
        'Rückgabe  : String : Unverschlüsseltes Password
        '---------------------------------------------------------------------------------
        Dim i As Integer
        Dim iCryptCharSing As Integer
        Dim iCryptKeySing As Integer
        Dim iKeyH8Char As Integer

        Dim sDecryptPswd As String
        Dim sCryptChar As String
        Dim sCryptKey As String
        Dim sSuffix As String
        Dim PswdKey As RegistryKey
        Dim sCryptKeyH8 As String

        If sPswdEncrypt.Length <> 32 Then Return String.Empty
        '
        '---- Crypt-Key aus H8 lesen
        Try
            PswdKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            sCryptKeyH8 = CStr(PswdKey.GetValue("a", String.Empty))
            If String.Compare(sCryptKeyH8, String.Empty) = 0 Then Return String.Empty
            If sCryptKeyH8.Length <> &H24 Then Return String.Empty
            If CheckSumA(sCryptKeyH8) = False Then Return String.Empty
        Catch e As Exception
            Return String.Empty
        End Try
        PswdKey.Close()
        '
        '----Crypt-Key und -Password Zeichen weise XOR verknüpfen
        sDecryptPswd = String.Empty
        For i = 0 To 15
            sCryptChar = "&h" + sPswdEncrypt.Substring(i * 2, 2)
            sCryptKey = "&h" + sCryptKeyH8.Substring(i * 2, 2)
            Try

                iCryptCharSing = CInt(sCryptChar)
                iCryptKeySing = CInt(sCryptKey)
            Catch e As Exception
                Return String.Empty
            End Try

            iKeyH8Char = iCryptCharSing Xor iCryptKeySing
            sSuffix = ChrW(iKeyH8Char)

            sDecryptPswd = sDecryptPswd + sSuffix
        Next
        Return sDecryptPswd
    End Function

    Private Function PasswordEncryption(ByVal sPswd As String) As String
        'Parameter : sPswd : Unverschlüsseltes Password
        'Rückgabe  : String : Verschlüsseltes Password
        '---------------------------------------------------------------------------------
        Dim sHexByte As String
        '---- Crypt-Password aus Password ableiten
        While (sPswd.Length < 16)
            sPswd = sPswd + "*"
        End While

        Dim i As Integer
        Dim iPasswordCharSing As Integer
        Dim iCryptKeySing As Integer
        Dim iCryptKeyByte As Integer

        Dim sEncryptedPswd As String
        Dim sPasswordChar As String
        Dim sCryptKey As String

        Dim PswdKey As RegistryKey
        Dim sCryptKeyH8 As String

        '---- Crypt-Key aus H8 lesen
        Try
            PswdKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            sCryptKeyH8 = CStr(PswdKey.GetValue("a", String.Empty))
            If String.Compare(sCryptKeyH8, String.Empty) = 0 Then Return String.Empty
            If sCryptKeyH8.Length <> &H24 Then Return String.Empty
            If CheckSumA(sCryptKeyH8) = False Then Return String.Empty
        Catch e As Exception
            Return String.Empty
        End Try
        PswdKey.Close()
        '
        '----Crypt-Key und -Password Zeichen weise XOR verknüpfen
        sEncryptedPswd = String.Empty
        For i = 0 To 15
            sPasswordChar = sPswd.Substring(i, 1)
            sCryptKey = "&h" + sCryptKeyH8.Substring(i * 2, 2)

            'Zeichen zu Ascii wandeln
            iPasswordCharSing = Asc(sPasswordChar)
            Try
                iCryptKeySing = CInt(sCryptKey)
            Catch e As Exception
                Return String.Empty
            End Try
            iCryptKeyByte = iPasswordCharSing Xor iCryptKeySing
            Call Int2Hex(8, iCryptKeyByte, sHexByte)

            sEncryptedPswd = sEncryptedPswd + sHexByte
        Next
        Return sEncryptedPswd
    End Function

    Public Function GetCurrentUserLevel() As Integer
        Dim sCurPwd As String
        sCurPwd = GetCurrentPassWord()
        Select Case PswdHash(sCurPwd)
            Case PswdHashLevel1
                Return 1
            Case PswdHashLevel2
                Return 2
            Case Else
                Return 0
        End Select
    End Function
    Private Function CheckSumA(ByVal sA As String) As Boolean
        'Parameter : sA : Zu validierende Checksumme
        'Rückgabe  : Boolean : Validierungsresultat
        '--------------------------------------------------------------------------------
        Dim iChkSumCalc As Integer
        Dim iChkSumRead As Integer
        Dim i As Integer
        '
        '---- Checksumme berechnen
        iChkSumCalc = 0
        For i = 0 To 15
            Try
                iChkSumRead = CInt("&h" + sA.Substring(i * 2, 2))
            Catch e As Exception
                Return False
            End Try
            iChkSumCalc = iChkSumCalc + -1 ^ i * iChkSumRead
        Next
        '
        '---- Eingelesene und berechnete Checksumme anpassen
        iChkSumCalc = &HFFFF And iChkSumCalc
        Try
            iChkSumRead = CInt("&h" + sA.Substring(32, 4))
        Catch e As Exception
            Return False
        End Try
        '
        '---- Checksummen vergleichen und retoure
        If iChkSumCalc = iChkSumRead Then
            Return True
        Else
            Return False
        End If
    End Function
#End Region

#Region "Convert Function"
    Friend Sub Int2Hex(ByVal iBitNum As Integer, ByVal iValue As Integer, ByRef sOutString As String)
        'Wandelt Integer in hex wert um.
        'Parameter iBitNum : Int   ; Anzahl Bit welche die Variable besitzt.
        'iValue  : Int   ; Zu wandelndes Integer
        'sOutSt. : String; Rückmelde-HexString
        '--------------------------------------------------------------------------------
        If iBitNum Mod 4 = 0 Then
            sOutString = iValue.ToString("X")
            While (sOutString.Length < (iBitNum / 4))
                sOutString = "0" & sOutString
            End While
        End If
    End Sub

    Friend Function Int2Hex(ByVal iBitNum As Integer, ByVal iValue As Integer) As String
        'Wandelt Integer in hex wert um.
        'Parameter iBitNum : Int   ; Anzahl Bit welche die Variable besitzt.
        'iValue  : Int   ; Zu wandelndes Integer
        'Retour  : String; Rückmelde-HexString
        '--------------------------------------------------------------------------------
        If iBitNum Mod 4 = 0 Then
            Dim sOutString As String
            sOutString = iValue.ToString("X")
            While (sOutString.Length < (iBitNum / 4))
                sOutString = "0" & sOutString
            End While
            Return sOutString
        End If
    End Function

    Friend Function Hex2Int(ByVal iBitNum As Integer, ByVal sValue As String, Optional ByRef Status As Integer = 2) As Integer
        'Wandelt Hex wert in Integer.
        'Parameter iBit    : Int   ; Anzahl Bit welche die Variable besitzt
        'sValue  : String; Zu wandelnder Hex String
        'iOutInt : Int   ; Rückmelde Integerresultat
        '--------------------------------------------------------------------------------
        ' Text that is not hex reports -1 through Status when the caller passes 1; otherwise the
        ' conversion error is thrown, and the caller writes nothing.
        Dim iOutInt As Integer
        Try
            iOutInt = Convert.ToInt32(sValue, 16)
        Catch ex As Exception
            If Status <> 1 Then Throw
            Status = -1
            Return -1
        End Try


        ' Reduce Output to a maximum bit number
        Select Case iBitNum
            Case 4
                iOutInt = iOutInt And &HF
            Case 8
                iOutInt = iOutInt And &HFF
            Case 12
                iOutInt = iOutInt And &HFFF
            Case 16
                iOutInt = iOutInt And &HFFFF
            Case 32
                iOutInt = iOutInt And &HFFFFFFFF
        End Select

        If Status = 1 Then Status = 0
        Return iOutInt
    End Function

    Friend Sub Int2Bin(ByVal iBitNum As Integer, ByVal iValue As Integer, ByRef sOutString As String)
        'Wandelt Integer in bin wert um.
        'Parameter iBitNum : Int   ; Anzahl Bit welche die Variable besitzt.
        'iValue  : Int   ; Zu wandelndes Integer
        'sOutSt. : String; Rückmelde-BinString
        '--------------------------------------------------------------------------------
        Dim i As Integer
        Dim iMod As Integer
        sOutString = String.Empty

        For i = 0 To iBitNum - 1
            iMod = iValue Mod 2
            iValue = iValue \ 2
            sOutString = iMod.ToString & sOutString
        Next
    End Sub

    Friend Function Int2Bin(ByVal iBitNum As Integer, ByVal iValue As Integer) As String
        'Wandelt Integer in bin wert um.
        'Parameter iBitNum : Int   ; Anzahl Bit welche die Variable besitzt.
        'iValue  : Int   ; Zu wandelndes Integer
        'Retour  : String; Rückmelde-BinString
        '--------------------------------------------------------------------------------
        Dim i As Integer
        Dim iMod As Integer
        Dim sOutString As String = String.Empty

        For i = 0 To iBitNum - 1
            iMod = iValue Mod 2
            iValue = iValue \ 2
            sOutString = iMod.ToString & sOutString
        Next

        Return sOutString
    End Function

    Friend Function Bin2Int(ByVal iBitNum As Integer, ByVal sOutString As String) As Integer
        'Wandelt bin wert in Integer um.
        'Parameter iBitNum : Int   ; Anzahl Bit welche die Variable besitzt.
        'sOutString : String; Rückmelde-BinString
        'Retour  : Int   ; zu wandelnder Integer
        '---------------------------------------------------------------------------------
        Dim iSingleBit As Integer
        Dim iBinaryResult As Integer = 0
        Dim i As Integer
        '
        '---- Bin wert auf richtige Länge erweitern (damit For-Next funktioniert)
        While sOutString.Length < iBitNum
            sOutString = "0" + sOutString
        End While
        '
        '---- Bin wert bis Ende abarbeiten
        For i = 0 To iBitNum - 1
            iSingleBit = CInt(sOutString.Substring(i, 1))
            'Bei Fehler Resultat =0
            If iSingleBit > &H1 Then Return 0
            iBinaryResult = iBinaryResult * 2 + iSingleBit
        Next
        Bin2Int = iBinaryResult
    End Function

    Friend Sub Int2Degree(ByVal iBitNum As Integer, ByVal iValue As Integer, ByRef sOutString As String)
        'Wandelt Integer in Degree wert um.
        'Parameter iBitNum : Int   ; Anzahl Bit welche die Variable besitzt.
        'iValue  : Int   ; Zu wandelndes Integer
        'sOutSt. : String; Rückmelde-DegreeString
        '--------------------------------------------------------------------------------
        Select Case iBitNum

            Case 8
                sOutString = (iValue * 360.0 / &HFF).ToString("0.000")
            Case 12
                sOutString = (iValue * 360.0 / &HFFF).ToString("0.000")
            Case 16
                sOutString = (iValue * 360.0 / &HFFFF).ToString("0.000")
        End Select
    End Sub

    Friend Function Int2Degree(ByVal iBitNum As Integer, ByVal iValue As Integer) As String
        'Wandelt Integer in Degree wert um.
        'Parameter iBitNum : Int   ; Anzahl Bit welche die Variable besitzt.
        'iValue  : Int   ; Zu wandelndes Integer
        'Retour  : String; Rückmelde-DegreeString
        '---------------------------------------------------------------------------------

        Select Case iBitNum

            Case 8
                Return (iValue * 360.0 / &HFF).ToString("0.000")
            Case 12
                Return (iValue * 360.0 / &HFFF).ToString("0.000")
            Case 16
                Return (iValue * 360.0 / &HFFFF).ToString("0.000")
        End Select
    End Function

    Friend Function Degree2Int(ByVal iBitNum As Integer, ByVal sOutString As String) As Integer
        'Wandelt Degree in Integer wert um.
        'Parameter iBitNum : Int   ; Anzahl Bit welche die Variable besitzt.
        'sOutString : String; Rückmelde-DegreeString
        'Retour  : Int   ; zu wandelnder Integer
        '----------------------------------------------------------------------------------
        Dim iDegValue As Integer
        '
        Select Case iBitNum
            Case 8
                iDegValue = Convert.ToDouble(sOutString) / 360 * &HFF
                Degree2Int = &HFF And iDegValue
            Case 12
                iDegValue = Convert.ToDouble(sOutString) / 360 * &HFFF
                Degree2Int = &HFFF And iDegValue
            Case 16
                iDegValue = Convert.ToDouble(sOutString) / 360 * &HFFFF
                Degree2Int = &HFFFF And iDegValue
        End Select
    End Function

    Friend Function Unsign2Sign(ByVal iBitNum As Integer, ByVal iValue As Integer) As Integer
        'Gibt das Integer im Vorzeichen zurück
        'Parameter iBitNum : Int; Anzahl Bit welche die Variable besitzt.
        '          iValue  : Int; zu wandelnder Integer
        'Retour:           : Int; gewandelter Integer
        '--------------------------------------------------------------------------------
        Select Case iBitNum
            Case 8
                If iValue > &H7F Then Return (-(&HFF - iValue + 1))
            Case 16
                If iValue > &H7FFF Then Return (-(&HFFFF - iValue + 1))
        End Select
        Return iValue
    End Function

    Friend Function Sign2Unsign(ByVal iBitNum As Integer, ByVal iValue As Integer) As Integer
        'Gibt das Integer ohne Vorzeichen zurück
        'Parameter iBitNum : Int; Anzahl Bit welche die Variable besitzt.
        '          iValue  : Int; zu wandelnder Integer
        '--------------------------------------------------------------------------------
        Select Case iBitNum
            Case 8
                iValue = &HFF And iValue
            Case 16
                iValue = &HFFFF And iValue
            Case Else
                iValue = -1
        End Select
        Return iValue
    End Function
#End Region

    Public Sub SplitPath(ByVal sFull As String, ByRef sPath As String, ByRef sFName As String)
        Dim ind As Integer
        sPath = ""
        sFName = sFull
        While True
            ind = sFName.IndexOf("\")
            If ind = -1 Then
                Exit While
            Else
                sPath = sPath & sFName.Substring(0, ind + 1)
                sFName = sFName.Remove(0, ind + 1)
            End If
        End While
    End Sub
    Public Function CurCulture() As String
        Return Threading.Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName.ToLower
    End Function
End Class
