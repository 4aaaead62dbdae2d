Public Class DialogPassword
    Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
	End Sub

    '------------------------------------------------
    ' Returns the entered password and clears the box
    Public Function ReadEnteredPswd() As String
        Dim s As String
        s = TB_Pswd.Text
        ' Clearing after the copy means a second call returns an empty string, not the password
        ' again.
        TB_Pswd.Text = String.Empty
        Return s
    End Function

    '------------------------------------------------
    ' Centers the window and makes it show
    Public Function MyShowDialog() As DialogResult
        ' Center the form on the screen first...
        CenterToScreen()
        ' Then show the form as you would any other...
        Return ShowDialog()
    End Function


    '------------------------------------------------
    ' Handles the case, when you press Enter or Escape
    Private Sub TB_Pswd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Pswd.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' BN_OK carries DialogResult.OK, so clicking it closes the dialog and ShowDialog
            ' returns OK.
            BN_OK.PerformClick()
        ElseIf e.KeyCode = Keys.Escape Then
            ' Likewise BN_Cancel makes ShowDialog return Cancel.
            BN_Cancel.PerformClick()
        End If
    End Sub

    Private Sub TB_Pswd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Pswd.TextChanged
    End Sub
End Class
