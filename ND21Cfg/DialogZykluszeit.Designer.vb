Partial Class DialogZykluszeit
    Inherits System.Windows.Forms.Form
    Friend WithEvents CycleTimer As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LB_MinimalCycleTime As System.Windows.Forms.Label
    Friend WithEvents labelMicroS As System.Windows.Forms.Label
    Friend WithEvents MaxZyklZeit As System.Windows.Forms.Label
    Friend WithEvents MinZyklZeit As System.Windows.Forms.Label
    Friend WithEvents ZyklusZeitBar As System.Windows.Forms.TrackBar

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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DialogZykluszeit))
        Me.ZyklusZeitBar = New System.Windows.Forms.TrackBar()
        Me.MinZyklZeit = New System.Windows.Forms.Label()
        Me.MaxZyklZeit = New System.Windows.Forms.Label()
        Me.LB_MinimalCycleTime = New System.Windows.Forms.Label()
        Me.labelMicroS = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CycleTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.ZyklusZeitBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ZyklusZeitBar
        '
        Me.ZyklusZeitBar.AccessibleDescription = CType(resources.GetObject("ZyklusZeitBar.AccessibleDescription"), String)
        Me.ZyklusZeitBar.AccessibleName = CType(resources.GetObject("ZyklusZeitBar.AccessibleName"), String)
        Me.ZyklusZeitBar.Anchor = CType(resources.GetObject("ZyklusZeitBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ZyklusZeitBar.BackgroundImage = CType(resources.GetObject("ZyklusZeitBar.BackgroundImage"), System.Drawing.Image)
        Me.ZyklusZeitBar.Dock = CType(resources.GetObject("ZyklusZeitBar.Dock"), System.Windows.Forms.DockStyle)
        Me.ZyklusZeitBar.Enabled = CType(resources.GetObject("ZyklusZeitBar.Enabled"), Boolean)
        Me.ZyklusZeitBar.Font = CType(resources.GetObject("ZyklusZeitBar.Font"), System.Drawing.Font)
        Me.ZyklusZeitBar.ImeMode = CType(resources.GetObject("ZyklusZeitBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ZyklusZeitBar.LargeChange = 750
        Me.ZyklusZeitBar.Location = CType(resources.GetObject("ZyklusZeitBar.Location"), System.Drawing.Point)
        Me.ZyklusZeitBar.Maximum = 5000
        Me.ZyklusZeitBar.Minimum = 250
        Me.ZyklusZeitBar.Name = "ZyklusZeitBar"
        Me.ZyklusZeitBar.Orientation = CType(resources.GetObject("ZyklusZeitBar.Orientation"), System.Windows.Forms.Orientation)
        Me.ZyklusZeitBar.RightToLeft = CType(resources.GetObject("ZyklusZeitBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ZyklusZeitBar.Size = CType(resources.GetObject("ZyklusZeitBar.Size"), System.Drawing.Size)
        Me.ZyklusZeitBar.SmallChange = 250
        Me.ZyklusZeitBar.TabIndex = CType(resources.GetObject("ZyklusZeitBar.TabIndex"), Integer)
        Me.ZyklusZeitBar.Text = resources.GetString("ZyklusZeitBar.Text")
        Me.ZyklusZeitBar.TickFrequency = 250
        Me.ZyklusZeitBar.Value = 250
        Me.ZyklusZeitBar.Visible = CType(resources.GetObject("ZyklusZeitBar.Visible"), Boolean)
        '
        'MinZyklZeit
        '
        Me.MinZyklZeit.AccessibleDescription = CType(resources.GetObject("MinZyklZeit.AccessibleDescription"), String)
        Me.MinZyklZeit.AccessibleName = CType(resources.GetObject("MinZyklZeit.AccessibleName"), String)
        Me.MinZyklZeit.Anchor = CType(resources.GetObject("MinZyklZeit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.MinZyklZeit.AutoSize = CType(resources.GetObject("MinZyklZeit.AutoSize"), Boolean)
        Me.MinZyklZeit.Dock = CType(resources.GetObject("MinZyklZeit.Dock"), System.Windows.Forms.DockStyle)
        Me.MinZyklZeit.Enabled = CType(resources.GetObject("MinZyklZeit.Enabled"), Boolean)
        Me.MinZyklZeit.Font = CType(resources.GetObject("MinZyklZeit.Font"), System.Drawing.Font)
        Me.MinZyklZeit.Image = CType(resources.GetObject("MinZyklZeit.Image"), System.Drawing.Image)
        Me.MinZyklZeit.ImageAlign = CType(resources.GetObject("MinZyklZeit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.MinZyklZeit.ImageIndex = CType(resources.GetObject("MinZyklZeit.ImageIndex"), Integer)
        Me.MinZyklZeit.ImeMode = CType(resources.GetObject("MinZyklZeit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.MinZyklZeit.Location = CType(resources.GetObject("MinZyklZeit.Location"), System.Drawing.Point)
        Me.MinZyklZeit.Name = "MinZyklZeit"
        Me.MinZyklZeit.RightToLeft = CType(resources.GetObject("MinZyklZeit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.MinZyklZeit.Size = CType(resources.GetObject("MinZyklZeit.Size"), System.Drawing.Size)
        Me.MinZyklZeit.TabIndex = CType(resources.GetObject("MinZyklZeit.TabIndex"), Integer)
        Me.MinZyklZeit.Text = resources.GetString("MinZyklZeit.Text")
        Me.MinZyklZeit.TextAlign = CType(resources.GetObject("MinZyklZeit.TextAlign"), System.Drawing.ContentAlignment)
        Me.MinZyklZeit.Visible = CType(resources.GetObject("MinZyklZeit.Visible"), Boolean)
        '
        'MaxZyklZeit
        '
        Me.MaxZyklZeit.AccessibleDescription = CType(resources.GetObject("MaxZyklZeit.AccessibleDescription"), String)
        Me.MaxZyklZeit.AccessibleName = CType(resources.GetObject("MaxZyklZeit.AccessibleName"), String)
        Me.MaxZyklZeit.Anchor = CType(resources.GetObject("MaxZyklZeit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.MaxZyklZeit.AutoSize = CType(resources.GetObject("MaxZyklZeit.AutoSize"), Boolean)
        Me.MaxZyklZeit.Dock = CType(resources.GetObject("MaxZyklZeit.Dock"), System.Windows.Forms.DockStyle)
        Me.MaxZyklZeit.Enabled = CType(resources.GetObject("MaxZyklZeit.Enabled"), Boolean)
        Me.MaxZyklZeit.Font = CType(resources.GetObject("MaxZyklZeit.Font"), System.Drawing.Font)
        Me.MaxZyklZeit.Image = CType(resources.GetObject("MaxZyklZeit.Image"), System.Drawing.Image)
        Me.MaxZyklZeit.ImageAlign = CType(resources.GetObject("MaxZyklZeit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.MaxZyklZeit.ImageIndex = CType(resources.GetObject("MaxZyklZeit.ImageIndex"), Integer)
        Me.MaxZyklZeit.ImeMode = CType(resources.GetObject("MaxZyklZeit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.MaxZyklZeit.Location = CType(resources.GetObject("MaxZyklZeit.Location"), System.Drawing.Point)
        Me.MaxZyklZeit.Name = "MaxZyklZeit"
        Me.MaxZyklZeit.RightToLeft = CType(resources.GetObject("MaxZyklZeit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.MaxZyklZeit.Size = CType(resources.GetObject("MaxZyklZeit.Size"), System.Drawing.Size)
        Me.MaxZyklZeit.TabIndex = CType(resources.GetObject("MaxZyklZeit.TabIndex"), Integer)
        Me.MaxZyklZeit.Text = resources.GetString("MaxZyklZeit.Text")
        Me.MaxZyklZeit.TextAlign = CType(resources.GetObject("MaxZyklZeit.TextAlign"), System.Drawing.ContentAlignment)
        Me.MaxZyklZeit.Visible = CType(resources.GetObject("MaxZyklZeit.Visible"), Boolean)
        '
        'LB_MinimalCycleTime
        '
        Me.LB_MinimalCycleTime.AccessibleDescription = CType(resources.GetObject("LB_MinimalCycleTime.AccessibleDescription"), String)
        Me.LB_MinimalCycleTime.AccessibleName = CType(resources.GetObject("LB_MinimalCycleTime.AccessibleName"), String)
        Me.LB_MinimalCycleTime.Anchor = CType(resources.GetObject("LB_MinimalCycleTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_MinimalCycleTime.AutoSize = CType(resources.GetObject("LB_MinimalCycleTime.AutoSize"), Boolean)
        Me.LB_MinimalCycleTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_MinimalCycleTime.Dock = CType(resources.GetObject("LB_MinimalCycleTime.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_MinimalCycleTime.Enabled = CType(resources.GetObject("LB_MinimalCycleTime.Enabled"), Boolean)
        Me.LB_MinimalCycleTime.Font = CType(resources.GetObject("LB_MinimalCycleTime.Font"), System.Drawing.Font)
        Me.LB_MinimalCycleTime.Image = CType(resources.GetObject("LB_MinimalCycleTime.Image"), System.Drawing.Image)
        Me.LB_MinimalCycleTime.ImageAlign = CType(resources.GetObject("LB_MinimalCycleTime.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_MinimalCycleTime.ImageIndex = CType(resources.GetObject("LB_MinimalCycleTime.ImageIndex"), Integer)
        Me.LB_MinimalCycleTime.ImeMode = CType(resources.GetObject("LB_MinimalCycleTime.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_MinimalCycleTime.Location = CType(resources.GetObject("LB_MinimalCycleTime.Location"), System.Drawing.Point)
        Me.LB_MinimalCycleTime.Name = "LB_MinimalCycleTime"
        Me.LB_MinimalCycleTime.RightToLeft = CType(resources.GetObject("LB_MinimalCycleTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_MinimalCycleTime.Size = CType(resources.GetObject("LB_MinimalCycleTime.Size"), System.Drawing.Size)
        Me.LB_MinimalCycleTime.TabIndex = CType(resources.GetObject("LB_MinimalCycleTime.TabIndex"), Integer)
        Me.LB_MinimalCycleTime.Text = resources.GetString("LB_MinimalCycleTime.Text")
        Me.LB_MinimalCycleTime.TextAlign = CType(resources.GetObject("LB_MinimalCycleTime.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_MinimalCycleTime.Visible = CType(resources.GetObject("LB_MinimalCycleTime.Visible"), Boolean)
        '
        'labelMicroS
        '
        Me.labelMicroS.AccessibleDescription = CType(resources.GetObject("labelMicroS.AccessibleDescription"), String)
        Me.labelMicroS.AccessibleName = CType(resources.GetObject("labelMicroS.AccessibleName"), String)
        Me.labelMicroS.Anchor = CType(resources.GetObject("labelMicroS.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.labelMicroS.AutoSize = CType(resources.GetObject("labelMicroS.AutoSize"), Boolean)
        Me.labelMicroS.Dock = CType(resources.GetObject("labelMicroS.Dock"), System.Windows.Forms.DockStyle)
        Me.labelMicroS.Enabled = CType(resources.GetObject("labelMicroS.Enabled"), Boolean)
        Me.labelMicroS.Font = CType(resources.GetObject("labelMicroS.Font"), System.Drawing.Font)
        Me.labelMicroS.Image = CType(resources.GetObject("labelMicroS.Image"), System.Drawing.Image)
        Me.labelMicroS.ImageAlign = CType(resources.GetObject("labelMicroS.ImageAlign"), System.Drawing.ContentAlignment)
        Me.labelMicroS.ImageIndex = CType(resources.GetObject("labelMicroS.ImageIndex"), Integer)
        Me.labelMicroS.ImeMode = CType(resources.GetObject("labelMicroS.ImeMode"), System.Windows.Forms.ImeMode)
        Me.labelMicroS.Location = CType(resources.GetObject("labelMicroS.Location"), System.Drawing.Point)
        Me.labelMicroS.Name = "labelMicroS"
        Me.labelMicroS.RightToLeft = CType(resources.GetObject("labelMicroS.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.labelMicroS.Size = CType(resources.GetObject("labelMicroS.Size"), System.Drawing.Size)
        Me.labelMicroS.TabIndex = CType(resources.GetObject("labelMicroS.TabIndex"), Integer)
        Me.labelMicroS.Text = resources.GetString("labelMicroS.Text")
        Me.labelMicroS.TextAlign = CType(resources.GetObject("labelMicroS.TextAlign"), System.Drawing.ContentAlignment)
        Me.labelMicroS.Visible = CType(resources.GetObject("labelMicroS.Visible"), Boolean)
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
        'DialogZykluszeit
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.labelMicroS, Me.LB_MinimalCycleTime, Me.MinZyklZeit, Me.MaxZyklZeit, Me.ZyklusZeitBar, Me.Label1})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "DialogZykluszeit"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.ZyklusZeitBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
