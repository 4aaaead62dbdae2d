Partial Public Class DialogIpKonfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not Key Is Nothing Then Key.Close()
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
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ChkBxLocal As System.Windows.Forms.CheckBox
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents AbbrBtn As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DialogIpKonfig))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.OkBtn = New System.Windows.Forms.Button
        Me.AbbrBtn = New System.Windows.Forms.Button
        Me.ChkBxLocal = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = CType(resources.GetObject("TextBox1.AccessibleDescription"), String)
        Me.TextBox1.AccessibleName = CType(resources.GetObject("TextBox1.AccessibleName"), String)
        Me.TextBox1.Anchor = CType(resources.GetObject("TextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.AutoSize = CType(resources.GetObject("TextBox1.AutoSize"), Boolean)
        Me.TextBox1.BackgroundImage = CType(resources.GetObject("TextBox1.BackgroundImage"), System.Drawing.Image)
        Me.TextBox1.Dock = CType(resources.GetObject("TextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox1.Enabled = CType(resources.GetObject("TextBox1.Enabled"), Boolean)
        Me.TextBox1.Font = CType(resources.GetObject("TextBox1.Font"), System.Drawing.Font)
        Me.TextBox1.ImeMode = CType(resources.GetObject("TextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox1.Location = CType(resources.GetObject("TextBox1.Location"), System.Drawing.Point)
        Me.TextBox1.MaxLength = CType(resources.GetObject("TextBox1.MaxLength"), Integer)
        Me.TextBox1.Multiline = CType(resources.GetObject("TextBox1.Multiline"), Boolean)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = CType(resources.GetObject("TextBox1.PasswordChar"), Char)
        Me.TextBox1.RightToLeft = CType(resources.GetObject("TextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox1.ScrollBars = CType(resources.GetObject("TextBox1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox1.Size = CType(resources.GetObject("TextBox1.Size"), System.Drawing.Size)
        Me.TextBox1.TabIndex = CType(resources.GetObject("TextBox1.TabIndex"), Integer)
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.TextAlign = CType(resources.GetObject("TextBox1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox1.Visible = CType(resources.GetObject("TextBox1.Visible"), Boolean)
        Me.TextBox1.WordWrap = CType(resources.GetObject("TextBox1.WordWrap"), Boolean)
        '
        'OkBtn
        '
        Me.OkBtn.AccessibleDescription = CType(resources.GetObject("OkBtn.AccessibleDescription"), String)
        Me.OkBtn.AccessibleName = CType(resources.GetObject("OkBtn.AccessibleName"), String)
        Me.OkBtn.Anchor = CType(resources.GetObject("OkBtn.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.OkBtn.BackgroundImage = CType(resources.GetObject("OkBtn.BackgroundImage"), System.Drawing.Image)
        Me.OkBtn.Dock = CType(resources.GetObject("OkBtn.Dock"), System.Windows.Forms.DockStyle)
        Me.OkBtn.Enabled = CType(resources.GetObject("OkBtn.Enabled"), Boolean)
        Me.OkBtn.FlatStyle = CType(resources.GetObject("OkBtn.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.OkBtn.Font = CType(resources.GetObject("OkBtn.Font"), System.Drawing.Font)
        Me.OkBtn.Image = CType(resources.GetObject("OkBtn.Image"), System.Drawing.Image)
        Me.OkBtn.ImageAlign = CType(resources.GetObject("OkBtn.ImageAlign"), System.Drawing.ContentAlignment)
        Me.OkBtn.ImageIndex = CType(resources.GetObject("OkBtn.ImageIndex"), Integer)
        Me.OkBtn.ImeMode = CType(resources.GetObject("OkBtn.ImeMode"), System.Windows.Forms.ImeMode)
        Me.OkBtn.Location = CType(resources.GetObject("OkBtn.Location"), System.Drawing.Point)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.RightToLeft = CType(resources.GetObject("OkBtn.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.OkBtn.Size = CType(resources.GetObject("OkBtn.Size"), System.Drawing.Size)
        Me.OkBtn.TabIndex = CType(resources.GetObject("OkBtn.TabIndex"), Integer)
        Me.OkBtn.Text = resources.GetString("OkBtn.Text")
        Me.OkBtn.TextAlign = CType(resources.GetObject("OkBtn.TextAlign"), System.Drawing.ContentAlignment)
        Me.OkBtn.Visible = CType(resources.GetObject("OkBtn.Visible"), Boolean)
        '
        'AbbrBtn
        '
        Me.AbbrBtn.AccessibleDescription = CType(resources.GetObject("AbbrBtn.AccessibleDescription"), String)
        Me.AbbrBtn.AccessibleName = CType(resources.GetObject("AbbrBtn.AccessibleName"), String)
        Me.AbbrBtn.Anchor = CType(resources.GetObject("AbbrBtn.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AbbrBtn.BackgroundImage = CType(resources.GetObject("AbbrBtn.BackgroundImage"), System.Drawing.Image)
        Me.AbbrBtn.Dock = CType(resources.GetObject("AbbrBtn.Dock"), System.Windows.Forms.DockStyle)
        Me.AbbrBtn.Enabled = CType(resources.GetObject("AbbrBtn.Enabled"), Boolean)
        Me.AbbrBtn.FlatStyle = CType(resources.GetObject("AbbrBtn.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.AbbrBtn.Font = CType(resources.GetObject("AbbrBtn.Font"), System.Drawing.Font)
        Me.AbbrBtn.Image = CType(resources.GetObject("AbbrBtn.Image"), System.Drawing.Image)
        Me.AbbrBtn.ImageAlign = CType(resources.GetObject("AbbrBtn.ImageAlign"), System.Drawing.ContentAlignment)
        Me.AbbrBtn.ImageIndex = CType(resources.GetObject("AbbrBtn.ImageIndex"), Integer)
        Me.AbbrBtn.ImeMode = CType(resources.GetObject("AbbrBtn.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AbbrBtn.Location = CType(resources.GetObject("AbbrBtn.Location"), System.Drawing.Point)
        Me.AbbrBtn.Name = "AbbrBtn"
        Me.AbbrBtn.RightToLeft = CType(resources.GetObject("AbbrBtn.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AbbrBtn.Size = CType(resources.GetObject("AbbrBtn.Size"), System.Drawing.Size)
        Me.AbbrBtn.TabIndex = CType(resources.GetObject("AbbrBtn.TabIndex"), Integer)
        Me.AbbrBtn.Text = resources.GetString("AbbrBtn.Text")
        Me.AbbrBtn.TextAlign = CType(resources.GetObject("AbbrBtn.TextAlign"), System.Drawing.ContentAlignment)
        Me.AbbrBtn.Visible = CType(resources.GetObject("AbbrBtn.Visible"), Boolean)
        '
        'ChkBxLocal
        '
        Me.ChkBxLocal.AccessibleDescription = CType(resources.GetObject("ChkBxLocal.AccessibleDescription"), String)
        Me.ChkBxLocal.AccessibleName = CType(resources.GetObject("ChkBxLocal.AccessibleName"), String)
        Me.ChkBxLocal.Anchor = CType(resources.GetObject("ChkBxLocal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ChkBxLocal.Appearance = CType(resources.GetObject("ChkBxLocal.Appearance"), System.Windows.Forms.Appearance)
        Me.ChkBxLocal.BackgroundImage = CType(resources.GetObject("ChkBxLocal.BackgroundImage"), System.Drawing.Image)
        Me.ChkBxLocal.CheckAlign = CType(resources.GetObject("ChkBxLocal.CheckAlign"), System.Drawing.ContentAlignment)
        Me.ChkBxLocal.Checked = True
        Me.ChkBxLocal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBxLocal.Dock = CType(resources.GetObject("ChkBxLocal.Dock"), System.Windows.Forms.DockStyle)
        Me.ChkBxLocal.Enabled = CType(resources.GetObject("ChkBxLocal.Enabled"), Boolean)
        Me.ChkBxLocal.FlatStyle = CType(resources.GetObject("ChkBxLocal.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ChkBxLocal.Font = CType(resources.GetObject("ChkBxLocal.Font"), System.Drawing.Font)
        Me.ChkBxLocal.Image = CType(resources.GetObject("ChkBxLocal.Image"), System.Drawing.Image)
        Me.ChkBxLocal.ImageAlign = CType(resources.GetObject("ChkBxLocal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ChkBxLocal.ImageIndex = CType(resources.GetObject("ChkBxLocal.ImageIndex"), Integer)
        Me.ChkBxLocal.ImeMode = CType(resources.GetObject("ChkBxLocal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ChkBxLocal.Location = CType(resources.GetObject("ChkBxLocal.Location"), System.Drawing.Point)
        Me.ChkBxLocal.Name = "ChkBxLocal"
        Me.ChkBxLocal.RightToLeft = CType(resources.GetObject("ChkBxLocal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ChkBxLocal.Size = CType(resources.GetObject("ChkBxLocal.Size"), System.Drawing.Size)
        Me.ChkBxLocal.TabIndex = CType(resources.GetObject("ChkBxLocal.TabIndex"), Integer)
        Me.ChkBxLocal.Text = resources.GetString("ChkBxLocal.Text")
        Me.ChkBxLocal.TextAlign = CType(resources.GetObject("ChkBxLocal.TextAlign"), System.Drawing.ContentAlignment)
        Me.ChkBxLocal.Visible = CType(resources.GetObject("ChkBxLocal.Visible"), Boolean)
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
        'DialogIpKonfig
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.ChkBxLocal, Me.OkBtn, Me.TextBox1, Me.AbbrBtn})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "DialogIpKonfig"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

End Class
