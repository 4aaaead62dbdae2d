Imports System.ComponentModel

Partial Public Class DialogInfo

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form Designer erforderlich.
        InitializeComponent()
        ' Must follow InitializeComponent, which sets these texts from resources.
        Label1.Text = "ND21Cfg"
        Label2.Text = Application.ProductVersion

        CenterToScreen()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    Private Sub DialogInfo_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        ' Cancelling keeps this instance usable; Hide still ends ShowDialog, so the window can be
        ' shown again.
        e.Cancel = True
        Me.Hide()
    End Sub

    Public Sub MyShowDialog()
        CenterToScreen()
        ShowDialog()
    End Sub
End Class
