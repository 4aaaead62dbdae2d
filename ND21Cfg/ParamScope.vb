' A parameter page, derived from C_ParamPage, with oscilloscope-style controls: two channel
' selectors with magnifier boxes, trigger source, level, slope, delay and auto mode, a time base,
' hold, and load/save buttons. The constructor first passes the dictionary and map to the base
' page and builds the controls. It then subscribes to the caller's timer, runs Initialize, and
' finally creates a WinScope from the same map and dictionary. The fields below keep the capture
' state shared between these steps and the timer handler.
Partial Public Class ParamScope
    Inherits C_ParamPage

    Friend WithEvents CB_16Bit As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GB_Channel1 As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Channel2 As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Trigger As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Kanal1 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Kanal2 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Lupe1 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Lupe2 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Trigger As System.Windows.Forms.ComboBox
    Friend WithEvents L_TrigLevel As System.Windows.Forms.Label
    Friend WithEvents TB_TriggerLevel As System.Windows.Forms.TextBox
    Friend WithEvents L_TgrSlope As System.Windows.Forms.Label
    Friend WithEvents BN_Save As System.Windows.Forms.Button
    Friend WithEvents RB_SlopeTrgPos As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SlopeTrgNeg As System.Windows.Forms.RadioButton
    Friend WithEvents CB_AutoTrigger As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_TrigDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents BN_Load As System.Windows.Forms.Button
    Friend WithEvents CB_ZeitBasis As System.Windows.Forms.ComboBox
    Friend WithEvents GB_ZeitBasis As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Hold As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_Setting As System.Windows.Forms.NumericUpDown
    Friend WithEvents CB_Lupe3 As System.Windows.Forms.CheckBox
    Friend WithEvents TB_Note As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GB_IncDiv As System.Windows.Forms.GroupBox
    Friend WithEvents CB_IncDiv As System.Windows.Forms.ComboBox
    Friend WithEvents LB_VScale As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label

    Private m_iSignal1 As Integer
    Private m_iSignal2 As Integer
    Private m_iTrigger As Integer
    Private m_iTimer0 As Integer

    Private m_iLevel As Integer
    Private m_iScope_Status As Integer

    Private m_iDelay As Integer
    Private m_iCnt As Integer

    Private m_bLevelModify As Boolean = False
    Private MyScope As WinScope

    Private MainTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 65 integers, indices 0 through 64.
    ''' </summary>
    Private SCOPE_DATA(64) As Integer
    Private m_bScHold As Boolean

    ''' <summary>
    ''' Auto trigger starts enabled, and the page starts in the stopped recording state with
    ''' parameter update and send modes.
    ''' </summary>
    Private m_bScAutoTrigger As Boolean = True

    Private ScopeState As E_SC_STATE = E_SC_STATE.REC_STOP

    Private ScopeUpdate As E_SC_UPDATE = E_SC_UPDATE.PARAM_UPDATE

    Private ScopeSend As E_SEND_CMD = E_SEND_CMD.PARAM_VAR

    ''' <summary>
    ''' Time base table. In each entry the fourth argument equals the label's time in milliseconds,
    ''' and the first argument is that value divided by 5; for example, "200 ms" gives 200 and 40.
    ''' The list is typed Object(), so entries must be cast to T_TimeFakt when read.
    ''' </summary>
    Private m_TimeFakt As Object() = { _
            New T_TimeFakt(2, "10 ms", 1000, 10), _
            New T_TimeFakt(4, "20 ms", 1000, 20), _
            New T_TimeFakt(6, "30 ms", 1000, 30), _
            New T_TimeFakt(10, "50 ms", 1000, 50), _
            New T_TimeFakt(20, "100 ms", 1400, 100), _
            New T_TimeFakt(40, "200 ms", 1600, 200), _
            New T_TimeFakt(100, "500 ms", 3600, 500), _
            New T_TimeFakt(200, "1 s", 7200, 1000), _
            New T_TimeFakt(0, "???", 2, 0)}

    Dim m_sOldSelection As String
    Dim m_bTriggerSlope As Boolean = True


#Region ".NET Windows Form Designer generated code "


    ''' <summary>
    ''' Initialize runs before MyScope is assigned, so any code it reaches still sees MyScope as
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef Tim As System.Windows.Forms.Timer)
        MyBase.New(d, m)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        MainTimer = Tim
        ' The timer belongs to the caller, and this page adds its own Tick handler to it.
        AddHandler MainTimer.Tick, AddressOf MainTimerTick

        'Add any initialization after the InitializeComponent() call
        Initialize()
        MyScope = New WinScope(m, d)
        ImageIndex = 8
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Designer components are released only on an explicit Dispose (disposing True); the base
    ''' class is disposed in either case.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
