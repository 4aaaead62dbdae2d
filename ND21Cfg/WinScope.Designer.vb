Partial Class WinScope
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents LB_Hold As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(WinScope))
        Me.LB_Hold = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LB_Hold
        '
        Me.LB_Hold.AccessibleDescription = CType(resources.GetObject("LB_Hold.AccessibleDescription"), String)
        Me.LB_Hold.AccessibleName = CType(resources.GetObject("LB_Hold.AccessibleName"), String)
        Me.LB_Hold.Anchor = CType(resources.GetObject("LB_Hold.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Hold.AutoSize = CType(resources.GetObject("LB_Hold.AutoSize"), Boolean)
        Me.LB_Hold.BackColor = System.Drawing.Color.Transparent
        Me.LB_Hold.Dock = CType(resources.GetObject("LB_Hold.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Hold.Enabled = CType(resources.GetObject("LB_Hold.Enabled"), Boolean)
        Me.LB_Hold.Font = CType(resources.GetObject("LB_Hold.Font"), System.Drawing.Font)
        Me.LB_Hold.ForeColor = System.Drawing.Color.Red
        Me.LB_Hold.Image = CType(resources.GetObject("LB_Hold.Image"), System.Drawing.Image)
        Me.LB_Hold.ImageAlign = CType(resources.GetObject("LB_Hold.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Hold.ImageIndex = CType(resources.GetObject("LB_Hold.ImageIndex"), Integer)
        Me.LB_Hold.ImeMode = CType(resources.GetObject("LB_Hold.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Hold.Location = CType(resources.GetObject("LB_Hold.Location"), System.Drawing.Point)
        Me.LB_Hold.Name = "LB_Hold"
        Me.LB_Hold.RightToLeft = CType(resources.GetObject("LB_Hold.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Hold.Size = CType(resources.GetObject("LB_Hold.Size"), System.Drawing.Size)
        Me.LB_Hold.TabIndex = CType(resources.GetObject("LB_Hold.TabIndex"), Integer)
        Me.LB_Hold.Text = resources.GetString("LB_Hold.Text")
        Me.LB_Hold.TextAlign = CType(resources.GetObject("LB_Hold.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Hold.Visible = CType(resources.GetObject("LB_Hold.Visible"), Boolean)
        '
        'WinScope
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_Hold})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "WinScope"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
