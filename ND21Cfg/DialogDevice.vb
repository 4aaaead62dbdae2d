Imports Microsoft.Win32

Public Class DialogDevice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' False until setmap finishes, so values set while loading neither reconnect nor write back to
    ''' the registry.
    ''' </summary>
    Private bLoaded As Boolean
    Private map As C_NBMap
    Private net, addr As Integer

    Private Key As Microsoft.Win32.RegistryKey

#Region " Windows Form "

    Public Sub New(ByRef m As C_NBMap)
        MyBase.New()
        InitializeComponent()

        CenterToScreen()

        setmap(m)
    End Sub

#End Region

#Region " Initialisation " 'Methods

    Private Sub setmap(ByRef m As C_NBMap)
        map = m

        Try
            'Read Registry
            Key = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")

            net = Key.GetValue("NetSystem", C_NBMap.E_Bus.ND_COM1)
            ' The stored NetSystem is the item index, matching the 0..3 that SelectedItemChanged
            ' assigns for COM1..COM4.
            N_NetSystem.SelectedIndex = net

            addr = Key.GetValue("NetAddr", 0)
            ' A stored value outside the control's range throws and falls to the default branch.
            N_NetAddr.Value = addr

        Catch ex As Exception
            'Error Reading Registry Set to Default (COM1, the first item, as GetValue's default)
            net = C_NBMap.E_Bus.ND_COM1
            addr = 0

            N_NetSystem.SelectedIndex = net
            ' Italic text and read-only, disabled fields show that defaults are in use and the
            ' settings cannot be changed: the arrows of a read-only field still would.
            N_NetSystem.Font = New System.Drawing.Font(N_NetSystem.Font, System.Drawing.FontStyle.Italic)
            N_NetSystem.ReadOnly = True
            N_NetSystem.Enabled = False
            N_NetAddr.Value = addr
            N_NetAddr.Font = New System.Drawing.Font(N_NetAddr.Font, System.Drawing.FontStyle.Italic)
            N_NetAddr.ReadOnly = True
            N_NetAddr.Enabled = False
            map.logPrintf("DialogDevice:Cannot read Registry")
        End Try

        ' Connect once with the loaded or default values; the change handlers skipped this while
        ' bLoaded was False.
        SetConnection(net, addr)
        'initialisation complete (writing on change necessary)
        bLoaded = True
    End Sub

#End Region

#Region " Get Values "

    Function getNetName() As String
        Return CStr(N_NetSystem.SelectedItem)
    End Function

    Function getAddrName() As String
        Return N_NetAddr.Value.ToString
    End Function

#End Region

#Region " Events "

    Private Sub N_NETADDR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles N_NetAddr.ValueChanged
        addr = N_NetAddr.Value

        If bLoaded Then
            SetConnection(net, addr)
            ' under Mono a Close of this key elsewhere invalidates the kept handle
            Key = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            Key.SetValue("NetAddr", addr)
        End If
    End Sub

    Private Sub N_NetSystem_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles N_NetSystem.SelectedItemChanged
        Dim item As Object = N_NetSystem.SelectedItem
        ' An unmatched item leaves net unchanged.
        Select Case item
            Case "COM1"
                net = 0
            Case "COM2"
                net = 1
            Case "COM3"
                net = 2
            Case "COM4"
                net = 3
        End Select

        If bLoaded Then
            SetConnection(net, addr)
            ' under Mono a Close of this key elsewhere invalidates the kept handle
            Key = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            Key.SetValue("NetSystem", net)
        End If
    End Sub

#End Region

#Region " Private "

    Private Sub DialogDevice_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
    Handles MyBase.Closing
        ' The dialog is only hidden, so it can be shown again with its state; Key is closed in
        ' Dispose.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub SetConnection(ByVal net As Integer, ByVal addr As Integer)
        map.setConnection(C_NBMap.E_MainIndex.GLOBAL, net, addr, C_NBMap.E_Priority.NBP_HIGH)
        map.setConnection(C_NBMap.E_MainIndex.LOCAL, net, addr, C_NBMap.E_Priority.NBP_MEDIUM)
        map.setConnection(C_NBMap.E_MainIndex.SCOPE, net, addr, C_NBMap.E_Priority.NBP_MEDIUM)
        map.setConnection(C_NBMap.E_MainIndex.LOCAL_DATA, net, addr, C_NBMap.E_Priority.NBP_LOW)
        map.setConnection(C_NBMap.E_MainIndex.SCOPE_DATA, net, addr, C_NBMap.E_Priority.NBP_LOW)
        map.setConnection(C_NBMap.E_MainIndex.PARAMETER, net, addr, C_NBMap.E_Priority.NBP_LOW)

        map.setConnection(C_NBMap.E_MainIndex.GLOBAL_INFO, net, 255, C_NBMap.E_Priority.NBP_LOW)
    End Sub

    Private Sub N_NetAddr_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
     Handles N_NetAddr.MouseDown
        ' Keeps the address below BusAddr, e.g. BusAddr 32 and value 40 gives 31; each change
        ' saves and reconnects through ValueChanged.
        Dim BusAddr As Integer = map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_COUNT)

        If BusAddr > 0 Then
            If N_NetAddr.Maximum > BusAddr - 1 Then
                If N_NetAddr.Value > BusAddr - 1 Then
                    N_NetAddr.Value = BusAddr - 1
                End If     'set to max possible addr
            End If         'is ok
        Else
            N_NetAddr.Value = 0
        End If
    End Sub

#End Region
End Class
