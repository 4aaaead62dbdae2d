Imports Microsoft.Win32
Imports System
Imports System.ComponentModel
Imports System.Data

Public Class DialogZykluszeit
    Dim m_bRegistryOpen As Boolean
    Dim map As C_NBMap
    Dim Key As RegistryKey
    Dim CycleTime As Integer

    Public Sub New(ByRef m As C_NBMap)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.CenterToScreen()
        ParamInit(m)

    End Sub

    Public Overloads Function ShowDialog() As DialogResult
        Me.CenterToScreen()
        Return MyBase.ShowDialog
    End Function

    Private Sub DialogZykluszeit_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' A modal form is only hidden by Close, so the same instance can be shown again; a
        ' modeless one is hidden instead.
        e.Cancel = Not Me.Modal
        Me.Hide()
    End Sub

    Public Sub SetCycleTime(ByVal time As Integer)
        ' Clamp to the slider range in milliseconds; a stored 100 becomes 250.
        If (time > ZyklusZeitBar.Maximum) Then
            CycleTime = ZyklusZeitBar.Maximum
        ElseIf (time < ZyklusZeitBar.Minimum) Then
            CycleTime = ZyklusZeitBar.Minimum
        Else : CycleTime = time
        End If
        ZyklusZeitBar.Value = CycleTime
        ' Milliseconds to seconds, e.g. 1250 shows as "1.25".
        LB_MinimalCycleTime.Text = (CycleTime / 1000.0).ToString("F2")
        CycleTimer.Interval = CycleTime
        ' The flag is still False while ParamInit loads the stored value, so startup does not
        ' write it back.
        If (m_bRegistryOpen = True) Then
            ' under Mono a Close of this key elsewhere invalidates the kept handle
            Key = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            Key.SetValue("ZyklusZeit", CycleTime)
        End If
    End Sub
    Private Sub ZyklusZeitBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZyklusZeitBar.ValueChanged
        SetCycleTime(ZyklusZeitBar.Value)
    End Sub

    Private Sub ParamInit(ByRef m As C_NBMap)
        map = m
        Try
            Key = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            SetCycleTime(Key.GetValue("ZyklusZeit", 250))
            m_bRegistryOpen = True
        Catch e As Exception
            map.logPrintf("DialogZykluszeit:Cannot read Registry")
        End Try
    End Sub
End Class
