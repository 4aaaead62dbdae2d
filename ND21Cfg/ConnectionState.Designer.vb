Partial Class ConnectionState
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PB_Error As System.Windows.Forms.Label

    Friend WithEvents PB_Pending As System.Windows.Forms.Label

    Friend WithEvents MyToolTip As System.Windows.Forms.ToolTip

    Friend WithEvents PB_Ok As System.Windows.Forms.Label

    'REQUIRED by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ConnectionState))
        Me.MyToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PB_Ok = New System.Windows.Forms.Label
        Me.PB_Pending = New System.Windows.Forms.Label
        Me.PB_Error = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'PB_Ok
        '
        Me.PB_Ok.AccessibleDescription = CType(resources.GetObject("PB_Ok.AccessibleDescription"), String)
        Me.PB_Ok.AccessibleName = CType(resources.GetObject("PB_Ok.AccessibleName"), String)
        Me.PB_Ok.Anchor = CType(resources.GetObject("PB_Ok.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PB_Ok.AutoSize = CType(resources.GetObject("PB_Ok.AutoSize"), Boolean)
        Me.PB_Ok.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Ok.Dock = CType(resources.GetObject("PB_Ok.Dock"), System.Windows.Forms.DockStyle)
        Me.PB_Ok.Enabled = CType(resources.GetObject("PB_Ok.Enabled"), Boolean)
        Me.PB_Ok.Font = CType(resources.GetObject("PB_Ok.Font"), System.Drawing.Font)
        Me.PB_Ok.Image = CType(resources.GetObject("PB_Ok.Image"), System.Drawing.Bitmap)
        Me.PB_Ok.ImageAlign = CType(resources.GetObject("PB_Ok.ImageAlign"), System.Drawing.ContentAlignment)
        Me.PB_Ok.ImageIndex = CType(resources.GetObject("PB_Ok.ImageIndex"), Integer)
        Me.PB_Ok.ImeMode = CType(resources.GetObject("PB_Ok.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PB_Ok.Location = CType(resources.GetObject("PB_Ok.Location"), System.Drawing.Point)
        Me.PB_Ok.Name = "PB_Ok"
        Me.PB_Ok.RightToLeft = CType(resources.GetObject("PB_Ok.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PB_Ok.Size = CType(resources.GetObject("PB_Ok.Size"), System.Drawing.Size)
        Me.PB_Ok.TabIndex = CType(resources.GetObject("PB_Ok.TabIndex"), Integer)
        Me.PB_Ok.Text = resources.GetString("PB_Ok.Text")
        Me.PB_Ok.TextAlign = CType(resources.GetObject("PB_Ok.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.PB_Ok, resources.GetString("PB_Ok.ToolTip"))
        Me.PB_Ok.Visible = CType(resources.GetObject("PB_Ok.Visible"), Boolean)
        '
        'PB_Pending
        '
        Me.PB_Pending.AccessibleDescription = CType(resources.GetObject("PB_Pending.AccessibleDescription"), String)
        Me.PB_Pending.AccessibleName = CType(resources.GetObject("PB_Pending.AccessibleName"), String)
        Me.PB_Pending.Anchor = CType(resources.GetObject("PB_Pending.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PB_Pending.AutoSize = CType(resources.GetObject("PB_Pending.AutoSize"), Boolean)
        Me.PB_Pending.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Pending.Dock = CType(resources.GetObject("PB_Pending.Dock"), System.Windows.Forms.DockStyle)
        Me.PB_Pending.Enabled = CType(resources.GetObject("PB_Pending.Enabled"), Boolean)
        Me.PB_Pending.Font = CType(resources.GetObject("PB_Pending.Font"), System.Drawing.Font)
        Me.PB_Pending.Image = CType(resources.GetObject("PB_Pending.Image"), System.Drawing.Bitmap)
        Me.PB_Pending.ImageAlign = CType(resources.GetObject("PB_Pending.ImageAlign"), System.Drawing.ContentAlignment)
        Me.PB_Pending.ImageIndex = CType(resources.GetObject("PB_Pending.ImageIndex"), Integer)
        Me.PB_Pending.ImeMode = CType(resources.GetObject("PB_Pending.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PB_Pending.Location = CType(resources.GetObject("PB_Pending.Location"), System.Drawing.Point)
        Me.PB_Pending.Name = "PB_Pending"
        Me.PB_Pending.RightToLeft = CType(resources.GetObject("PB_Pending.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PB_Pending.Size = CType(resources.GetObject("PB_Pending.Size"), System.Drawing.Size)
        Me.PB_Pending.TabIndex = CType(resources.GetObject("PB_Pending.TabIndex"), Integer)
        Me.PB_Pending.Text = resources.GetString("PB_Pending.Text")
        Me.PB_Pending.TextAlign = CType(resources.GetObject("PB_Pending.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.PB_Pending, resources.GetString("PB_Pending.ToolTip"))
        Me.PB_Pending.Visible = CType(resources.GetObject("PB_Pending.Visible"), Boolean)
        '
        'PB_Error
        '
        Me.PB_Error.AccessibleDescription = CType(resources.GetObject("PB_Error.AccessibleDescription"), String)
        Me.PB_Error.AccessibleName = CType(resources.GetObject("PB_Error.AccessibleName"), String)
        Me.PB_Error.Anchor = CType(resources.GetObject("PB_Error.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PB_Error.AutoSize = CType(resources.GetObject("PB_Error.AutoSize"), Boolean)
        Me.PB_Error.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Error.Dock = CType(resources.GetObject("PB_Error.Dock"), System.Windows.Forms.DockStyle)
        Me.PB_Error.Enabled = CType(resources.GetObject("PB_Error.Enabled"), Boolean)
        Me.PB_Error.Font = CType(resources.GetObject("PB_Error.Font"), System.Drawing.Font)
        Me.PB_Error.Image = CType(resources.GetObject("PB_Error.Image"), System.Drawing.Bitmap)
        Me.PB_Error.ImageAlign = CType(resources.GetObject("PB_Error.ImageAlign"), System.Drawing.ContentAlignment)
        Me.PB_Error.ImageIndex = CType(resources.GetObject("PB_Error.ImageIndex"), Integer)
        Me.PB_Error.ImeMode = CType(resources.GetObject("PB_Error.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PB_Error.Location = CType(resources.GetObject("PB_Error.Location"), System.Drawing.Point)
        Me.PB_Error.Name = "PB_Error"
        Me.PB_Error.RightToLeft = CType(resources.GetObject("PB_Error.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PB_Error.Size = CType(resources.GetObject("PB_Error.Size"), System.Drawing.Size)
        Me.PB_Error.TabIndex = CType(resources.GetObject("PB_Error.TabIndex"), Integer)
        Me.PB_Error.Text = resources.GetString("PB_Error.Text")
        Me.PB_Error.TextAlign = CType(resources.GetObject("PB_Error.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.PB_Error, resources.GetString("PB_Error.ToolTip"))
        Me.PB_Error.Visible = CType(resources.GetObject("PB_Error.Visible"), Boolean)
        '
        'ConnectionState
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PB_Ok, Me.PB_Pending, Me.PB_Error})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ConnectionState"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.MyToolTip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

End Class
