Partial Public Class ParamLageregler
    Inherits C_ParamPage
    Friend WithEvents Label_LKp As System.Windows.Forms.Label
    Friend WithEvents LB_LKp As System.Windows.Forms.Label
    Friend WithEvents GB_PosControl As System.Windows.Forms.GroupBox
    Friend WithEvents CB_LageReglerAktiv As System.Windows.Forms.CheckBox
    Friend WithEvents TB_LKd As System.Windows.Forms.TrackBar
    Friend WithEvents TB_LKp As System.Windows.Forms.TrackBar
    Friend WithEvents LB_LKd As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents Label_LKd As System.Windows.Forms.Label

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamLageregler))
        Me.TB_LKd = New System.Windows.Forms.TrackBar
        Me.TB_LKp = New System.Windows.Forms.TrackBar
        Me.Label_LKd = New System.Windows.Forms.Label
        Me.LB_LKd = New System.Windows.Forms.Label
        Me.Label_LKp = New System.Windows.Forms.Label
        Me.LB_LKp = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_PosControl = New System.Windows.Forms.GroupBox
        Me.CB_LageReglerAktiv = New System.Windows.Forms.CheckBox
        CType(Me.TB_LKd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_LKp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_PosControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'TB_LKd
        '
        Me.TB_LKd.AccessibleDescription = CType(resources.GetObject("TB_LKd.AccessibleDescription"), String)
        Me.TB_LKd.AccessibleName = CType(resources.GetObject("TB_LKd.AccessibleName"), String)
        Me.TB_LKd.Anchor = CType(resources.GetObject("TB_LKd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_LKd.BackgroundImage = CType(resources.GetObject("TB_LKd.BackgroundImage"), System.Drawing.Image)
        Me.TB_LKd.Dock = CType(resources.GetObject("TB_LKd.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_LKd.Enabled = CType(resources.GetObject("TB_LKd.Enabled"), Boolean)
        Me.TB_LKd.Font = CType(resources.GetObject("TB_LKd.Font"), System.Drawing.Font)
        Me.TB_LKd.ImeMode = CType(resources.GetObject("TB_LKd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_LKd.Location = CType(resources.GetObject("TB_LKd.Location"), System.Drawing.Point)
        Me.TB_LKd.Maximum = 127
        Me.TB_LKd.Name = "TB_LKd"
        Me.TB_LKd.Orientation = CType(resources.GetObject("TB_LKd.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_LKd.RightToLeft = CType(resources.GetObject("TB_LKd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_LKd.Size = CType(resources.GetObject("TB_LKd.Size"), System.Drawing.Size)
        Me.TB_LKd.TabIndex = CType(resources.GetObject("TB_LKd.TabIndex"), Integer)
        Me.TB_LKd.Text = resources.GetString("TB_LKd.Text")
        Me.TB_LKd.TickFrequency = 8
        Me.TB_LKd.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_LKd.Visible = CType(resources.GetObject("TB_LKd.Visible"), Boolean)
        '
        'TB_LKp
        '
        Me.TB_LKp.AccessibleDescription = CType(resources.GetObject("TB_LKp.AccessibleDescription"), String)
        Me.TB_LKp.AccessibleName = CType(resources.GetObject("TB_LKp.AccessibleName"), String)
        Me.TB_LKp.Anchor = CType(resources.GetObject("TB_LKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_LKp.BackgroundImage = CType(resources.GetObject("TB_LKp.BackgroundImage"), System.Drawing.Image)
        Me.TB_LKp.Dock = CType(resources.GetObject("TB_LKp.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_LKp.Enabled = CType(resources.GetObject("TB_LKp.Enabled"), Boolean)
        Me.TB_LKp.Font = CType(resources.GetObject("TB_LKp.Font"), System.Drawing.Font)
        Me.TB_LKp.ImeMode = CType(resources.GetObject("TB_LKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_LKp.Location = CType(resources.GetObject("TB_LKp.Location"), System.Drawing.Point)
        Me.TB_LKp.Maximum = 127
        Me.TB_LKp.Name = "TB_LKp"
        Me.TB_LKp.Orientation = CType(resources.GetObject("TB_LKp.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_LKp.RightToLeft = CType(resources.GetObject("TB_LKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_LKp.Size = CType(resources.GetObject("TB_LKp.Size"), System.Drawing.Size)
        Me.TB_LKp.TabIndex = CType(resources.GetObject("TB_LKp.TabIndex"), Integer)
        Me.TB_LKp.Text = resources.GetString("TB_LKp.Text")
        Me.TB_LKp.TickFrequency = 8
        Me.TB_LKp.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_LKp.Visible = CType(resources.GetObject("TB_LKp.Visible"), Boolean)
        '
        'Label_LKd
        '
        Me.Label_LKd.AccessibleDescription = CType(resources.GetObject("Label_LKd.AccessibleDescription"), String)
        Me.Label_LKd.AccessibleName = CType(resources.GetObject("Label_LKd.AccessibleName"), String)
        Me.Label_LKd.Anchor = CType(resources.GetObject("Label_LKd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_LKd.AutoSize = CType(resources.GetObject("Label_LKd.AutoSize"), Boolean)
        Me.Label_LKd.Dock = CType(resources.GetObject("Label_LKd.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_LKd.Enabled = CType(resources.GetObject("Label_LKd.Enabled"), Boolean)
        Me.Label_LKd.Font = CType(resources.GetObject("Label_LKd.Font"), System.Drawing.Font)
        Me.Label_LKd.Image = CType(resources.GetObject("Label_LKd.Image"), System.Drawing.Image)
        Me.Label_LKd.ImageAlign = CType(resources.GetObject("Label_LKd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_LKd.ImageIndex = CType(resources.GetObject("Label_LKd.ImageIndex"), Integer)
        Me.Label_LKd.ImeMode = CType(resources.GetObject("Label_LKd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_LKd.Location = CType(resources.GetObject("Label_LKd.Location"), System.Drawing.Point)
        Me.Label_LKd.Name = "Label_LKd"
        Me.Label_LKd.RightToLeft = CType(resources.GetObject("Label_LKd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_LKd.Size = CType(resources.GetObject("Label_LKd.Size"), System.Drawing.Size)
        Me.Label_LKd.TabIndex = CType(resources.GetObject("Label_LKd.TabIndex"), Integer)
        Me.Label_LKd.Text = resources.GetString("Label_LKd.Text")
        Me.Label_LKd.TextAlign = CType(resources.GetObject("Label_LKd.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_LKd.Visible = CType(resources.GetObject("Label_LKd.Visible"), Boolean)
        '
        'LB_LKd
        '
        Me.LB_LKd.AccessibleDescription = CType(resources.GetObject("LB_LKd.AccessibleDescription"), String)
        Me.LB_LKd.AccessibleName = CType(resources.GetObject("LB_LKd.AccessibleName"), String)
        Me.LB_LKd.Anchor = CType(resources.GetObject("LB_LKd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LKd.AutoSize = CType(resources.GetObject("LB_LKd.AutoSize"), Boolean)
        Me.LB_LKd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_LKd.Dock = CType(resources.GetObject("LB_LKd.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LKd.Enabled = CType(resources.GetObject("LB_LKd.Enabled"), Boolean)
        Me.LB_LKd.Font = CType(resources.GetObject("LB_LKd.Font"), System.Drawing.Font)
        Me.LB_LKd.Image = CType(resources.GetObject("LB_LKd.Image"), System.Drawing.Image)
        Me.LB_LKd.ImageAlign = CType(resources.GetObject("LB_LKd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LKd.ImageIndex = CType(resources.GetObject("LB_LKd.ImageIndex"), Integer)
        Me.LB_LKd.ImeMode = CType(resources.GetObject("LB_LKd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LKd.Location = CType(resources.GetObject("LB_LKd.Location"), System.Drawing.Point)
        Me.LB_LKd.Name = "LB_LKd"
        Me.LB_LKd.RightToLeft = CType(resources.GetObject("LB_LKd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LKd.Size = CType(resources.GetObject("LB_LKd.Size"), System.Drawing.Size)
        Me.LB_LKd.TabIndex = CType(resources.GetObject("LB_LKd.TabIndex"), Integer)
        Me.LB_LKd.Text = resources.GetString("LB_LKd.Text")
        Me.LB_LKd.TextAlign = CType(resources.GetObject("LB_LKd.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LKd.Visible = CType(resources.GetObject("LB_LKd.Visible"), Boolean)
        '
        'Label_LKp
        '
        Me.Label_LKp.AccessibleDescription = CType(resources.GetObject("Label_LKp.AccessibleDescription"), String)
        Me.Label_LKp.AccessibleName = CType(resources.GetObject("Label_LKp.AccessibleName"), String)
        Me.Label_LKp.Anchor = CType(resources.GetObject("Label_LKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_LKp.AutoSize = CType(resources.GetObject("Label_LKp.AutoSize"), Boolean)
        Me.Label_LKp.Dock = CType(resources.GetObject("Label_LKp.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_LKp.Enabled = CType(resources.GetObject("Label_LKp.Enabled"), Boolean)
        Me.Label_LKp.Font = CType(resources.GetObject("Label_LKp.Font"), System.Drawing.Font)
        Me.Label_LKp.Image = CType(resources.GetObject("Label_LKp.Image"), System.Drawing.Image)
        Me.Label_LKp.ImageAlign = CType(resources.GetObject("Label_LKp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_LKp.ImageIndex = CType(resources.GetObject("Label_LKp.ImageIndex"), Integer)
        Me.Label_LKp.ImeMode = CType(resources.GetObject("Label_LKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_LKp.Location = CType(resources.GetObject("Label_LKp.Location"), System.Drawing.Point)
        Me.Label_LKp.Name = "Label_LKp"
        Me.Label_LKp.RightToLeft = CType(resources.GetObject("Label_LKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_LKp.Size = CType(resources.GetObject("Label_LKp.Size"), System.Drawing.Size)
        Me.Label_LKp.TabIndex = CType(resources.GetObject("Label_LKp.TabIndex"), Integer)
        Me.Label_LKp.Text = resources.GetString("Label_LKp.Text")
        Me.Label_LKp.TextAlign = CType(resources.GetObject("Label_LKp.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_LKp.Visible = CType(resources.GetObject("Label_LKp.Visible"), Boolean)
        '
        'LB_LKp
        '
        Me.LB_LKp.AccessibleDescription = CType(resources.GetObject("LB_LKp.AccessibleDescription"), String)
        Me.LB_LKp.AccessibleName = CType(resources.GetObject("LB_LKp.AccessibleName"), String)
        Me.LB_LKp.Anchor = CType(resources.GetObject("LB_LKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LKp.AutoSize = CType(resources.GetObject("LB_LKp.AutoSize"), Boolean)
        Me.LB_LKp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_LKp.Dock = CType(resources.GetObject("LB_LKp.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LKp.Enabled = CType(resources.GetObject("LB_LKp.Enabled"), Boolean)
        Me.LB_LKp.Font = CType(resources.GetObject("LB_LKp.Font"), System.Drawing.Font)
        Me.LB_LKp.Image = CType(resources.GetObject("LB_LKp.Image"), System.Drawing.Image)
        Me.LB_LKp.ImageAlign = CType(resources.GetObject("LB_LKp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LKp.ImageIndex = CType(resources.GetObject("LB_LKp.ImageIndex"), Integer)
        Me.LB_LKp.ImeMode = CType(resources.GetObject("LB_LKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LKp.Location = CType(resources.GetObject("LB_LKp.Location"), System.Drawing.Point)
        Me.LB_LKp.Name = "LB_LKp"
        Me.LB_LKp.RightToLeft = CType(resources.GetObject("LB_LKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LKp.Size = CType(resources.GetObject("LB_LKp.Size"), System.Drawing.Size)
        Me.LB_LKp.TabIndex = CType(resources.GetObject("LB_LKp.TabIndex"), Integer)
        Me.LB_LKp.Text = resources.GetString("LB_LKp.Text")
        Me.LB_LKp.TextAlign = CType(resources.GetObject("LB_LKp.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LKp.Visible = CType(resources.GetObject("LB_LKp.Visible"), Boolean)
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
        'GB_PosControl
        '
        Me.GB_PosControl.AccessibleDescription = CType(resources.GetObject("GB_PosControl.AccessibleDescription"), String)
        Me.GB_PosControl.AccessibleName = CType(resources.GetObject("GB_PosControl.AccessibleName"), String)
        Me.GB_PosControl.Anchor = CType(resources.GetObject("GB_PosControl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_PosControl.BackgroundImage = CType(resources.GetObject("GB_PosControl.BackgroundImage"), System.Drawing.Image)
        Me.GB_PosControl.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_LageReglerAktiv, Me.LB_LKd, Me.Label_LKd, Me.TB_LKp, Me.TB_LKd, Me.Label_LKp, Me.LB_LKp})
        Me.GB_PosControl.Dock = CType(resources.GetObject("GB_PosControl.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_PosControl.Enabled = CType(resources.GetObject("GB_PosControl.Enabled"), Boolean)
        Me.GB_PosControl.Font = CType(resources.GetObject("GB_PosControl.Font"), System.Drawing.Font)
        Me.GB_PosControl.ImeMode = CType(resources.GetObject("GB_PosControl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_PosControl.Location = CType(resources.GetObject("GB_PosControl.Location"), System.Drawing.Point)
        Me.GB_PosControl.Name = "GB_PosControl"
        Me.GB_PosControl.RightToLeft = CType(resources.GetObject("GB_PosControl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_PosControl.Size = CType(resources.GetObject("GB_PosControl.Size"), System.Drawing.Size)
        Me.GB_PosControl.TabIndex = CType(resources.GetObject("GB_PosControl.TabIndex"), Integer)
        Me.GB_PosControl.TabStop = False
        Me.GB_PosControl.Text = resources.GetString("GB_PosControl.Text")
        Me.GB_PosControl.Visible = CType(resources.GetObject("GB_PosControl.Visible"), Boolean)
        '
        'CB_LageReglerAktiv
        '
        Me.CB_LageReglerAktiv.AccessibleDescription = CType(resources.GetObject("CB_LageReglerAktiv.AccessibleDescription"), String)
        Me.CB_LageReglerAktiv.AccessibleName = CType(resources.GetObject("CB_LageReglerAktiv.AccessibleName"), String)
        Me.CB_LageReglerAktiv.Anchor = CType(resources.GetObject("CB_LageReglerAktiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_LageReglerAktiv.Appearance = CType(resources.GetObject("CB_LageReglerAktiv.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_LageReglerAktiv.BackgroundImage = CType(resources.GetObject("CB_LageReglerAktiv.BackgroundImage"), System.Drawing.Image)
        Me.CB_LageReglerAktiv.CheckAlign = CType(resources.GetObject("CB_LageReglerAktiv.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_LageReglerAktiv.Dock = CType(resources.GetObject("CB_LageReglerAktiv.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_LageReglerAktiv.Enabled = CType(resources.GetObject("CB_LageReglerAktiv.Enabled"), Boolean)
        Me.CB_LageReglerAktiv.FlatStyle = CType(resources.GetObject("CB_LageReglerAktiv.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_LageReglerAktiv.Font = CType(resources.GetObject("CB_LageReglerAktiv.Font"), System.Drawing.Font)
        Me.CB_LageReglerAktiv.Image = CType(resources.GetObject("CB_LageReglerAktiv.Image"), System.Drawing.Image)
        Me.CB_LageReglerAktiv.ImageAlign = CType(resources.GetObject("CB_LageReglerAktiv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_LageReglerAktiv.ImageIndex = CType(resources.GetObject("CB_LageReglerAktiv.ImageIndex"), Integer)
        Me.CB_LageReglerAktiv.ImeMode = CType(resources.GetObject("CB_LageReglerAktiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_LageReglerAktiv.Location = CType(resources.GetObject("CB_LageReglerAktiv.Location"), System.Drawing.Point)
        Me.CB_LageReglerAktiv.Name = "CB_LageReglerAktiv"
        Me.CB_LageReglerAktiv.RightToLeft = CType(resources.GetObject("CB_LageReglerAktiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_LageReglerAktiv.Size = CType(resources.GetObject("CB_LageReglerAktiv.Size"), System.Drawing.Size)
        Me.CB_LageReglerAktiv.TabIndex = CType(resources.GetObject("CB_LageReglerAktiv.TabIndex"), Integer)
        Me.CB_LageReglerAktiv.Text = resources.GetString("CB_LageReglerAktiv.Text")
        Me.CB_LageReglerAktiv.TextAlign = CType(resources.GetObject("CB_LageReglerAktiv.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_LageReglerAktiv.Visible = CType(resources.GetObject("CB_LageReglerAktiv.Visible"), Boolean)
        '
        'ParamLageregler
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_PosControl})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamLageregler"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_LKd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_LKp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_PosControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
