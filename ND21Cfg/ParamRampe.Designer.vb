Partial Class ParamRampe
    Inherits C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If ( Not components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer


    Friend WithEvents LB_Rampe_plus As System.Windows.Forms.Label
    Friend WithEvents CB_Active As System.Windows.Forms.CheckBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents TB_Rampe_plus As System.Windows.Forms.TrackBar
    Friend WithEvents BN_Symetry As System.Windows.Forms.Button
    Friend WithEvents LB_Rampe_minus As System.Windows.Forms.Label
    Friend WithEvents TB_Rampe_minus As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GB_Ramps As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamRampe))
        Me.LB_Rampe_plus = New System.Windows.Forms.Label()
        Me.TB_Rampe_plus = New System.Windows.Forms.TrackBar()
        Me.LB_Rampe_minus = New System.Windows.Forms.Label()
        Me.TB_Rampe_minus = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LB_PageName = New System.Windows.Forms.Label()
        Me.GB_Ramps = New System.Windows.Forms.GroupBox()
        Me.CB_Active = New System.Windows.Forms.CheckBox()
        Me.BN_Symetry = New System.Windows.Forms.Button()
        CType(Me.TB_Rampe_plus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Rampe_minus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Ramps.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_Rampe_plus
        '
        Me.LB_Rampe_plus.AccessibleDescription = CType(resources.GetObject("LB_Rampe_plus.AccessibleDescription"), String)
        Me.LB_Rampe_plus.AccessibleName = CType(resources.GetObject("LB_Rampe_plus.AccessibleName"), String)
        Me.LB_Rampe_plus.Anchor = CType(resources.GetObject("LB_Rampe_plus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Rampe_plus.AutoSize = CType(resources.GetObject("LB_Rampe_plus.AutoSize"), Boolean)
        Me.LB_Rampe_plus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Rampe_plus.Dock = CType(resources.GetObject("LB_Rampe_plus.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Rampe_plus.Enabled = CType(resources.GetObject("LB_Rampe_plus.Enabled"), Boolean)
        Me.LB_Rampe_plus.Font = CType(resources.GetObject("LB_Rampe_plus.Font"), System.Drawing.Font)
        Me.LB_Rampe_plus.Image = CType(resources.GetObject("LB_Rampe_plus.Image"), System.Drawing.Image)
        Me.LB_Rampe_plus.ImageAlign = CType(resources.GetObject("LB_Rampe_plus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Rampe_plus.ImageIndex = CType(resources.GetObject("LB_Rampe_plus.ImageIndex"), Integer)
        Me.LB_Rampe_plus.ImeMode = CType(resources.GetObject("LB_Rampe_plus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Rampe_plus.Location = CType(resources.GetObject("LB_Rampe_plus.Location"), System.Drawing.Point)
        Me.LB_Rampe_plus.Name = "LB_Rampe_plus"
        Me.LB_Rampe_plus.RightToLeft = CType(resources.GetObject("LB_Rampe_plus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Rampe_plus.Size = CType(resources.GetObject("LB_Rampe_plus.Size"), System.Drawing.Size)
        Me.LB_Rampe_plus.TabIndex = CType(resources.GetObject("LB_Rampe_plus.TabIndex"), Integer)
        Me.LB_Rampe_plus.Text = resources.GetString("LB_Rampe_plus.Text")
        Me.LB_Rampe_plus.TextAlign = CType(resources.GetObject("LB_Rampe_plus.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Rampe_plus.Visible = CType(resources.GetObject("LB_Rampe_plus.Visible"), Boolean)
        '
        'TB_Rampe_plus
        '
        Me.TB_Rampe_plus.AccessibleDescription = CType(resources.GetObject("TB_Rampe_plus.AccessibleDescription"), String)
        Me.TB_Rampe_plus.AccessibleName = CType(resources.GetObject("TB_Rampe_plus.AccessibleName"), String)
        Me.TB_Rampe_plus.Anchor = CType(resources.GetObject("TB_Rampe_plus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Rampe_plus.BackgroundImage = CType(resources.GetObject("TB_Rampe_plus.BackgroundImage"), System.Drawing.Image)
        Me.TB_Rampe_plus.Dock = CType(resources.GetObject("TB_Rampe_plus.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Rampe_plus.Enabled = CType(resources.GetObject("TB_Rampe_plus.Enabled"), Boolean)
        Me.TB_Rampe_plus.Font = CType(resources.GetObject("TB_Rampe_plus.Font"), System.Drawing.Font)
        Me.TB_Rampe_plus.ImeMode = CType(resources.GetObject("TB_Rampe_plus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Rampe_plus.Location = CType(resources.GetObject("TB_Rampe_plus.Location"), System.Drawing.Point)
        Me.TB_Rampe_plus.Maximum = 31744
        Me.TB_Rampe_plus.Name = "TB_Rampe_plus"
        Me.TB_Rampe_plus.Orientation = CType(resources.GetObject("TB_Rampe_plus.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_Rampe_plus.RightToLeft = CType(resources.GetObject("TB_Rampe_plus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Rampe_plus.Size = CType(resources.GetObject("TB_Rampe_plus.Size"), System.Drawing.Size)
        Me.TB_Rampe_plus.SmallChange = 64
        Me.TB_Rampe_plus.TabIndex = CType(resources.GetObject("TB_Rampe_plus.TabIndex"), Integer)
        Me.TB_Rampe_plus.Text = resources.GetString("TB_Rampe_plus.Text")
        Me.TB_Rampe_plus.TickFrequency = 2048
        Me.TB_Rampe_plus.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_Rampe_plus.Visible = CType(resources.GetObject("TB_Rampe_plus.Visible"), Boolean)
        '
        'LB_Rampe_minus
        '
        Me.LB_Rampe_minus.AccessibleDescription = CType(resources.GetObject("LB_Rampe_minus.AccessibleDescription"), String)
        Me.LB_Rampe_minus.AccessibleName = CType(resources.GetObject("LB_Rampe_minus.AccessibleName"), String)
        Me.LB_Rampe_minus.Anchor = CType(resources.GetObject("LB_Rampe_minus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Rampe_minus.AutoSize = CType(resources.GetObject("LB_Rampe_minus.AutoSize"), Boolean)
        Me.LB_Rampe_minus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Rampe_minus.Dock = CType(resources.GetObject("LB_Rampe_minus.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Rampe_minus.Enabled = CType(resources.GetObject("LB_Rampe_minus.Enabled"), Boolean)
        Me.LB_Rampe_minus.Font = CType(resources.GetObject("LB_Rampe_minus.Font"), System.Drawing.Font)
        Me.LB_Rampe_minus.Image = CType(resources.GetObject("LB_Rampe_minus.Image"), System.Drawing.Image)
        Me.LB_Rampe_minus.ImageAlign = CType(resources.GetObject("LB_Rampe_minus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Rampe_minus.ImageIndex = CType(resources.GetObject("LB_Rampe_minus.ImageIndex"), Integer)
        Me.LB_Rampe_minus.ImeMode = CType(resources.GetObject("LB_Rampe_minus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Rampe_minus.Location = CType(resources.GetObject("LB_Rampe_minus.Location"), System.Drawing.Point)
        Me.LB_Rampe_minus.Name = "LB_Rampe_minus"
        Me.LB_Rampe_minus.RightToLeft = CType(resources.GetObject("LB_Rampe_minus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Rampe_minus.Size = CType(resources.GetObject("LB_Rampe_minus.Size"), System.Drawing.Size)
        Me.LB_Rampe_minus.TabIndex = CType(resources.GetObject("LB_Rampe_minus.TabIndex"), Integer)
        Me.LB_Rampe_minus.Text = resources.GetString("LB_Rampe_minus.Text")
        Me.LB_Rampe_minus.TextAlign = CType(resources.GetObject("LB_Rampe_minus.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Rampe_minus.Visible = CType(resources.GetObject("LB_Rampe_minus.Visible"), Boolean)
        '
        'TB_Rampe_minus
        '
        Me.TB_Rampe_minus.AccessibleDescription = CType(resources.GetObject("TB_Rampe_minus.AccessibleDescription"), String)
        Me.TB_Rampe_minus.AccessibleName = CType(resources.GetObject("TB_Rampe_minus.AccessibleName"), String)
        Me.TB_Rampe_minus.Anchor = CType(resources.GetObject("TB_Rampe_minus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Rampe_minus.BackgroundImage = CType(resources.GetObject("TB_Rampe_minus.BackgroundImage"), System.Drawing.Image)
        Me.TB_Rampe_minus.Dock = CType(resources.GetObject("TB_Rampe_minus.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Rampe_minus.Enabled = CType(resources.GetObject("TB_Rampe_minus.Enabled"), Boolean)
        Me.TB_Rampe_minus.Font = CType(resources.GetObject("TB_Rampe_minus.Font"), System.Drawing.Font)
        Me.TB_Rampe_minus.ImeMode = CType(resources.GetObject("TB_Rampe_minus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Rampe_minus.Location = CType(resources.GetObject("TB_Rampe_minus.Location"), System.Drawing.Point)
        Me.TB_Rampe_minus.Maximum = 31744
        Me.TB_Rampe_minus.Name = "TB_Rampe_minus"
        Me.TB_Rampe_minus.Orientation = CType(resources.GetObject("TB_Rampe_minus.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_Rampe_minus.RightToLeft = CType(resources.GetObject("TB_Rampe_minus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Rampe_minus.Size = CType(resources.GetObject("TB_Rampe_minus.Size"), System.Drawing.Size)
        Me.TB_Rampe_minus.SmallChange = 64
        Me.TB_Rampe_minus.TabIndex = CType(resources.GetObject("TB_Rampe_minus.TabIndex"), Integer)
        Me.TB_Rampe_minus.Text = resources.GetString("TB_Rampe_minus.Text")
        Me.TB_Rampe_minus.TickFrequency = 2048
        Me.TB_Rampe_minus.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_Rampe_minus.Visible = CType(resources.GetObject("TB_Rampe_minus.Visible"), Boolean)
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
        'Label3
        '
        Me.Label3.AccessibleDescription = CType(resources.GetObject("Label3.AccessibleDescription"), String)
        Me.Label3.AccessibleName = CType(resources.GetObject("Label3.AccessibleName"), String)
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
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
        'GB_Ramps
        '
        Me.GB_Ramps.AccessibleDescription = CType(resources.GetObject("GB_Ramps.AccessibleDescription"), String)
        Me.GB_Ramps.AccessibleName = CType(resources.GetObject("GB_Ramps.AccessibleName"), String)
        Me.GB_Ramps.Anchor = CType(resources.GetObject("GB_Ramps.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Ramps.BackgroundImage = CType(resources.GetObject("GB_Ramps.BackgroundImage"), System.Drawing.Image)
        Me.GB_Ramps.Controls.AddRange(New System.Windows.Forms.Control() {Me.TB_Rampe_minus, Me.TB_Rampe_plus, Me.Label3, Me.Label1, Me.LB_Rampe_plus, Me.LB_Rampe_minus})
        Me.GB_Ramps.Dock = CType(resources.GetObject("GB_Ramps.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Ramps.Enabled = CType(resources.GetObject("GB_Ramps.Enabled"), Boolean)
        Me.GB_Ramps.Font = CType(resources.GetObject("GB_Ramps.Font"), System.Drawing.Font)
        Me.GB_Ramps.ImeMode = CType(resources.GetObject("GB_Ramps.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Ramps.Location = CType(resources.GetObject("GB_Ramps.Location"), System.Drawing.Point)
        Me.GB_Ramps.Name = "GB_Ramps"
        Me.GB_Ramps.RightToLeft = CType(resources.GetObject("GB_Ramps.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Ramps.Size = CType(resources.GetObject("GB_Ramps.Size"), System.Drawing.Size)
        Me.GB_Ramps.TabIndex = CType(resources.GetObject("GB_Ramps.TabIndex"), Integer)
        Me.GB_Ramps.TabStop = False
        Me.GB_Ramps.Text = resources.GetString("GB_Ramps.Text")
        Me.GB_Ramps.Visible = CType(resources.GetObject("GB_Ramps.Visible"), Boolean)
        '
        'CB_Active
        '
        Me.CB_Active.AccessibleDescription = CType(resources.GetObject("CB_Active.AccessibleDescription"), String)
        Me.CB_Active.AccessibleName = CType(resources.GetObject("CB_Active.AccessibleName"), String)
        Me.CB_Active.Anchor = CType(resources.GetObject("CB_Active.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Active.Appearance = CType(resources.GetObject("CB_Active.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Active.BackgroundImage = CType(resources.GetObject("CB_Active.BackgroundImage"), System.Drawing.Image)
        Me.CB_Active.CheckAlign = CType(resources.GetObject("CB_Active.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Active.Dock = CType(resources.GetObject("CB_Active.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Active.Enabled = CType(resources.GetObject("CB_Active.Enabled"), Boolean)
        Me.CB_Active.FlatStyle = CType(resources.GetObject("CB_Active.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Active.Font = CType(resources.GetObject("CB_Active.Font"), System.Drawing.Font)
        Me.CB_Active.Image = CType(resources.GetObject("CB_Active.Image"), System.Drawing.Image)
        Me.CB_Active.ImageAlign = CType(resources.GetObject("CB_Active.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Active.ImageIndex = CType(resources.GetObject("CB_Active.ImageIndex"), Integer)
        Me.CB_Active.ImeMode = CType(resources.GetObject("CB_Active.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Active.Location = CType(resources.GetObject("CB_Active.Location"), System.Drawing.Point)
        Me.CB_Active.Name = "CB_Active"
        Me.CB_Active.RightToLeft = CType(resources.GetObject("CB_Active.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Active.Size = CType(resources.GetObject("CB_Active.Size"), System.Drawing.Size)
        Me.CB_Active.TabIndex = CType(resources.GetObject("CB_Active.TabIndex"), Integer)
        Me.CB_Active.Text = resources.GetString("CB_Active.Text")
        Me.CB_Active.TextAlign = CType(resources.GetObject("CB_Active.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Active.Visible = CType(resources.GetObject("CB_Active.Visible"), Boolean)
        '
        'BN_Symetry
        '
        Me.BN_Symetry.AccessibleDescription = CType(resources.GetObject("BN_Symetry.AccessibleDescription"), String)
        Me.BN_Symetry.AccessibleName = CType(resources.GetObject("BN_Symetry.AccessibleName"), String)
        Me.BN_Symetry.Anchor = CType(resources.GetObject("BN_Symetry.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Symetry.BackgroundImage = CType(resources.GetObject("BN_Symetry.BackgroundImage"), System.Drawing.Image)
        Me.BN_Symetry.Dock = CType(resources.GetObject("BN_Symetry.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Symetry.Enabled = CType(resources.GetObject("BN_Symetry.Enabled"), Boolean)
        Me.BN_Symetry.FlatStyle = CType(resources.GetObject("BN_Symetry.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Symetry.Font = CType(resources.GetObject("BN_Symetry.Font"), System.Drawing.Font)
        Me.BN_Symetry.Image = CType(resources.GetObject("BN_Symetry.Image"), System.Drawing.Image)
        Me.BN_Symetry.ImageAlign = CType(resources.GetObject("BN_Symetry.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Symetry.ImageIndex = CType(resources.GetObject("BN_Symetry.ImageIndex"), Integer)
        Me.BN_Symetry.ImeMode = CType(resources.GetObject("BN_Symetry.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Symetry.Location = CType(resources.GetObject("BN_Symetry.Location"), System.Drawing.Point)
        Me.BN_Symetry.Name = "BN_Symetry"
        Me.BN_Symetry.RightToLeft = CType(resources.GetObject("BN_Symetry.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Symetry.Size = CType(resources.GetObject("BN_Symetry.Size"), System.Drawing.Size)
        Me.BN_Symetry.TabIndex = CType(resources.GetObject("BN_Symetry.TabIndex"), Integer)
        Me.BN_Symetry.Text = resources.GetString("BN_Symetry.Text")
        Me.BN_Symetry.TextAlign = CType(resources.GetObject("BN_Symetry.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Symetry.Visible = CType(resources.GetObject("BN_Symetry.Visible"), Boolean)
        '
        'ParamRampe
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Ramps, Me.LB_PageName, Me.CB_Active, Me.BN_Symetry})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamRampe"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_Rampe_plus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_Rampe_minus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Ramps.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
