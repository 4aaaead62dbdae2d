Partial Class C_ParamPage

#Region " Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

	Private Sub InitializeComponent()
		'
		'C_ParamPage
		'
		Me.Name = "C_ParamPage"
		Me.Size = New System.Drawing.Size(320, 400)

	End Sub

#End Region

End Class
