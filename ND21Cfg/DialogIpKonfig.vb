Imports System.ComponentModel
Imports Microsoft.Win32

Partial Public Class DialogIpKonfig

    Public Sub New(ByRef m As C_NBMap)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        CenterToScreen()

        'Add any initialization after the InitializeComponent() call

        setmap(m)

    End Sub

#Region "Variablen"

    Private Const LocalIp As String = "127.0.0.1"
    Private IpAdrAkt As String
    Private bRegistryOpen As Boolean
    Private map As C_NBMap
    Private Key As RegistryKey

#End Region

#Region "Methoden"

    ''' <summary>
    ''' Centred again on each call, since the hidden form keeps its last position.
    ''' </summary>
    Public Overloads Function ShowDialog() As DialogResult
        ' Startposition des Dialogs im Mittelpunkt des Bildschirms.
        CenterToScreen()
        ' Rückgabewert von Methoden ShowDialog der Base-Klasse
        Return MyBase.ShowDialog()
    End Function

#End Region

#Region "Ereignisse"

    ' Ereignis zum Auslösen des konstruktors
    ' bei Aufruf wird, Dialog immer geladen.
    Private Sub DialogIpKonfig_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        ' The form is only hidden and can be shown again (a modal one by Close itself). It stays
        ' open with a warning while the box holds an address that was not accepted.
        e.Cancel = True
        If Not String.Compare(TextBox1.Text, IpAdrAkt) = 0 Then
            Dim mgr As New Resources.ResourceManager("ND21Cfg.MessageMBX", GetType(C_Dictionary).Assembly)
            MessageBox.Show(mgr.GetString("CancelCloseDiaIP"), "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            e.Cancel = Not Me.Modal
            Me.Hide()
        End If
    End Sub

    Private Sub AbbrBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbbrBtn.Click
        ' Cancel discards the edit and restores the last accepted address.
        TextBox1.Text = IpAdrAkt

        ' Local ticked only for the local address, as setmap does
        ChkBxLocal.Checked = (String.Compare(IpAdrAkt, LocalIp) = 0)

        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub

    ' Dialogaufruf
    Private Sub DialogIpKonfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If ChkBxLocal.Checked Then
            TextBox1.Text = LocalIp

            TextBox1.ReadOnly = True

            TextBox1.Font = New System.Drawing.Font(TextBox1.Font, FontStyle.Italic)
        End If
    End Sub

    Private Sub ChkBxLocal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkBxLocal.CheckedChanged
        If ChkBxLocal.Checked Then
            TextBox1.Text = LocalIp

            TextBox1.ReadOnly = True

            TextBox1.Font = New System.Drawing.Font(TextBox1.Font, FontStyle.Italic)
        Else
            TextBox1.ReadOnly = False

            TextBox1.Font = New System.Drawing.Font(TextBox1.Font, FontStyle.Regular)
        End If
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        map.close()
        ' The old connection is closed first. A return of 0 means the address could be opened and
        ' is accepted.
        If map.open(TextBox1.Text) = 0 Then
            IpAdrAkt = TextBox1.Text
            If bRegistryOpen Then
                ' Only an accepted address is written to the registry.
                ' under Mono a Close of this key elsewhere invalidates the kept handle
                Key = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
                Key.SetValue("IpAdresse", IpAdrAkt)
            End If
            If String.Compare(IpAdrAkt, LocalIp) = 0 Then
                ChkBxLocal.Checked = True
            End If
            Me.DialogResult = DialogResult.OK
            Me.Hide()
        Else
            Dim mgr As New Resources.ResourceManager("ND21Cfg.MessageMBX", GetType(C_Dictionary).Assembly)
            MessageBox.Show(mgr.GetString("NotValidIp"), mgr.GetString("ErrorText"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox1.Text = IpAdrAkt
            ' After a rejected address the map is opened again on the last accepted one.
            map.open(IpAdrAkt)
            ChkBxLocal.Checked = (String.Compare(IpAdrAkt, LocalIp) = 0)
        End If
    End Sub

    Private Sub setmap(ByRef m As C_NBMap)
        map = m
        ' State kann Impliziet Registry Key und Speicher in Registry durch value abbilden
        Try
            Key = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            ' Without a stored value the local address is used.
            IpAdrAkt = CStr(Key.GetValue("IpAdresse", LocalIp))
            bRegistryOpen = True
        Catch ex As Exception
            map.logPrintf("DialogIpVerbindung:Cannot read Registry")
        End Try
        TextBox1.Text = IpAdrAkt
        ChkBxLocal.Checked = (String.Compare(IpAdrAkt, LocalIp) = 0)
    End Sub

#End Region

End Class
