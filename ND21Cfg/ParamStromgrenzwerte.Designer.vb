Partial Class ParamStromgrenzwerte
    Inherits C_ParamPage

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamStromgrenzwerte))
        Me.LB_Lieff = New System.Windows.Forms.Label
        Me.LB_Limax = New System.Windows.Forms.Label
        Me.TB_Imax = New System.Windows.Forms.TrackBar
        Me.LB_ieff = New System.Windows.Forms.Label
        Me.LB_imax = New System.Windows.Forms.Label
        Me.TB_Ieff = New System.Windows.Forms.TrackBar
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_CurrentLimit = New System.Windows.Forms.GroupBox
        Me.MyTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.TB_Imax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Ieff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_CurrentLimit.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_Lieff
        '
        Me.LB_Lieff.AccessibleDescription = CType(resources.GetObject("LB_Lieff.AccessibleDescription"), String)
        Me.LB_Lieff.AccessibleName = CType(resources.GetObject("LB_Lieff.AccessibleName"), String)
        Me.LB_Lieff.Anchor = CType(resources.GetObject("LB_Lieff.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Lieff.AutoSize = CType(resources.GetObject("LB_Lieff.AutoSize"), Boolean)
        Me.LB_Lieff.Dock = CType(resources.GetObject("LB_Lieff.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Lieff.Enabled = CType(resources.GetObject("LB_Lieff.Enabled"), Boolean)
        Me.LB_Lieff.Font = CType(resources.GetObject("LB_Lieff.Font"), System.Drawing.Font)
        Me.LB_Lieff.Image = CType(resources.GetObject("LB_Lieff.Image"), System.Drawing.Image)
        Me.LB_Lieff.ImageAlign = CType(resources.GetObject("LB_Lieff.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Lieff.ImageIndex = CType(resources.GetObject("LB_Lieff.ImageIndex"), Integer)
        Me.LB_Lieff.ImeMode = CType(resources.GetObject("LB_Lieff.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Lieff.Location = CType(resources.GetObject("LB_Lieff.Location"), System.Drawing.Point)
        Me.LB_Lieff.Name = "LB_Lieff"
        Me.LB_Lieff.RightToLeft = CType(resources.GetObject("LB_Lieff.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Lieff.Size = CType(resources.GetObject("LB_Lieff.Size"), System.Drawing.Size)
        Me.LB_Lieff.TabIndex = CType(resources.GetObject("LB_Lieff.TabIndex"), Integer)
        Me.LB_Lieff.Text = resources.GetString("LB_Lieff.Text")
        Me.LB_Lieff.TextAlign = CType(resources.GetObject("LB_Lieff.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Lieff.Visible = CType(resources.GetObject("LB_Lieff.Visible"), Boolean)
        '
        'LB_Limax
        '
        Me.LB_Limax.AccessibleDescription = CType(resources.GetObject("LB_Limax.AccessibleDescription"), String)
        Me.LB_Limax.AccessibleName = CType(resources.GetObject("LB_Limax.AccessibleName"), String)
        Me.LB_Limax.Anchor = CType(resources.GetObject("LB_Limax.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Limax.AutoSize = CType(resources.GetObject("LB_Limax.AutoSize"), Boolean)
        Me.LB_Limax.Dock = CType(resources.GetObject("LB_Limax.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Limax.Enabled = CType(resources.GetObject("LB_Limax.Enabled"), Boolean)
        Me.LB_Limax.Font = CType(resources.GetObject("LB_Limax.Font"), System.Drawing.Font)
        Me.LB_Limax.Image = CType(resources.GetObject("LB_Limax.Image"), System.Drawing.Image)
        Me.LB_Limax.ImageAlign = CType(resources.GetObject("LB_Limax.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Limax.ImageIndex = CType(resources.GetObject("LB_Limax.ImageIndex"), Integer)
        Me.LB_Limax.ImeMode = CType(resources.GetObject("LB_Limax.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Limax.Location = CType(resources.GetObject("LB_Limax.Location"), System.Drawing.Point)
        Me.LB_Limax.Name = "LB_Limax"
        Me.LB_Limax.RightToLeft = CType(resources.GetObject("LB_Limax.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Limax.Size = CType(resources.GetObject("LB_Limax.Size"), System.Drawing.Size)
        Me.LB_Limax.TabIndex = CType(resources.GetObject("LB_Limax.TabIndex"), Integer)
        Me.LB_Limax.Text = resources.GetString("LB_Limax.Text")
        Me.LB_Limax.TextAlign = CType(resources.GetObject("LB_Limax.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Limax.Visible = CType(resources.GetObject("LB_Limax.Visible"), Boolean)
        '
        'TB_Imax
        '
        Me.TB_Imax.AccessibleDescription = CType(resources.GetObject("TB_Imax.AccessibleDescription"), String)
        Me.TB_Imax.AccessibleName = CType(resources.GetObject("TB_Imax.AccessibleName"), String)
        Me.TB_Imax.Anchor = CType(resources.GetObject("TB_Imax.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Imax.BackgroundImage = CType(resources.GetObject("TB_Imax.BackgroundImage"), System.Drawing.Image)
        Me.TB_Imax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_Imax.Dock = CType(resources.GetObject("TB_Imax.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Imax.Enabled = CType(resources.GetObject("TB_Imax.Enabled"), Boolean)
        Me.TB_Imax.Font = CType(resources.GetObject("TB_Imax.Font"), System.Drawing.Font)
        Me.TB_Imax.ImeMode = CType(resources.GetObject("TB_Imax.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Imax.Location = CType(resources.GetObject("TB_Imax.Location"), System.Drawing.Point)
        Me.TB_Imax.Maximum = 116
        Me.TB_Imax.Name = "TB_Imax"
        Me.TB_Imax.Orientation = CType(resources.GetObject("TB_Imax.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_Imax.RightToLeft = CType(resources.GetObject("TB_Imax.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Imax.Size = CType(resources.GetObject("TB_Imax.Size"), System.Drawing.Size)
        Me.TB_Imax.TabIndex = CType(resources.GetObject("TB_Imax.TabIndex"), Integer)
        Me.TB_Imax.Text = resources.GetString("TB_Imax.Text")
        Me.TB_Imax.TickFrequency = 8
        Me.TB_Imax.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_Imax.Visible = CType(resources.GetObject("TB_Imax.Visible"), Boolean)
        '
        'LB_ieff
        '
        Me.LB_ieff.AccessibleDescription = CType(resources.GetObject("LB_ieff.AccessibleDescription"), String)
        Me.LB_ieff.AccessibleName = CType(resources.GetObject("LB_ieff.AccessibleName"), String)
        Me.LB_ieff.Anchor = CType(resources.GetObject("LB_ieff.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_ieff.AutoSize = CType(resources.GetObject("LB_ieff.AutoSize"), Boolean)
        Me.LB_ieff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_ieff.Dock = CType(resources.GetObject("LB_ieff.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_ieff.Enabled = CType(resources.GetObject("LB_ieff.Enabled"), Boolean)
        Me.LB_ieff.Font = CType(resources.GetObject("LB_ieff.Font"), System.Drawing.Font)
        Me.LB_ieff.Image = CType(resources.GetObject("LB_ieff.Image"), System.Drawing.Image)
        Me.LB_ieff.ImageAlign = CType(resources.GetObject("LB_ieff.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_ieff.ImageIndex = CType(resources.GetObject("LB_ieff.ImageIndex"), Integer)
        Me.LB_ieff.ImeMode = CType(resources.GetObject("LB_ieff.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_ieff.Location = CType(resources.GetObject("LB_ieff.Location"), System.Drawing.Point)
        Me.LB_ieff.Name = "LB_ieff"
        Me.LB_ieff.RightToLeft = CType(resources.GetObject("LB_ieff.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_ieff.Size = CType(resources.GetObject("LB_ieff.Size"), System.Drawing.Size)
        Me.LB_ieff.TabIndex = CType(resources.GetObject("LB_ieff.TabIndex"), Integer)
        Me.LB_ieff.Text = resources.GetString("LB_ieff.Text")
        Me.LB_ieff.TextAlign = CType(resources.GetObject("LB_ieff.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_ieff.Visible = CType(resources.GetObject("LB_ieff.Visible"), Boolean)
        '
        'LB_imax
        '
        Me.LB_imax.AccessibleDescription = CType(resources.GetObject("LB_imax.AccessibleDescription"), String)
        Me.LB_imax.AccessibleName = CType(resources.GetObject("LB_imax.AccessibleName"), String)
        Me.LB_imax.Anchor = CType(resources.GetObject("LB_imax.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_imax.AutoSize = CType(resources.GetObject("LB_imax.AutoSize"), Boolean)
        Me.LB_imax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_imax.Dock = CType(resources.GetObject("LB_imax.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_imax.Enabled = CType(resources.GetObject("LB_imax.Enabled"), Boolean)
        Me.LB_imax.Font = CType(resources.GetObject("LB_imax.Font"), System.Drawing.Font)
        Me.LB_imax.Image = CType(resources.GetObject("LB_imax.Image"), System.Drawing.Image)
        Me.LB_imax.ImageAlign = CType(resources.GetObject("LB_imax.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_imax.ImageIndex = CType(resources.GetObject("LB_imax.ImageIndex"), Integer)
        Me.LB_imax.ImeMode = CType(resources.GetObject("LB_imax.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_imax.Location = CType(resources.GetObject("LB_imax.Location"), System.Drawing.Point)
        Me.LB_imax.Name = "LB_imax"
        Me.LB_imax.RightToLeft = CType(resources.GetObject("LB_imax.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_imax.Size = CType(resources.GetObject("LB_imax.Size"), System.Drawing.Size)
        Me.LB_imax.TabIndex = CType(resources.GetObject("LB_imax.TabIndex"), Integer)
        Me.LB_imax.Text = resources.GetString("LB_imax.Text")
        Me.LB_imax.TextAlign = CType(resources.GetObject("LB_imax.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_imax.Visible = CType(resources.GetObject("LB_imax.Visible"), Boolean)
        '
        'TB_Ieff
        '
        Me.TB_Ieff.AccessibleDescription = CType(resources.GetObject("TB_Ieff.AccessibleDescription"), String)
        Me.TB_Ieff.AccessibleName = CType(resources.GetObject("TB_Ieff.AccessibleName"), String)
        Me.TB_Ieff.Anchor = CType(resources.GetObject("TB_Ieff.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Ieff.BackgroundImage = CType(resources.GetObject("TB_Ieff.BackgroundImage"), System.Drawing.Image)
        Me.TB_Ieff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_Ieff.Dock = CType(resources.GetObject("TB_Ieff.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Ieff.Enabled = CType(resources.GetObject("TB_Ieff.Enabled"), Boolean)
        Me.TB_Ieff.Font = CType(resources.GetObject("TB_Ieff.Font"), System.Drawing.Font)
        Me.TB_Ieff.ImeMode = CType(resources.GetObject("TB_Ieff.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Ieff.Location = CType(resources.GetObject("TB_Ieff.Location"), System.Drawing.Point)
        Me.TB_Ieff.Maximum = 116
        Me.TB_Ieff.Name = "TB_Ieff"
        Me.TB_Ieff.Orientation = CType(resources.GetObject("TB_Ieff.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_Ieff.RightToLeft = CType(resources.GetObject("TB_Ieff.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Ieff.Size = CType(resources.GetObject("TB_Ieff.Size"), System.Drawing.Size)
        Me.TB_Ieff.TabIndex = CType(resources.GetObject("TB_Ieff.TabIndex"), Integer)
        Me.TB_Ieff.Text = resources.GetString("TB_Ieff.Text")
        Me.TB_Ieff.TickFrequency = 8
        Me.TB_Ieff.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_Ieff.Visible = CType(resources.GetObject("TB_Ieff.Visible"), Boolean)
        '
        'LB_PageName
        '
        Me.LB_PageName.AccessibleDescription = CType(resources.GetObject("LB_PageName.AccessibleDescription"), String)
        Me.LB_PageName.AccessibleName = CType(resources.GetObject("LB_PageName.AccessibleName"), String)
        Me.LB_PageName.Anchor = CType(resources.GetObject("LB_PageName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_PageName.AutoSize = CType(resources.GetObject("LB_PageName.AutoSize"), Boolean)
        Me.LB_PageName.Dock = CType(resources.GetObject("LB_PageName.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_PageName.Enabled = CType(resources.GetObject("LB_PageName.Enabled"), Boolean)
        Me.LB_PageName.Font = CType(resources.GetObject("LB_PageName.Font"), System.Drawing.Font)
        Me.LB_PageName.Image = CType(resources.GetObject("LB_PageName.Image"), System.Drawing.Image)
        Me.LB_PageName.ImageAlign = CType(resources.GetObject("LB_PageName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_PageName.ImageIndex = CType(resources.GetObject("LB_PageName.ImageIndex"), Integer)
        Me.LB_PageName.ImeMode = CType(resources.GetObject("LB_PageName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_PageName.Location = CType(resources.GetObject("LB_PageName.Location"), System.Drawing.Point)
        Me.LB_PageName.Name = "LB_PageName"
        Me.LB_PageName.RightToLeft = CType(resources.GetObject("LB_PageName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_PageName.Size = CType(resources.GetObject("LB_PageName.Size"), System.Drawing.Size)
        Me.LB_PageName.TabIndex = CType(resources.GetObject("LB_PageName.TabIndex"), Integer)
        Me.LB_PageName.Text = resources.GetString("LB_PageName.Text")
        Me.LB_PageName.TextAlign = CType(resources.GetObject("LB_PageName.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_PageName.Visible = CType(resources.GetObject("LB_PageName.Visible"), Boolean)
        '
        'GB_CurrentLimit
        '
        Me.GB_CurrentLimit.AccessibleDescription = CType(resources.GetObject("GB_CurrentLimit.AccessibleDescription"), String)
        Me.GB_CurrentLimit.AccessibleName = CType(resources.GetObject("GB_CurrentLimit.AccessibleName"), String)
        Me.GB_CurrentLimit.Anchor = CType(resources.GetObject("GB_CurrentLimit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_CurrentLimit.BackgroundImage = CType(resources.GetObject("GB_CurrentLimit.BackgroundImage"), System.Drawing.Image)
        Me.GB_CurrentLimit.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_Lieff, Me.LB_ieff, Me.LB_imax, Me.TB_Imax, Me.LB_Limax, Me.TB_Ieff})
        Me.GB_CurrentLimit.Dock = CType(resources.GetObject("GB_CurrentLimit.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_CurrentLimit.Enabled = CType(resources.GetObject("GB_CurrentLimit.Enabled"), Boolean)
        Me.GB_CurrentLimit.Font = CType(resources.GetObject("GB_CurrentLimit.Font"), System.Drawing.Font)
        Me.GB_CurrentLimit.ImeMode = CType(resources.GetObject("GB_CurrentLimit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_CurrentLimit.Location = CType(resources.GetObject("GB_CurrentLimit.Location"), System.Drawing.Point)
        Me.GB_CurrentLimit.Name = "GB_CurrentLimit"
        Me.GB_CurrentLimit.RightToLeft = CType(resources.GetObject("GB_CurrentLimit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_CurrentLimit.Size = CType(resources.GetObject("GB_CurrentLimit.Size"), System.Drawing.Size)
        Me.GB_CurrentLimit.TabIndex = CType(resources.GetObject("GB_CurrentLimit.TabIndex"), Integer)
        Me.GB_CurrentLimit.TabStop = False
        Me.GB_CurrentLimit.Text = resources.GetString("GB_CurrentLimit.Text")
        Me.GB_CurrentLimit.Visible = CType(resources.GetObject("GB_CurrentLimit.Visible"), Boolean)
        '
        'MyTimer
        '
        Me.MyTimer.Interval = 5000
        '
        'ParamStromgrenzwerte
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_CurrentLimit, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamStromgrenzwerte"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_Imax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_Ieff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_CurrentLimit.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB_imax As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents TB_Imax As System.Windows.Forms.TrackBar
    Friend WithEvents MyTimer As System.Windows.Forms.Timer
    Friend WithEvents LB_ieff As System.Windows.Forms.Label
    Friend WithEvents TB_Ieff As System.Windows.Forms.TrackBar
    Friend WithEvents GB_CurrentLimit As System.Windows.Forms.GroupBox
    Friend WithEvents LB_Lieff As System.Windows.Forms.Label
    Friend WithEvents LB_Limax As System.Windows.Forms.Label

End Class
