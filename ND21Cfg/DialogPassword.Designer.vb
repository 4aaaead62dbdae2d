Partial Class DialogPassword
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents BN_Cancel As System.Windows.Forms.Button
	Friend WithEvents BN_OK As System.Windows.Forms.Button
	Friend WithEvents TB_Pswd As System.Windows.Forms.TextBox

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DialogPassword))
		Me.Label1 = New System.Windows.Forms.Label
		Me.TB_Pswd = New System.Windows.Forms.TextBox
		Me.BN_OK = New System.Windows.Forms.Button
		Me.BN_Cancel = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.AccessibleDescription = CType(resources.GetObject("Label1.AccessibleDescription"), String)
		Me.Label1.AccessibleName = CType(resources.GetObject("Label1.AccessibleName"), String)
		Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
		Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
		Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
		Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
		Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
		Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
		Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
		Me.Label1.Text = resources.GetString("Label1.Text")
		Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
		'
		'TB_Pswd
		'
		Me.TB_Pswd.AccessibleDescription = CType(resources.GetObject("TB_Pswd.AccessibleDescription"), String)
		Me.TB_Pswd.AccessibleName = CType(resources.GetObject("TB_Pswd.AccessibleName"), String)
		Me.TB_Pswd.Anchor = CType(resources.GetObject("TB_Pswd.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.TB_Pswd.AutoSize = CType(resources.GetObject("TB_Pswd.AutoSize"), Boolean)
		Me.TB_Pswd.BackgroundImage = CType(resources.GetObject("TB_Pswd.BackgroundImage"), System.Drawing.Image)
		Me.TB_Pswd.Dock = CType(resources.GetObject("TB_Pswd.Dock"), System.Windows.Forms.DockStyle)
		Me.TB_Pswd.Enabled = CType(resources.GetObject("TB_Pswd.Enabled"), Boolean)
		Me.TB_Pswd.Font = CType(resources.GetObject("TB_Pswd.Font"), System.Drawing.Font)
		Me.TB_Pswd.ImeMode = CType(resources.GetObject("TB_Pswd.ImeMode"), System.Windows.Forms.ImeMode)
		Me.TB_Pswd.Location = CType(resources.GetObject("TB_Pswd.Location"), System.Drawing.Point)
		Me.TB_Pswd.MaxLength = CType(resources.GetObject("TB_Pswd.MaxLength"), Integer)
		Me.TB_Pswd.Multiline = CType(resources.GetObject("TB_Pswd.Multiline"), Boolean)
		Me.TB_Pswd.Name = "TB_Pswd"
		Me.TB_Pswd.PasswordChar = CType(resources.GetObject("TB_Pswd.PasswordChar"), Char)
		Me.TB_Pswd.RightToLeft = CType(resources.GetObject("TB_Pswd.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.TB_Pswd.ScrollBars = CType(resources.GetObject("TB_Pswd.ScrollBars"), System.Windows.Forms.ScrollBars)
		Me.TB_Pswd.Size = CType(resources.GetObject("TB_Pswd.Size"), System.Drawing.Size)
		Me.TB_Pswd.TabIndex = CType(resources.GetObject("TB_Pswd.TabIndex"), Integer)
		Me.TB_Pswd.Text = resources.GetString("TB_Pswd.Text")
		Me.TB_Pswd.TextAlign = CType(resources.GetObject("TB_Pswd.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.TB_Pswd.Visible = CType(resources.GetObject("TB_Pswd.Visible"), Boolean)
		Me.TB_Pswd.WordWrap = CType(resources.GetObject("TB_Pswd.WordWrap"), Boolean)
		'
		'BN_OK
		'
		Me.BN_OK.AccessibleDescription = CType(resources.GetObject("BN_OK.AccessibleDescription"), String)
		Me.BN_OK.AccessibleName = CType(resources.GetObject("BN_OK.AccessibleName"), String)
		Me.BN_OK.Anchor = CType(resources.GetObject("BN_OK.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.BN_OK.BackgroundImage = CType(resources.GetObject("BN_OK.BackgroundImage"), System.Drawing.Image)
		Me.BN_OK.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.BN_OK.Dock = CType(resources.GetObject("BN_OK.Dock"), System.Windows.Forms.DockStyle)
		Me.BN_OK.Enabled = CType(resources.GetObject("BN_OK.Enabled"), Boolean)
		Me.BN_OK.FlatStyle = CType(resources.GetObject("BN_OK.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.BN_OK.Font = CType(resources.GetObject("BN_OK.Font"), System.Drawing.Font)
		Me.BN_OK.Image = CType(resources.GetObject("BN_OK.Image"), System.Drawing.Image)
		Me.BN_OK.ImageAlign = CType(resources.GetObject("BN_OK.ImageAlign"), System.Drawing.ContentAlignment)
		Me.BN_OK.ImageIndex = CType(resources.GetObject("BN_OK.ImageIndex"), Integer)
		Me.BN_OK.ImeMode = CType(resources.GetObject("BN_OK.ImeMode"), System.Windows.Forms.ImeMode)
		Me.BN_OK.Location = CType(resources.GetObject("BN_OK.Location"), System.Drawing.Point)
		Me.BN_OK.Name = "BN_OK"
		Me.BN_OK.RightToLeft = CType(resources.GetObject("BN_OK.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.BN_OK.Size = CType(resources.GetObject("BN_OK.Size"), System.Drawing.Size)
		Me.BN_OK.TabIndex = CType(resources.GetObject("BN_OK.TabIndex"), Integer)
		Me.BN_OK.Text = resources.GetString("BN_OK.Text")
		Me.BN_OK.TextAlign = CType(resources.GetObject("BN_OK.TextAlign"), System.Drawing.ContentAlignment)
		Me.BN_OK.Visible = CType(resources.GetObject("BN_OK.Visible"), Boolean)
		'
		'BN_Cancel
		'
		Me.BN_Cancel.AccessibleDescription = CType(resources.GetObject("BN_Cancel.AccessibleDescription"), String)
		Me.BN_Cancel.AccessibleName = CType(resources.GetObject("BN_Cancel.AccessibleName"), String)
		Me.BN_Cancel.Anchor = CType(resources.GetObject("BN_Cancel.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.BN_Cancel.BackgroundImage = CType(resources.GetObject("BN_Cancel.BackgroundImage"), System.Drawing.Image)
		Me.BN_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.BN_Cancel.Dock = CType(resources.GetObject("BN_Cancel.Dock"), System.Windows.Forms.DockStyle)
		Me.BN_Cancel.Enabled = CType(resources.GetObject("BN_Cancel.Enabled"), Boolean)
		Me.BN_Cancel.FlatStyle = CType(resources.GetObject("BN_Cancel.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.BN_Cancel.Font = CType(resources.GetObject("BN_Cancel.Font"), System.Drawing.Font)
		Me.BN_Cancel.Image = CType(resources.GetObject("BN_Cancel.Image"), System.Drawing.Image)
		Me.BN_Cancel.ImageAlign = CType(resources.GetObject("BN_Cancel.ImageAlign"), System.Drawing.ContentAlignment)
		Me.BN_Cancel.ImageIndex = CType(resources.GetObject("BN_Cancel.ImageIndex"), Integer)
		Me.BN_Cancel.ImeMode = CType(resources.GetObject("BN_Cancel.ImeMode"), System.Windows.Forms.ImeMode)
		Me.BN_Cancel.Location = CType(resources.GetObject("BN_Cancel.Location"), System.Drawing.Point)
		Me.BN_Cancel.Name = "BN_Cancel"
		Me.BN_Cancel.RightToLeft = CType(resources.GetObject("BN_Cancel.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.BN_Cancel.Size = CType(resources.GetObject("BN_Cancel.Size"), System.Drawing.Size)
		Me.BN_Cancel.TabIndex = CType(resources.GetObject("BN_Cancel.TabIndex"), Integer)
		Me.BN_Cancel.Text = resources.GetString("BN_Cancel.Text")
		Me.BN_Cancel.TextAlign = CType(resources.GetObject("BN_Cancel.TextAlign"), System.Drawing.ContentAlignment)
		Me.BN_Cancel.Visible = CType(resources.GetObject("BN_Cancel.Visible"), Boolean)
		'
		'DialogPassword
		'
		Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
		Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
		Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
		Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
		Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
		Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_OK, Me.TB_Pswd, Me.Label1, Me.BN_Cancel})
		Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
		Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
		Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
		Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
		Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
		Me.Name = "DialogPassword"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ShowInTaskbar = False
		Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
		Me.Text = resources.GetString("$this.Text")
		Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
		Me.ResumeLayout(False)

	End Sub
End Class
