<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DialogDevice
    Inherits System.Windows.Forms.Form

    Friend WithEvents N_NetSystem As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents N_NetAddr As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Component overrides dipose to clean up the component list
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not Key Is Nothing Then Key.Close()
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '**NOTE: The following procedure is required by the Windows Form Designer
    '**It can be modified using the Windows Form Designer. 
    '**Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DialogDevice))
        Me.N_NetSystem = New System.Windows.Forms.DomainUpDown()
        Me.N_NetAddr = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.N_NetAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'N_NetSystem
        '
        Me.N_NetSystem.AccessibleDescription = CType(resources.GetObject("N_NetSystem.AccessibleDescription"), String)
        Me.N_NetSystem.AccessibleName = CType(resources.GetObject("N_NetSystem.AccessibleName"), String)
        Me.N_NetSystem.Anchor = CType(resources.GetObject("N_NetSystem.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.N_NetSystem.Dock = CType(resources.GetObject("N_NetSystem.Dock"), System.Windows.Forms.DockStyle)
        Me.N_NetSystem.Enabled = CType(resources.GetObject("N_NetSystem.Enabled"), Boolean)
        Me.N_NetSystem.Font = CType(resources.GetObject("N_NetSystem.Font"), System.Drawing.Font)
        Me.N_NetSystem.ImeMode = CType(resources.GetObject("N_NetSystem.ImeMode"), System.Windows.Forms.ImeMode)
        Me.N_NetSystem.Items.Add(resources.GetString("N_NetSystem.Items.Items"))
        Me.N_NetSystem.Items.Add(resources.GetString("N_NetSystem.Items.Items1"))
        Me.N_NetSystem.Items.Add(resources.GetString("N_NetSystem.Items.Items2"))
        Me.N_NetSystem.Items.Add(resources.GetString("N_NetSystem.Items.Items3"))
        Me.N_NetSystem.Location = CType(resources.GetObject("N_NetSystem.Location"), System.Drawing.Point)
        Me.N_NetSystem.Name = "N_NetSystem"
        Me.N_NetSystem.RightToLeft = CType(resources.GetObject("N_NetSystem.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.N_NetSystem.Size = CType(resources.GetObject("N_NetSystem.Size"), System.Drawing.Size)
        Me.N_NetSystem.TabIndex = CType(resources.GetObject("N_NetSystem.TabIndex"), Integer)
        Me.N_NetSystem.Text = resources.GetString("N_NetSystem.Text")
        Me.N_NetSystem.TextAlign = CType(resources.GetObject("N_NetSystem.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.N_NetSystem.UpDownAlign = CType(resources.GetObject("N_NetSystem.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.N_NetSystem.Visible = CType(resources.GetObject("N_NetSystem.Visible"), Boolean)
        Me.N_NetSystem.Wrap = CType(resources.GetObject("N_NetSystem.Wrap"), Boolean)
        '
        'N_NetAddr
        '
        Me.N_NetAddr.AccessibleDescription = CType(resources.GetObject("N_NetAddr.AccessibleDescription"), String)
        Me.N_NetAddr.AccessibleName = CType(resources.GetObject("N_NetAddr.AccessibleName"), String)
        Me.N_NetAddr.Anchor = CType(resources.GetObject("N_NetAddr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.N_NetAddr.Dock = CType(resources.GetObject("N_NetAddr.Dock"), System.Windows.Forms.DockStyle)
        Me.N_NetAddr.Enabled = CType(resources.GetObject("N_NetAddr.Enabled"), Boolean)
        Me.N_NetAddr.Font = CType(resources.GetObject("N_NetAddr.Font"), System.Drawing.Font)
        Me.N_NetAddr.ImeMode = CType(resources.GetObject("N_NetAddr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.N_NetAddr.Location = CType(resources.GetObject("N_NetAddr.Location"), System.Drawing.Point)
        Me.N_NetAddr.Name = "N_NetAddr"
        Me.N_NetAddr.RightToLeft = CType(resources.GetObject("N_NetAddr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.N_NetAddr.Size = CType(resources.GetObject("N_NetAddr.Size"), System.Drawing.Size)
        Me.N_NetAddr.TabIndex = CType(resources.GetObject("N_NetAddr.TabIndex"), Integer)
        Me.N_NetAddr.TextAlign = CType(resources.GetObject("N_NetAddr.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.N_NetAddr.ThousandsSeparator = CType(resources.GetObject("N_NetAddr.ThousandsSeparator"), Boolean)
        Me.N_NetAddr.UpDownAlign = CType(resources.GetObject("N_NetAddr.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.N_NetAddr.Visible = CType(resources.GetObject("N_NetAddr.Visible"), Boolean)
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
        'Label2
        '
        Me.Label2.AccessibleDescription = CType(resources.GetObject("Label2.AccessibleDescription"), String)
        Me.Label2.AccessibleName = CType(resources.GetObject("Label2.AccessibleName"), String)
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'DialogDevice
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.Label1, Me.N_NetAddr, Me.N_NetSystem})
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
        Me.Name = "DialogDevice"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.N_NetAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
