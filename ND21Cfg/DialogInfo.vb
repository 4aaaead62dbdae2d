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
        ' The result ends ShowDialog; under Mono a bare Hide leaves the main window disabled.
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub DialogInfo_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        ' A modal form is only hidden by Close, so the instance stays usable; cancelling there
        ' would leave the main window disabled under Mono. A modeless one is hidden instead.
        e.Cancel = Not Me.Modal
        Me.Hide()
    End Sub

    Public Sub MyShowDialog()
        CenterToScreen()
        ShowDialog()
    End Sub
End Class
