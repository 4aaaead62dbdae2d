Partial Public Class ParamScope
    Inherits C_ParamPage

    'Die Erforderliche Prozedur ist für den Windows Form-Designer erforderlich
    'Sie kann mit dem Windows Form-Designer modifiziert werden.  
    'Das Modifizieren mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamScope))
        Me.GB_Channel1 = New System.Windows.Forms.GroupBox
        Me.CB_16Bit = New System.Windows.Forms.CheckBox
        Me.CB_Lupe1 = New System.Windows.Forms.CheckBox
        Me.CB_Kanal1 = New System.Windows.Forms.ComboBox
        Me.CB_Hold = New System.Windows.Forms.CheckBox
        Me.GB_Channel2 = New System.Windows.Forms.GroupBox
        Me.CB_Lupe2 = New System.Windows.Forms.CheckBox
        Me.CB_Kanal2 = New System.Windows.Forms.ComboBox
        Me.GB_Trigger = New System.Windows.Forms.GroupBox
        Me.CB_Lupe3 = New System.Windows.Forms.CheckBox
        Me.NUD_TrigDelay = New System.Windows.Forms.NumericUpDown
        Me.RB_SlopeTrgPos = New System.Windows.Forms.RadioButton
        Me.TB_TriggerLevel = New System.Windows.Forms.TextBox
        Me.L_TrigLevel = New System.Windows.Forms.Label
        Me.CB_Trigger = New System.Windows.Forms.ComboBox
        Me.L_TgrSlope = New System.Windows.Forms.Label
        Me.RB_SlopeTrgNeg = New System.Windows.Forms.RadioButton
        Me.CB_AutoTrigger = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.CB_ZeitBasis = New System.Windows.Forms.ComboBox
        Me.GB_ZeitBasis = New System.Windows.Forms.GroupBox
        Me.BN_Load = New System.Windows.Forms.Button
        Me.BN_Save = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TB_Note = New System.Windows.Forms.TextBox
        Me.NUD_Setting = New System.Windows.Forms.NumericUpDown
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_IncDiv = New System.Windows.Forms.GroupBox
        Me.LB_VScale = New System.Windows.Forms.Label
        Me.CB_IncDiv = New System.Windows.Forms.ComboBox
        Me.GB_Channel1.SuspendLayout()
        Me.GB_Channel2.SuspendLayout()
        Me.GB_Trigger.SuspendLayout()
        CType(Me.NUD_TrigDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_ZeitBasis.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NUD_Setting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_IncDiv.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_Channel1
        '
        Me.GB_Channel1.AccessibleDescription = CType(resources.GetObject("GB_Channel1.AccessibleDescription"), String)
        Me.GB_Channel1.AccessibleName = CType(resources.GetObject("GB_Channel1.AccessibleName"), String)
        Me.GB_Channel1.Anchor = CType(resources.GetObject("GB_Channel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Channel1.BackgroundImage = CType(resources.GetObject("GB_Channel1.BackgroundImage"), System.Drawing.Image)
        Me.GB_Channel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_16Bit, Me.CB_Lupe1, Me.CB_Kanal1})
        Me.GB_Channel1.Dock = CType(resources.GetObject("GB_Channel1.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Channel1.Enabled = CType(resources.GetObject("GB_Channel1.Enabled"), Boolean)
        Me.GB_Channel1.Font = CType(resources.GetObject("GB_Channel1.Font"), System.Drawing.Font)
        Me.GB_Channel1.ImeMode = CType(resources.GetObject("GB_Channel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Channel1.Location = CType(resources.GetObject("GB_Channel1.Location"), System.Drawing.Point)
        Me.GB_Channel1.Name = "GB_Channel1"
        Me.GB_Channel1.RightToLeft = CType(resources.GetObject("GB_Channel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Channel1.Size = CType(resources.GetObject("GB_Channel1.Size"), System.Drawing.Size)
        Me.GB_Channel1.TabIndex = CType(resources.GetObject("GB_Channel1.TabIndex"), Integer)
        Me.GB_Channel1.TabStop = False
        Me.GB_Channel1.Text = resources.GetString("GB_Channel1.Text")
        Me.GB_Channel1.Visible = CType(resources.GetObject("GB_Channel1.Visible"), Boolean)
        '
        'CB_16Bit
        '
        Me.CB_16Bit.AccessibleDescription = CType(resources.GetObject("CB_16Bit.AccessibleDescription"), String)
        Me.CB_16Bit.AccessibleName = CType(resources.GetObject("CB_16Bit.AccessibleName"), String)
        Me.CB_16Bit.Anchor = CType(resources.GetObject("CB_16Bit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_16Bit.Appearance = CType(resources.GetObject("CB_16Bit.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_16Bit.BackgroundImage = CType(resources.GetObject("CB_16Bit.BackgroundImage"), System.Drawing.Image)
        Me.CB_16Bit.CheckAlign = CType(resources.GetObject("CB_16Bit.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_16Bit.Dock = CType(resources.GetObject("CB_16Bit.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_16Bit.Enabled = CType(resources.GetObject("CB_16Bit.Enabled"), Boolean)
        Me.CB_16Bit.FlatStyle = CType(resources.GetObject("CB_16Bit.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_16Bit.Font = CType(resources.GetObject("CB_16Bit.Font"), System.Drawing.Font)
        Me.CB_16Bit.Image = CType(resources.GetObject("CB_16Bit.Image"), System.Drawing.Image)
        Me.CB_16Bit.ImageAlign = CType(resources.GetObject("CB_16Bit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_16Bit.ImageIndex = CType(resources.GetObject("CB_16Bit.ImageIndex"), Integer)
        Me.CB_16Bit.ImeMode = CType(resources.GetObject("CB_16Bit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_16Bit.Location = CType(resources.GetObject("CB_16Bit.Location"), System.Drawing.Point)
        Me.CB_16Bit.Name = "CB_16Bit"
        Me.CB_16Bit.RightToLeft = CType(resources.GetObject("CB_16Bit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_16Bit.Size = CType(resources.GetObject("CB_16Bit.Size"), System.Drawing.Size)
        Me.CB_16Bit.TabIndex = CType(resources.GetObject("CB_16Bit.TabIndex"), Integer)
        Me.CB_16Bit.Text = resources.GetString("CB_16Bit.Text")
        Me.CB_16Bit.TextAlign = CType(resources.GetObject("CB_16Bit.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_16Bit.Visible = CType(resources.GetObject("CB_16Bit.Visible"), Boolean)
        '
        'CB_Lupe1
        '
        Me.CB_Lupe1.AccessibleDescription = CType(resources.GetObject("CB_Lupe1.AccessibleDescription"), String)
        Me.CB_Lupe1.AccessibleName = CType(resources.GetObject("CB_Lupe1.AccessibleName"), String)
        Me.CB_Lupe1.Anchor = CType(resources.GetObject("CB_Lupe1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Lupe1.Appearance = CType(resources.GetObject("CB_Lupe1.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Lupe1.BackgroundImage = CType(resources.GetObject("CB_Lupe1.BackgroundImage"), System.Drawing.Image)
        Me.CB_Lupe1.CheckAlign = CType(resources.GetObject("CB_Lupe1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Lupe1.Dock = CType(resources.GetObject("CB_Lupe1.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Lupe1.Enabled = CType(resources.GetObject("CB_Lupe1.Enabled"), Boolean)
        Me.CB_Lupe1.FlatStyle = CType(resources.GetObject("CB_Lupe1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Lupe1.Font = CType(resources.GetObject("CB_Lupe1.Font"), System.Drawing.Font)
        Me.CB_Lupe1.Image = CType(resources.GetObject("CB_Lupe1.Image"), System.Drawing.Image)
        Me.CB_Lupe1.ImageAlign = CType(resources.GetObject("CB_Lupe1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Lupe1.ImageIndex = CType(resources.GetObject("CB_Lupe1.ImageIndex"), Integer)
        Me.CB_Lupe1.ImeMode = CType(resources.GetObject("CB_Lupe1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Lupe1.Location = CType(resources.GetObject("CB_Lupe1.Location"), System.Drawing.Point)
        Me.CB_Lupe1.Name = "CB_Lupe1"
        Me.CB_Lupe1.RightToLeft = CType(resources.GetObject("CB_Lupe1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Lupe1.Size = CType(resources.GetObject("CB_Lupe1.Size"), System.Drawing.Size)
        Me.CB_Lupe1.TabIndex = CType(resources.GetObject("CB_Lupe1.TabIndex"), Integer)
        Me.CB_Lupe1.Text = resources.GetString("CB_Lupe1.Text")
        Me.CB_Lupe1.TextAlign = CType(resources.GetObject("CB_Lupe1.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Lupe1.Visible = CType(resources.GetObject("CB_Lupe1.Visible"), Boolean)
        '
        'CB_Kanal1
        '
        Me.CB_Kanal1.AccessibleDescription = CType(resources.GetObject("CB_Kanal1.AccessibleDescription"), String)
        Me.CB_Kanal1.AccessibleName = CType(resources.GetObject("CB_Kanal1.AccessibleName"), String)
        Me.CB_Kanal1.Anchor = CType(resources.GetObject("CB_Kanal1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Kanal1.BackgroundImage = CType(resources.GetObject("CB_Kanal1.BackgroundImage"), System.Drawing.Image)
        Me.CB_Kanal1.Dock = CType(resources.GetObject("CB_Kanal1.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Kanal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Kanal1.Enabled = CType(resources.GetObject("CB_Kanal1.Enabled"), Boolean)
        Me.CB_Kanal1.Font = CType(resources.GetObject("CB_Kanal1.Font"), System.Drawing.Font)
        Me.CB_Kanal1.ImeMode = CType(resources.GetObject("CB_Kanal1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Kanal1.IntegralHeight = CType(resources.GetObject("CB_Kanal1.IntegralHeight"), Boolean)
        Me.CB_Kanal1.ItemHeight = CType(resources.GetObject("CB_Kanal1.ItemHeight"), Integer)
        Me.CB_Kanal1.Items.AddRange(New Object() {resources.GetString("CB_Kanal1.Items.Items"), resources.GetString("CB_Kanal1.Items.Items1"), resources.GetString("CB_Kanal1.Items.Items2"), resources.GetString("CB_Kanal1.Items.Items3"), resources.GetString("CB_Kanal1.Items.Items4"), resources.GetString("CB_Kanal1.Items.Items5"), resources.GetString("CB_Kanal1.Items.Items6"), resources.GetString("CB_Kanal1.Items.Items7"), resources.GetString("CB_Kanal1.Items.Items8"), resources.GetString("CB_Kanal1.Items.Items9")})
        Me.CB_Kanal1.Location = CType(resources.GetObject("CB_Kanal1.Location"), System.Drawing.Point)
        Me.CB_Kanal1.MaxDropDownItems = CType(resources.GetObject("CB_Kanal1.MaxDropDownItems"), Integer)
        Me.CB_Kanal1.MaxLength = CType(resources.GetObject("CB_Kanal1.MaxLength"), Integer)
        Me.CB_Kanal1.Name = "CB_Kanal1"
        Me.CB_Kanal1.RightToLeft = CType(resources.GetObject("CB_Kanal1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Kanal1.Size = CType(resources.GetObject("CB_Kanal1.Size"), System.Drawing.Size)
        Me.CB_Kanal1.TabIndex = CType(resources.GetObject("CB_Kanal1.TabIndex"), Integer)
        Me.CB_Kanal1.Text = resources.GetString("CB_Kanal1.Text")
        Me.CB_Kanal1.Visible = CType(resources.GetObject("CB_Kanal1.Visible"), Boolean)
        '
        'CB_Hold
        '
        Me.CB_Hold.AccessibleDescription = CType(resources.GetObject("CB_Hold.AccessibleDescription"), String)
        Me.CB_Hold.AccessibleName = CType(resources.GetObject("CB_Hold.AccessibleName"), String)
        Me.CB_Hold.Anchor = CType(resources.GetObject("CB_Hold.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Hold.Appearance = CType(resources.GetObject("CB_Hold.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Hold.BackgroundImage = CType(resources.GetObject("CB_Hold.BackgroundImage"), System.Drawing.Image)
        Me.CB_Hold.CheckAlign = CType(resources.GetObject("CB_Hold.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Hold.Dock = CType(resources.GetObject("CB_Hold.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Hold.Enabled = CType(resources.GetObject("CB_Hold.Enabled"), Boolean)
        Me.CB_Hold.FlatStyle = CType(resources.GetObject("CB_Hold.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Hold.Font = CType(resources.GetObject("CB_Hold.Font"), System.Drawing.Font)
        Me.CB_Hold.Image = CType(resources.GetObject("CB_Hold.Image"), System.Drawing.Image)
        Me.CB_Hold.ImageAlign = CType(resources.GetObject("CB_Hold.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Hold.ImageIndex = CType(resources.GetObject("CB_Hold.ImageIndex"), Integer)
        Me.CB_Hold.ImeMode = CType(resources.GetObject("CB_Hold.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Hold.Location = CType(resources.GetObject("CB_Hold.Location"), System.Drawing.Point)
        Me.CB_Hold.Name = "CB_Hold"
        Me.CB_Hold.RightToLeft = CType(resources.GetObject("CB_Hold.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Hold.Size = CType(resources.GetObject("CB_Hold.Size"), System.Drawing.Size)
        Me.CB_Hold.TabIndex = CType(resources.GetObject("CB_Hold.TabIndex"), Integer)
        Me.CB_Hold.Text = resources.GetString("CB_Hold.Text")
        Me.CB_Hold.TextAlign = CType(resources.GetObject("CB_Hold.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Hold.Visible = CType(resources.GetObject("CB_Hold.Visible"), Boolean)
        '
        'GB_Channel2
        '
        Me.GB_Channel2.AccessibleDescription = CType(resources.GetObject("GB_Channel2.AccessibleDescription"), String)
        Me.GB_Channel2.AccessibleName = CType(resources.GetObject("GB_Channel2.AccessibleName"), String)
        Me.GB_Channel2.Anchor = CType(resources.GetObject("GB_Channel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Channel2.BackgroundImage = CType(resources.GetObject("GB_Channel2.BackgroundImage"), System.Drawing.Image)
        Me.GB_Channel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_Lupe2, Me.CB_Kanal2})
        Me.GB_Channel2.Dock = CType(resources.GetObject("GB_Channel2.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Channel2.Enabled = CType(resources.GetObject("GB_Channel2.Enabled"), Boolean)
        Me.GB_Channel2.Font = CType(resources.GetObject("GB_Channel2.Font"), System.Drawing.Font)
        Me.GB_Channel2.ImeMode = CType(resources.GetObject("GB_Channel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Channel2.Location = CType(resources.GetObject("GB_Channel2.Location"), System.Drawing.Point)
        Me.GB_Channel2.Name = "GB_Channel2"
        Me.GB_Channel2.RightToLeft = CType(resources.GetObject("GB_Channel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Channel2.Size = CType(resources.GetObject("GB_Channel2.Size"), System.Drawing.Size)
        Me.GB_Channel2.TabIndex = CType(resources.GetObject("GB_Channel2.TabIndex"), Integer)
        Me.GB_Channel2.TabStop = False
        Me.GB_Channel2.Text = resources.GetString("GB_Channel2.Text")
        Me.GB_Channel2.Visible = CType(resources.GetObject("GB_Channel2.Visible"), Boolean)
        '
        'CB_Lupe2
        '
        Me.CB_Lupe2.AccessibleDescription = CType(resources.GetObject("CB_Lupe2.AccessibleDescription"), String)
        Me.CB_Lupe2.AccessibleName = CType(resources.GetObject("CB_Lupe2.AccessibleName"), String)
        Me.CB_Lupe2.Anchor = CType(resources.GetObject("CB_Lupe2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Lupe2.Appearance = CType(resources.GetObject("CB_Lupe2.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Lupe2.BackgroundImage = CType(resources.GetObject("CB_Lupe2.BackgroundImage"), System.Drawing.Image)
        Me.CB_Lupe2.CheckAlign = CType(resources.GetObject("CB_Lupe2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Lupe2.Dock = CType(resources.GetObject("CB_Lupe2.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Lupe2.Enabled = CType(resources.GetObject("CB_Lupe2.Enabled"), Boolean)
        Me.CB_Lupe2.FlatStyle = CType(resources.GetObject("CB_Lupe2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Lupe2.Font = CType(resources.GetObject("CB_Lupe2.Font"), System.Drawing.Font)
        Me.CB_Lupe2.Image = CType(resources.GetObject("CB_Lupe2.Image"), System.Drawing.Image)
        Me.CB_Lupe2.ImageAlign = CType(resources.GetObject("CB_Lupe2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Lupe2.ImageIndex = CType(resources.GetObject("CB_Lupe2.ImageIndex"), Integer)
        Me.CB_Lupe2.ImeMode = CType(resources.GetObject("CB_Lupe2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Lupe2.Location = CType(resources.GetObject("CB_Lupe2.Location"), System.Drawing.Point)
        Me.CB_Lupe2.Name = "CB_Lupe2"
        Me.CB_Lupe2.RightToLeft = CType(resources.GetObject("CB_Lupe2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Lupe2.Size = CType(resources.GetObject("CB_Lupe2.Size"), System.Drawing.Size)
        Me.CB_Lupe2.TabIndex = CType(resources.GetObject("CB_Lupe2.TabIndex"), Integer)
        Me.CB_Lupe2.Text = resources.GetString("CB_Lupe2.Text")
        Me.CB_Lupe2.TextAlign = CType(resources.GetObject("CB_Lupe2.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Lupe2.Visible = CType(resources.GetObject("CB_Lupe2.Visible"), Boolean)
        '
        'CB_Kanal2
        '
        Me.CB_Kanal2.AccessibleDescription = CType(resources.GetObject("CB_Kanal2.AccessibleDescription"), String)
        Me.CB_Kanal2.AccessibleName = CType(resources.GetObject("CB_Kanal2.AccessibleName"), String)
        Me.CB_Kanal2.Anchor = CType(resources.GetObject("CB_Kanal2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Kanal2.BackgroundImage = CType(resources.GetObject("CB_Kanal2.BackgroundImage"), System.Drawing.Image)
        Me.CB_Kanal2.Dock = CType(resources.GetObject("CB_Kanal2.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Kanal2.Enabled = CType(resources.GetObject("CB_Kanal2.Enabled"), Boolean)
        Me.CB_Kanal2.Font = CType(resources.GetObject("CB_Kanal2.Font"), System.Drawing.Font)
        Me.CB_Kanal2.ImeMode = CType(resources.GetObject("CB_Kanal2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Kanal2.IntegralHeight = CType(resources.GetObject("CB_Kanal2.IntegralHeight"), Boolean)
        Me.CB_Kanal2.ItemHeight = CType(resources.GetObject("CB_Kanal2.ItemHeight"), Integer)
        Me.CB_Kanal2.Items.AddRange(New Object() {resources.GetString("CB_Kanal2.Items.Items"), resources.GetString("CB_Kanal2.Items.Items1"), resources.GetString("CB_Kanal2.Items.Items2"), resources.GetString("CB_Kanal2.Items.Items3"), resources.GetString("CB_Kanal2.Items.Items4"), resources.GetString("CB_Kanal2.Items.Items5"), resources.GetString("CB_Kanal2.Items.Items6"), resources.GetString("CB_Kanal2.Items.Items7"), resources.GetString("CB_Kanal2.Items.Items8"), resources.GetString("CB_Kanal2.Items.Items9")})
        Me.CB_Kanal2.Location = CType(resources.GetObject("CB_Kanal2.Location"), System.Drawing.Point)
        Me.CB_Kanal2.MaxDropDownItems = CType(resources.GetObject("CB_Kanal2.MaxDropDownItems"), Integer)
        Me.CB_Kanal2.MaxLength = CType(resources.GetObject("CB_Kanal2.MaxLength"), Integer)
        Me.CB_Kanal2.Name = "CB_Kanal2"
        Me.CB_Kanal2.RightToLeft = CType(resources.GetObject("CB_Kanal2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Kanal2.Size = CType(resources.GetObject("CB_Kanal2.Size"), System.Drawing.Size)
        Me.CB_Kanal2.TabIndex = CType(resources.GetObject("CB_Kanal2.TabIndex"), Integer)
        Me.CB_Kanal2.Text = resources.GetString("CB_Kanal2.Text")
        Me.CB_Kanal2.Visible = CType(resources.GetObject("CB_Kanal2.Visible"), Boolean)
        '
        'GB_Trigger
        '
        Me.GB_Trigger.AccessibleDescription = CType(resources.GetObject("GB_Trigger.AccessibleDescription"), String)
        Me.GB_Trigger.AccessibleName = CType(resources.GetObject("GB_Trigger.AccessibleName"), String)
        Me.GB_Trigger.Anchor = CType(resources.GetObject("GB_Trigger.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Trigger.BackgroundImage = CType(resources.GetObject("GB_Trigger.BackgroundImage"), System.Drawing.Image)
        Me.GB_Trigger.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_Lupe3, Me.NUD_TrigDelay, Me.RB_SlopeTrgPos, Me.TB_TriggerLevel, Me.L_TrigLevel, Me.CB_Trigger, Me.L_TgrSlope, Me.RB_SlopeTrgNeg, Me.CB_AutoTrigger, Me.Label1, Me.Label2, Me.CB_Hold})
        Me.GB_Trigger.Dock = CType(resources.GetObject("GB_Trigger.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Trigger.Enabled = CType(resources.GetObject("GB_Trigger.Enabled"), Boolean)
        Me.GB_Trigger.Font = CType(resources.GetObject("GB_Trigger.Font"), System.Drawing.Font)
        Me.GB_Trigger.ImeMode = CType(resources.GetObject("GB_Trigger.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Trigger.Location = CType(resources.GetObject("GB_Trigger.Location"), System.Drawing.Point)
        Me.GB_Trigger.Name = "GB_Trigger"
        Me.GB_Trigger.RightToLeft = CType(resources.GetObject("GB_Trigger.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Trigger.Size = CType(resources.GetObject("GB_Trigger.Size"), System.Drawing.Size)
        Me.GB_Trigger.TabIndex = CType(resources.GetObject("GB_Trigger.TabIndex"), Integer)
        Me.GB_Trigger.TabStop = False
        Me.GB_Trigger.Text = resources.GetString("GB_Trigger.Text")
        Me.GB_Trigger.Visible = CType(resources.GetObject("GB_Trigger.Visible"), Boolean)
        '
        'CB_Lupe3
        '
        Me.CB_Lupe3.AccessibleDescription = CType(resources.GetObject("CB_Lupe3.AccessibleDescription"), String)
        Me.CB_Lupe3.AccessibleName = CType(resources.GetObject("CB_Lupe3.AccessibleName"), String)
        Me.CB_Lupe3.Anchor = CType(resources.GetObject("CB_Lupe3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Lupe3.Appearance = CType(resources.GetObject("CB_Lupe3.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Lupe3.BackgroundImage = CType(resources.GetObject("CB_Lupe3.BackgroundImage"), System.Drawing.Image)
        Me.CB_Lupe3.CheckAlign = CType(resources.GetObject("CB_Lupe3.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Lupe3.Dock = CType(resources.GetObject("CB_Lupe3.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Lupe3.Enabled = CType(resources.GetObject("CB_Lupe3.Enabled"), Boolean)
        Me.CB_Lupe3.FlatStyle = CType(resources.GetObject("CB_Lupe3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Lupe3.Font = CType(resources.GetObject("CB_Lupe3.Font"), System.Drawing.Font)
        Me.CB_Lupe3.Image = CType(resources.GetObject("CB_Lupe3.Image"), System.Drawing.Image)
        Me.CB_Lupe3.ImageAlign = CType(resources.GetObject("CB_Lupe3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Lupe3.ImageIndex = CType(resources.GetObject("CB_Lupe3.ImageIndex"), Integer)
        Me.CB_Lupe3.ImeMode = CType(resources.GetObject("CB_Lupe3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Lupe3.Location = CType(resources.GetObject("CB_Lupe3.Location"), System.Drawing.Point)
        Me.CB_Lupe3.Name = "CB_Lupe3"
        Me.CB_Lupe3.RightToLeft = CType(resources.GetObject("CB_Lupe3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Lupe3.Size = CType(resources.GetObject("CB_Lupe3.Size"), System.Drawing.Size)
        Me.CB_Lupe3.TabIndex = CType(resources.GetObject("CB_Lupe3.TabIndex"), Integer)
        Me.CB_Lupe3.Text = resources.GetString("CB_Lupe3.Text")
        Me.CB_Lupe3.TextAlign = CType(resources.GetObject("CB_Lupe3.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Lupe3.Visible = CType(resources.GetObject("CB_Lupe3.Visible"), Boolean)
        '
        'NUD_TrigDelay
        '
        Me.NUD_TrigDelay.AccessibleDescription = CType(resources.GetObject("NUD_TrigDelay.AccessibleDescription"), String)
        Me.NUD_TrigDelay.AccessibleName = CType(resources.GetObject("NUD_TrigDelay.AccessibleName"), String)
        Me.NUD_TrigDelay.Anchor = CType(resources.GetObject("NUD_TrigDelay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUD_TrigDelay.Dock = CType(resources.GetObject("NUD_TrigDelay.Dock"), System.Windows.Forms.DockStyle)
        Me.NUD_TrigDelay.Enabled = CType(resources.GetObject("NUD_TrigDelay.Enabled"), Boolean)
        Me.NUD_TrigDelay.Font = CType(resources.GetObject("NUD_TrigDelay.Font"), System.Drawing.Font)
        Me.NUD_TrigDelay.ImeMode = CType(resources.GetObject("NUD_TrigDelay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUD_TrigDelay.Location = CType(resources.GetObject("NUD_TrigDelay.Location"), System.Drawing.Point)
        Me.NUD_TrigDelay.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NUD_TrigDelay.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.NUD_TrigDelay.Name = "NUD_TrigDelay"
        Me.NUD_TrigDelay.RightToLeft = CType(resources.GetObject("NUD_TrigDelay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUD_TrigDelay.Size = CType(resources.GetObject("NUD_TrigDelay.Size"), System.Drawing.Size)
        Me.NUD_TrigDelay.TabIndex = CType(resources.GetObject("NUD_TrigDelay.TabIndex"), Integer)
        Me.NUD_TrigDelay.TextAlign = CType(resources.GetObject("NUD_TrigDelay.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUD_TrigDelay.ThousandsSeparator = CType(resources.GetObject("NUD_TrigDelay.ThousandsSeparator"), Boolean)
        Me.NUD_TrigDelay.UpDownAlign = CType(resources.GetObject("NUD_TrigDelay.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUD_TrigDelay.Visible = CType(resources.GetObject("NUD_TrigDelay.Visible"), Boolean)
        '
        'RB_SlopeTrgPos
        '
        Me.RB_SlopeTrgPos.AccessibleDescription = CType(resources.GetObject("RB_SlopeTrgPos.AccessibleDescription"), String)
        Me.RB_SlopeTrgPos.AccessibleName = CType(resources.GetObject("RB_SlopeTrgPos.AccessibleName"), String)
        Me.RB_SlopeTrgPos.Anchor = CType(resources.GetObject("RB_SlopeTrgPos.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_SlopeTrgPos.Appearance = CType(resources.GetObject("RB_SlopeTrgPos.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_SlopeTrgPos.BackgroundImage = CType(resources.GetObject("RB_SlopeTrgPos.BackgroundImage"), System.Drawing.Image)
        Me.RB_SlopeTrgPos.CheckAlign = CType(resources.GetObject("RB_SlopeTrgPos.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_SlopeTrgPos.Dock = CType(resources.GetObject("RB_SlopeTrgPos.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_SlopeTrgPos.Enabled = CType(resources.GetObject("RB_SlopeTrgPos.Enabled"), Boolean)
        Me.RB_SlopeTrgPos.FlatStyle = CType(resources.GetObject("RB_SlopeTrgPos.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_SlopeTrgPos.Font = CType(resources.GetObject("RB_SlopeTrgPos.Font"), System.Drawing.Font)
        Me.RB_SlopeTrgPos.Image = CType(resources.GetObject("RB_SlopeTrgPos.Image"), System.Drawing.Bitmap)
        Me.RB_SlopeTrgPos.ImageAlign = CType(resources.GetObject("RB_SlopeTrgPos.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_SlopeTrgPos.ImageIndex = CType(resources.GetObject("RB_SlopeTrgPos.ImageIndex"), Integer)
        Me.RB_SlopeTrgPos.ImeMode = CType(resources.GetObject("RB_SlopeTrgPos.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_SlopeTrgPos.Location = CType(resources.GetObject("RB_SlopeTrgPos.Location"), System.Drawing.Point)
        Me.RB_SlopeTrgPos.Name = "RB_SlopeTrgPos"
        Me.RB_SlopeTrgPos.RightToLeft = CType(resources.GetObject("RB_SlopeTrgPos.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_SlopeTrgPos.Size = CType(resources.GetObject("RB_SlopeTrgPos.Size"), System.Drawing.Size)
        Me.RB_SlopeTrgPos.TabIndex = CType(resources.GetObject("RB_SlopeTrgPos.TabIndex"), Integer)
        Me.RB_SlopeTrgPos.Text = resources.GetString("RB_SlopeTrgPos.Text")
        Me.RB_SlopeTrgPos.TextAlign = CType(resources.GetObject("RB_SlopeTrgPos.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_SlopeTrgPos.Visible = CType(resources.GetObject("RB_SlopeTrgPos.Visible"), Boolean)
        '
        'TB_TriggerLevel
        '
        Me.TB_TriggerLevel.AccessibleDescription = CType(resources.GetObject("TB_TriggerLevel.AccessibleDescription"), String)
        Me.TB_TriggerLevel.AccessibleName = CType(resources.GetObject("TB_TriggerLevel.AccessibleName"), String)
        Me.TB_TriggerLevel.Anchor = CType(resources.GetObject("TB_TriggerLevel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_TriggerLevel.AutoSize = CType(resources.GetObject("TB_TriggerLevel.AutoSize"), Boolean)
        Me.TB_TriggerLevel.BackgroundImage = CType(resources.GetObject("TB_TriggerLevel.BackgroundImage"), System.Drawing.Image)
        Me.TB_TriggerLevel.Dock = CType(resources.GetObject("TB_TriggerLevel.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_TriggerLevel.Enabled = CType(resources.GetObject("TB_TriggerLevel.Enabled"), Boolean)
        Me.TB_TriggerLevel.Font = CType(resources.GetObject("TB_TriggerLevel.Font"), System.Drawing.Font)
        Me.TB_TriggerLevel.ImeMode = CType(resources.GetObject("TB_TriggerLevel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_TriggerLevel.Location = CType(resources.GetObject("TB_TriggerLevel.Location"), System.Drawing.Point)
        Me.TB_TriggerLevel.MaxLength = CType(resources.GetObject("TB_TriggerLevel.MaxLength"), Integer)
        Me.TB_TriggerLevel.Multiline = CType(resources.GetObject("TB_TriggerLevel.Multiline"), Boolean)
        Me.TB_TriggerLevel.Name = "TB_TriggerLevel"
        Me.TB_TriggerLevel.PasswordChar = CType(resources.GetObject("TB_TriggerLevel.PasswordChar"), Char)
        Me.TB_TriggerLevel.RightToLeft = CType(resources.GetObject("TB_TriggerLevel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_TriggerLevel.ScrollBars = CType(resources.GetObject("TB_TriggerLevel.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_TriggerLevel.Size = CType(resources.GetObject("TB_TriggerLevel.Size"), System.Drawing.Size)
        Me.TB_TriggerLevel.TabIndex = CType(resources.GetObject("TB_TriggerLevel.TabIndex"), Integer)
        Me.TB_TriggerLevel.Text = resources.GetString("TB_TriggerLevel.Text")
        Me.TB_TriggerLevel.TextAlign = CType(resources.GetObject("TB_TriggerLevel.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_TriggerLevel.Visible = CType(resources.GetObject("TB_TriggerLevel.Visible"), Boolean)
        Me.TB_TriggerLevel.WordWrap = CType(resources.GetObject("TB_TriggerLevel.WordWrap"), Boolean)
        '
        'L_TrigLevel
        '
        Me.L_TrigLevel.AccessibleDescription = CType(resources.GetObject("L_TrigLevel.AccessibleDescription"), String)
        Me.L_TrigLevel.AccessibleName = CType(resources.GetObject("L_TrigLevel.AccessibleName"), String)
        Me.L_TrigLevel.Anchor = CType(resources.GetObject("L_TrigLevel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_TrigLevel.AutoSize = CType(resources.GetObject("L_TrigLevel.AutoSize"), Boolean)
        Me.L_TrigLevel.Dock = CType(resources.GetObject("L_TrigLevel.Dock"), System.Windows.Forms.DockStyle)
        Me.L_TrigLevel.Enabled = CType(resources.GetObject("L_TrigLevel.Enabled"), Boolean)
        Me.L_TrigLevel.Font = CType(resources.GetObject("L_TrigLevel.Font"), System.Drawing.Font)
        Me.L_TrigLevel.Image = CType(resources.GetObject("L_TrigLevel.Image"), System.Drawing.Image)
        Me.L_TrigLevel.ImageAlign = CType(resources.GetObject("L_TrigLevel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_TrigLevel.ImageIndex = CType(resources.GetObject("L_TrigLevel.ImageIndex"), Integer)
        Me.L_TrigLevel.ImeMode = CType(resources.GetObject("L_TrigLevel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_TrigLevel.Location = CType(resources.GetObject("L_TrigLevel.Location"), System.Drawing.Point)
        Me.L_TrigLevel.Name = "L_TrigLevel"
        Me.L_TrigLevel.RightToLeft = CType(resources.GetObject("L_TrigLevel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_TrigLevel.Size = CType(resources.GetObject("L_TrigLevel.Size"), System.Drawing.Size)
        Me.L_TrigLevel.TabIndex = CType(resources.GetObject("L_TrigLevel.TabIndex"), Integer)
        Me.L_TrigLevel.Text = resources.GetString("L_TrigLevel.Text")
        Me.L_TrigLevel.TextAlign = CType(resources.GetObject("L_TrigLevel.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_TrigLevel.Visible = CType(resources.GetObject("L_TrigLevel.Visible"), Boolean)
        '
        'CB_Trigger
        '
        Me.CB_Trigger.AccessibleDescription = CType(resources.GetObject("CB_Trigger.AccessibleDescription"), String)
        Me.CB_Trigger.AccessibleName = CType(resources.GetObject("CB_Trigger.AccessibleName"), String)
        Me.CB_Trigger.Anchor = CType(resources.GetObject("CB_Trigger.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Trigger.BackgroundImage = CType(resources.GetObject("CB_Trigger.BackgroundImage"), System.Drawing.Image)
        Me.CB_Trigger.Dock = CType(resources.GetObject("CB_Trigger.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Trigger.Enabled = CType(resources.GetObject("CB_Trigger.Enabled"), Boolean)
        Me.CB_Trigger.Font = CType(resources.GetObject("CB_Trigger.Font"), System.Drawing.Font)
        Me.CB_Trigger.ImeMode = CType(resources.GetObject("CB_Trigger.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Trigger.IntegralHeight = CType(resources.GetObject("CB_Trigger.IntegralHeight"), Boolean)
        Me.CB_Trigger.ItemHeight = CType(resources.GetObject("CB_Trigger.ItemHeight"), Integer)
        Me.CB_Trigger.Items.AddRange(New Object() {resources.GetString("CB_Trigger.Items.Items"), resources.GetString("CB_Trigger.Items.Items1"), resources.GetString("CB_Trigger.Items.Items2"), resources.GetString("CB_Trigger.Items.Items3"), resources.GetString("CB_Trigger.Items.Items4"), resources.GetString("CB_Trigger.Items.Items5"), resources.GetString("CB_Trigger.Items.Items6"), resources.GetString("CB_Trigger.Items.Items7"), resources.GetString("CB_Trigger.Items.Items8"), resources.GetString("CB_Trigger.Items.Items9")})
        Me.CB_Trigger.Location = CType(resources.GetObject("CB_Trigger.Location"), System.Drawing.Point)
        Me.CB_Trigger.MaxDropDownItems = CType(resources.GetObject("CB_Trigger.MaxDropDownItems"), Integer)
        Me.CB_Trigger.MaxLength = CType(resources.GetObject("CB_Trigger.MaxLength"), Integer)
        Me.CB_Trigger.Name = "CB_Trigger"
        Me.CB_Trigger.RightToLeft = CType(resources.GetObject("CB_Trigger.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Trigger.Size = CType(resources.GetObject("CB_Trigger.Size"), System.Drawing.Size)
        Me.CB_Trigger.TabIndex = CType(resources.GetObject("CB_Trigger.TabIndex"), Integer)
        Me.CB_Trigger.Text = resources.GetString("CB_Trigger.Text")
        Me.CB_Trigger.Visible = CType(resources.GetObject("CB_Trigger.Visible"), Boolean)
        '
        'L_TgrSlope
        '
        Me.L_TgrSlope.AccessibleDescription = CType(resources.GetObject("L_TgrSlope.AccessibleDescription"), String)
        Me.L_TgrSlope.AccessibleName = CType(resources.GetObject("L_TgrSlope.AccessibleName"), String)
        Me.L_TgrSlope.Anchor = CType(resources.GetObject("L_TgrSlope.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_TgrSlope.AutoSize = CType(resources.GetObject("L_TgrSlope.AutoSize"), Boolean)
        Me.L_TgrSlope.Dock = CType(resources.GetObject("L_TgrSlope.Dock"), System.Windows.Forms.DockStyle)
        Me.L_TgrSlope.Enabled = CType(resources.GetObject("L_TgrSlope.Enabled"), Boolean)
        Me.L_TgrSlope.Font = CType(resources.GetObject("L_TgrSlope.Font"), System.Drawing.Font)
        Me.L_TgrSlope.Image = CType(resources.GetObject("L_TgrSlope.Image"), System.Drawing.Image)
        Me.L_TgrSlope.ImageAlign = CType(resources.GetObject("L_TgrSlope.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_TgrSlope.ImageIndex = CType(resources.GetObject("L_TgrSlope.ImageIndex"), Integer)
        Me.L_TgrSlope.ImeMode = CType(resources.GetObject("L_TgrSlope.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_TgrSlope.Location = CType(resources.GetObject("L_TgrSlope.Location"), System.Drawing.Point)
        Me.L_TgrSlope.Name = "L_TgrSlope"
        Me.L_TgrSlope.RightToLeft = CType(resources.GetObject("L_TgrSlope.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_TgrSlope.Size = CType(resources.GetObject("L_TgrSlope.Size"), System.Drawing.Size)
        Me.L_TgrSlope.TabIndex = CType(resources.GetObject("L_TgrSlope.TabIndex"), Integer)
        Me.L_TgrSlope.Text = resources.GetString("L_TgrSlope.Text")
        Me.L_TgrSlope.TextAlign = CType(resources.GetObject("L_TgrSlope.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_TgrSlope.Visible = CType(resources.GetObject("L_TgrSlope.Visible"), Boolean)
        '
        'RB_SlopeTrgNeg
        '
        Me.RB_SlopeTrgNeg.AccessibleDescription = CType(resources.GetObject("RB_SlopeTrgNeg.AccessibleDescription"), String)
        Me.RB_SlopeTrgNeg.AccessibleName = CType(resources.GetObject("RB_SlopeTrgNeg.AccessibleName"), String)
        Me.RB_SlopeTrgNeg.Anchor = CType(resources.GetObject("RB_SlopeTrgNeg.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_SlopeTrgNeg.Appearance = CType(resources.GetObject("RB_SlopeTrgNeg.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_SlopeTrgNeg.BackgroundImage = CType(resources.GetObject("RB_SlopeTrgNeg.BackgroundImage"), System.Drawing.Image)
        Me.RB_SlopeTrgNeg.CheckAlign = CType(resources.GetObject("RB_SlopeTrgNeg.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_SlopeTrgNeg.Dock = CType(resources.GetObject("RB_SlopeTrgNeg.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_SlopeTrgNeg.Enabled = CType(resources.GetObject("RB_SlopeTrgNeg.Enabled"), Boolean)
        Me.RB_SlopeTrgNeg.FlatStyle = CType(resources.GetObject("RB_SlopeTrgNeg.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_SlopeTrgNeg.Font = CType(resources.GetObject("RB_SlopeTrgNeg.Font"), System.Drawing.Font)
        Me.RB_SlopeTrgNeg.Image = CType(resources.GetObject("RB_SlopeTrgNeg.Image"), System.Drawing.Bitmap)
        Me.RB_SlopeTrgNeg.ImageAlign = CType(resources.GetObject("RB_SlopeTrgNeg.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_SlopeTrgNeg.ImageIndex = CType(resources.GetObject("RB_SlopeTrgNeg.ImageIndex"), Integer)
        Me.RB_SlopeTrgNeg.ImeMode = CType(resources.GetObject("RB_SlopeTrgNeg.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_SlopeTrgNeg.Location = CType(resources.GetObject("RB_SlopeTrgNeg.Location"), System.Drawing.Point)
        Me.RB_SlopeTrgNeg.Name = "RB_SlopeTrgNeg"
        Me.RB_SlopeTrgNeg.RightToLeft = CType(resources.GetObject("RB_SlopeTrgNeg.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_SlopeTrgNeg.Size = CType(resources.GetObject("RB_SlopeTrgNeg.Size"), System.Drawing.Size)
        Me.RB_SlopeTrgNeg.TabIndex = CType(resources.GetObject("RB_SlopeTrgNeg.TabIndex"), Integer)
        Me.RB_SlopeTrgNeg.Text = resources.GetString("RB_SlopeTrgNeg.Text")
        Me.RB_SlopeTrgNeg.TextAlign = CType(resources.GetObject("RB_SlopeTrgNeg.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_SlopeTrgNeg.Visible = CType(resources.GetObject("RB_SlopeTrgNeg.Visible"), Boolean)
        '
        'CB_AutoTrigger
        '
        Me.CB_AutoTrigger.AccessibleDescription = CType(resources.GetObject("CB_AutoTrigger.AccessibleDescription"), String)
        Me.CB_AutoTrigger.AccessibleName = CType(resources.GetObject("CB_AutoTrigger.AccessibleName"), String)
        Me.CB_AutoTrigger.Anchor = CType(resources.GetObject("CB_AutoTrigger.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_AutoTrigger.Appearance = CType(resources.GetObject("CB_AutoTrigger.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_AutoTrigger.BackgroundImage = CType(resources.GetObject("CB_AutoTrigger.BackgroundImage"), System.Drawing.Image)
        Me.CB_AutoTrigger.CheckAlign = CType(resources.GetObject("CB_AutoTrigger.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_AutoTrigger.Checked = True
        Me.CB_AutoTrigger.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_AutoTrigger.Dock = CType(resources.GetObject("CB_AutoTrigger.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_AutoTrigger.Enabled = CType(resources.GetObject("CB_AutoTrigger.Enabled"), Boolean)
        Me.CB_AutoTrigger.FlatStyle = CType(resources.GetObject("CB_AutoTrigger.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_AutoTrigger.Font = CType(resources.GetObject("CB_AutoTrigger.Font"), System.Drawing.Font)
        Me.CB_AutoTrigger.Image = CType(resources.GetObject("CB_AutoTrigger.Image"), System.Drawing.Image)
        Me.CB_AutoTrigger.ImageAlign = CType(resources.GetObject("CB_AutoTrigger.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_AutoTrigger.ImageIndex = CType(resources.GetObject("CB_AutoTrigger.ImageIndex"), Integer)
        Me.CB_AutoTrigger.ImeMode = CType(resources.GetObject("CB_AutoTrigger.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_AutoTrigger.Location = CType(resources.GetObject("CB_AutoTrigger.Location"), System.Drawing.Point)
        Me.CB_AutoTrigger.Name = "CB_AutoTrigger"
        Me.CB_AutoTrigger.RightToLeft = CType(resources.GetObject("CB_AutoTrigger.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_AutoTrigger.Size = CType(resources.GetObject("CB_AutoTrigger.Size"), System.Drawing.Size)
        Me.CB_AutoTrigger.TabIndex = CType(resources.GetObject("CB_AutoTrigger.TabIndex"), Integer)
        Me.CB_AutoTrigger.Text = resources.GetString("CB_AutoTrigger.Text")
        Me.CB_AutoTrigger.TextAlign = CType(resources.GetObject("CB_AutoTrigger.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_AutoTrigger.Visible = CType(resources.GetObject("CB_AutoTrigger.Visible"), Boolean)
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
        'CB_ZeitBasis
        '
        Me.CB_ZeitBasis.AccessibleDescription = CType(resources.GetObject("CB_ZeitBasis.AccessibleDescription"), String)
        Me.CB_ZeitBasis.AccessibleName = CType(resources.GetObject("CB_ZeitBasis.AccessibleName"), String)
        Me.CB_ZeitBasis.Anchor = CType(resources.GetObject("CB_ZeitBasis.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ZeitBasis.BackgroundImage = CType(resources.GetObject("CB_ZeitBasis.BackgroundImage"), System.Drawing.Image)
        Me.CB_ZeitBasis.Dock = CType(resources.GetObject("CB_ZeitBasis.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ZeitBasis.Enabled = CType(resources.GetObject("CB_ZeitBasis.Enabled"), Boolean)
        Me.CB_ZeitBasis.Font = CType(resources.GetObject("CB_ZeitBasis.Font"), System.Drawing.Font)
        Me.CB_ZeitBasis.ImeMode = CType(resources.GetObject("CB_ZeitBasis.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ZeitBasis.IntegralHeight = CType(resources.GetObject("CB_ZeitBasis.IntegralHeight"), Boolean)
        Me.CB_ZeitBasis.ItemHeight = CType(resources.GetObject("CB_ZeitBasis.ItemHeight"), Integer)
        Me.CB_ZeitBasis.Items.AddRange(New Object() {resources.GetString("CB_ZeitBasis.Items.Items"), resources.GetString("CB_ZeitBasis.Items.Items1"), resources.GetString("CB_ZeitBasis.Items.Items2"), resources.GetString("CB_ZeitBasis.Items.Items3"), resources.GetString("CB_ZeitBasis.Items.Items4"), resources.GetString("CB_ZeitBasis.Items.Items5"), resources.GetString("CB_ZeitBasis.Items.Items6"), resources.GetString("CB_ZeitBasis.Items.Items7"), resources.GetString("CB_ZeitBasis.Items.Items8")})
        Me.CB_ZeitBasis.Location = CType(resources.GetObject("CB_ZeitBasis.Location"), System.Drawing.Point)
        Me.CB_ZeitBasis.MaxDropDownItems = CType(resources.GetObject("CB_ZeitBasis.MaxDropDownItems"), Integer)
        Me.CB_ZeitBasis.MaxLength = CType(resources.GetObject("CB_ZeitBasis.MaxLength"), Integer)
        Me.CB_ZeitBasis.Name = "CB_ZeitBasis"
        Me.CB_ZeitBasis.RightToLeft = CType(resources.GetObject("CB_ZeitBasis.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ZeitBasis.Size = CType(resources.GetObject("CB_ZeitBasis.Size"), System.Drawing.Size)
        Me.CB_ZeitBasis.TabIndex = CType(resources.GetObject("CB_ZeitBasis.TabIndex"), Integer)
        Me.CB_ZeitBasis.Text = resources.GetString("CB_ZeitBasis.Text")
        Me.CB_ZeitBasis.Visible = CType(resources.GetObject("CB_ZeitBasis.Visible"), Boolean)
        '
        'GB_ZeitBasis
        '
        Me.GB_ZeitBasis.AccessibleDescription = CType(resources.GetObject("GB_ZeitBasis.AccessibleDescription"), String)
        Me.GB_ZeitBasis.AccessibleName = CType(resources.GetObject("GB_ZeitBasis.AccessibleName"), String)
        Me.GB_ZeitBasis.Anchor = CType(resources.GetObject("GB_ZeitBasis.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_ZeitBasis.BackgroundImage = CType(resources.GetObject("GB_ZeitBasis.BackgroundImage"), System.Drawing.Image)
        Me.GB_ZeitBasis.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_ZeitBasis})
        Me.GB_ZeitBasis.Dock = CType(resources.GetObject("GB_ZeitBasis.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_ZeitBasis.Enabled = CType(resources.GetObject("GB_ZeitBasis.Enabled"), Boolean)
        Me.GB_ZeitBasis.Font = CType(resources.GetObject("GB_ZeitBasis.Font"), System.Drawing.Font)
        Me.GB_ZeitBasis.ImeMode = CType(resources.GetObject("GB_ZeitBasis.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_ZeitBasis.Location = CType(resources.GetObject("GB_ZeitBasis.Location"), System.Drawing.Point)
        Me.GB_ZeitBasis.Name = "GB_ZeitBasis"
        Me.GB_ZeitBasis.RightToLeft = CType(resources.GetObject("GB_ZeitBasis.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_ZeitBasis.Size = CType(resources.GetObject("GB_ZeitBasis.Size"), System.Drawing.Size)
        Me.GB_ZeitBasis.TabIndex = CType(resources.GetObject("GB_ZeitBasis.TabIndex"), Integer)
        Me.GB_ZeitBasis.TabStop = False
        Me.GB_ZeitBasis.Text = resources.GetString("GB_ZeitBasis.Text")
        Me.GB_ZeitBasis.Visible = CType(resources.GetObject("GB_ZeitBasis.Visible"), Boolean)
        '
        'BN_Load
        '
        Me.BN_Load.AccessibleDescription = CType(resources.GetObject("BN_Load.AccessibleDescription"), String)
        Me.BN_Load.AccessibleName = CType(resources.GetObject("BN_Load.AccessibleName"), String)
        Me.BN_Load.Anchor = CType(resources.GetObject("BN_Load.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Load.BackgroundImage = CType(resources.GetObject("BN_Load.BackgroundImage"), System.Drawing.Image)
        Me.BN_Load.Dock = CType(resources.GetObject("BN_Load.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Load.Enabled = CType(resources.GetObject("BN_Load.Enabled"), Boolean)
        Me.BN_Load.FlatStyle = CType(resources.GetObject("BN_Load.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Load.Font = CType(resources.GetObject("BN_Load.Font"), System.Drawing.Font)
        Me.BN_Load.Image = CType(resources.GetObject("BN_Load.Image"), System.Drawing.Image)
        Me.BN_Load.ImageAlign = CType(resources.GetObject("BN_Load.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Load.ImageIndex = CType(resources.GetObject("BN_Load.ImageIndex"), Integer)
        Me.BN_Load.ImeMode = CType(resources.GetObject("BN_Load.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Load.Location = CType(resources.GetObject("BN_Load.Location"), System.Drawing.Point)
        Me.BN_Load.Name = "BN_Load"
        Me.BN_Load.RightToLeft = CType(resources.GetObject("BN_Load.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Load.Size = CType(resources.GetObject("BN_Load.Size"), System.Drawing.Size)
        Me.BN_Load.TabIndex = CType(resources.GetObject("BN_Load.TabIndex"), Integer)
        Me.BN_Load.Text = resources.GetString("BN_Load.Text")
        Me.BN_Load.TextAlign = CType(resources.GetObject("BN_Load.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Load.Visible = CType(resources.GetObject("BN_Load.Visible"), Boolean)
        '
        'BN_Save
        '
        Me.BN_Save.AccessibleDescription = CType(resources.GetObject("BN_Save.AccessibleDescription"), String)
        Me.BN_Save.AccessibleName = CType(resources.GetObject("BN_Save.AccessibleName"), String)
        Me.BN_Save.Anchor = CType(resources.GetObject("BN_Save.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Save.BackgroundImage = CType(resources.GetObject("BN_Save.BackgroundImage"), System.Drawing.Image)
        Me.BN_Save.Dock = CType(resources.GetObject("BN_Save.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Save.Enabled = CType(resources.GetObject("BN_Save.Enabled"), Boolean)
        Me.BN_Save.FlatStyle = CType(resources.GetObject("BN_Save.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Save.Font = CType(resources.GetObject("BN_Save.Font"), System.Drawing.Font)
        Me.BN_Save.Image = CType(resources.GetObject("BN_Save.Image"), System.Drawing.Image)
        Me.BN_Save.ImageAlign = CType(resources.GetObject("BN_Save.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Save.ImageIndex = CType(resources.GetObject("BN_Save.ImageIndex"), Integer)
        Me.BN_Save.ImeMode = CType(resources.GetObject("BN_Save.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Save.Location = CType(resources.GetObject("BN_Save.Location"), System.Drawing.Point)
        Me.BN_Save.Name = "BN_Save"
        Me.BN_Save.RightToLeft = CType(resources.GetObject("BN_Save.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Save.Size = CType(resources.GetObject("BN_Save.Size"), System.Drawing.Size)
        Me.BN_Save.TabIndex = CType(resources.GetObject("BN_Save.TabIndex"), Integer)
        Me.BN_Save.Text = resources.GetString("BN_Save.Text")
        Me.BN_Save.TextAlign = CType(resources.GetObject("BN_Save.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Save.Visible = CType(resources.GetObject("BN_Save.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = CType(resources.GetObject("GroupBox1.AccessibleDescription"), String)
        Me.GroupBox1.AccessibleName = CType(resources.GetObject("GroupBox1.AccessibleName"), String)
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TB_Note, Me.NUD_Setting, Me.BN_Load, Me.BN_Save})
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'TB_Note
        '
        Me.TB_Note.AccessibleDescription = CType(resources.GetObject("TB_Note.AccessibleDescription"), String)
        Me.TB_Note.AccessibleName = CType(resources.GetObject("TB_Note.AccessibleName"), String)
        Me.TB_Note.Anchor = CType(resources.GetObject("TB_Note.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Note.AutoSize = CType(resources.GetObject("TB_Note.AutoSize"), Boolean)
        Me.TB_Note.BackgroundImage = CType(resources.GetObject("TB_Note.BackgroundImage"), System.Drawing.Image)
        Me.TB_Note.Dock = CType(resources.GetObject("TB_Note.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Note.Enabled = CType(resources.GetObject("TB_Note.Enabled"), Boolean)
        Me.TB_Note.Font = CType(resources.GetObject("TB_Note.Font"), System.Drawing.Font)
        Me.TB_Note.ImeMode = CType(resources.GetObject("TB_Note.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Note.Location = CType(resources.GetObject("TB_Note.Location"), System.Drawing.Point)
        Me.TB_Note.MaxLength = CType(resources.GetObject("TB_Note.MaxLength"), Integer)
        Me.TB_Note.Multiline = CType(resources.GetObject("TB_Note.Multiline"), Boolean)
        Me.TB_Note.Name = "TB_Note"
        Me.TB_Note.PasswordChar = CType(resources.GetObject("TB_Note.PasswordChar"), Char)
        Me.TB_Note.RightToLeft = CType(resources.GetObject("TB_Note.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Note.ScrollBars = CType(resources.GetObject("TB_Note.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Note.Size = CType(resources.GetObject("TB_Note.Size"), System.Drawing.Size)
        Me.TB_Note.TabIndex = CType(resources.GetObject("TB_Note.TabIndex"), Integer)
        Me.TB_Note.Text = resources.GetString("TB_Note.Text")
        Me.TB_Note.TextAlign = CType(resources.GetObject("TB_Note.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Note.Visible = CType(resources.GetObject("TB_Note.Visible"), Boolean)
        Me.TB_Note.WordWrap = CType(resources.GetObject("TB_Note.WordWrap"), Boolean)
        '
        'NUD_Setting
        '
        Me.NUD_Setting.AccessibleDescription = CType(resources.GetObject("NUD_Setting.AccessibleDescription"), String)
        Me.NUD_Setting.AccessibleName = CType(resources.GetObject("NUD_Setting.AccessibleName"), String)
        Me.NUD_Setting.Anchor = CType(resources.GetObject("NUD_Setting.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUD_Setting.Dock = CType(resources.GetObject("NUD_Setting.Dock"), System.Windows.Forms.DockStyle)
        Me.NUD_Setting.Enabled = CType(resources.GetObject("NUD_Setting.Enabled"), Boolean)
        Me.NUD_Setting.Font = CType(resources.GetObject("NUD_Setting.Font"), System.Drawing.Font)
        Me.NUD_Setting.ImeMode = CType(resources.GetObject("NUD_Setting.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUD_Setting.Location = CType(resources.GetObject("NUD_Setting.Location"), System.Drawing.Point)
        Me.NUD_Setting.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_Setting.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Setting.Name = "NUD_Setting"
        Me.NUD_Setting.RightToLeft = CType(resources.GetObject("NUD_Setting.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUD_Setting.Size = CType(resources.GetObject("NUD_Setting.Size"), System.Drawing.Size)
        Me.NUD_Setting.TabIndex = CType(resources.GetObject("NUD_Setting.TabIndex"), Integer)
        Me.NUD_Setting.TextAlign = CType(resources.GetObject("NUD_Setting.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUD_Setting.ThousandsSeparator = CType(resources.GetObject("NUD_Setting.ThousandsSeparator"), Boolean)
        Me.NUD_Setting.UpDownAlign = CType(resources.GetObject("NUD_Setting.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUD_Setting.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Setting.Visible = CType(resources.GetObject("NUD_Setting.Visible"), Boolean)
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
        'GB_IncDiv
        '
        Me.GB_IncDiv.AccessibleDescription = CType(resources.GetObject("GB_IncDiv.AccessibleDescription"), String)
        Me.GB_IncDiv.AccessibleName = CType(resources.GetObject("GB_IncDiv.AccessibleName"), String)
        Me.GB_IncDiv.Anchor = CType(resources.GetObject("GB_IncDiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_IncDiv.BackgroundImage = CType(resources.GetObject("GB_IncDiv.BackgroundImage"), System.Drawing.Image)
        Me.GB_IncDiv.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_VScale, Me.CB_IncDiv})
        Me.GB_IncDiv.Dock = CType(resources.GetObject("GB_IncDiv.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_IncDiv.Enabled = CType(resources.GetObject("GB_IncDiv.Enabled"), Boolean)
        Me.GB_IncDiv.Font = CType(resources.GetObject("GB_IncDiv.Font"), System.Drawing.Font)
        Me.GB_IncDiv.ImeMode = CType(resources.GetObject("GB_IncDiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_IncDiv.Location = CType(resources.GetObject("GB_IncDiv.Location"), System.Drawing.Point)
        Me.GB_IncDiv.Name = "GB_IncDiv"
        Me.GB_IncDiv.RightToLeft = CType(resources.GetObject("GB_IncDiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_IncDiv.Size = CType(resources.GetObject("GB_IncDiv.Size"), System.Drawing.Size)
        Me.GB_IncDiv.TabIndex = CType(resources.GetObject("GB_IncDiv.TabIndex"), Integer)
        Me.GB_IncDiv.TabStop = False
        Me.GB_IncDiv.Text = resources.GetString("GB_IncDiv.Text")
        Me.GB_IncDiv.Visible = CType(resources.GetObject("GB_IncDiv.Visible"), Boolean)
        '
        'LB_VScale
        '
        Me.LB_VScale.AccessibleDescription = CType(resources.GetObject("LB_VScale.AccessibleDescription"), String)
        Me.LB_VScale.AccessibleName = CType(resources.GetObject("LB_VScale.AccessibleName"), String)
        Me.LB_VScale.Anchor = CType(resources.GetObject("LB_VScale.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_VScale.AutoSize = CType(resources.GetObject("LB_VScale.AutoSize"), Boolean)
        Me.LB_VScale.Dock = CType(resources.GetObject("LB_VScale.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_VScale.Enabled = CType(resources.GetObject("LB_VScale.Enabled"), Boolean)
        Me.LB_VScale.Font = CType(resources.GetObject("LB_VScale.Font"), System.Drawing.Font)
        Me.LB_VScale.Image = CType(resources.GetObject("LB_VScale.Image"), System.Drawing.Image)
        Me.LB_VScale.ImageAlign = CType(resources.GetObject("LB_VScale.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_VScale.ImageIndex = CType(resources.GetObject("LB_VScale.ImageIndex"), Integer)
        Me.LB_VScale.ImeMode = CType(resources.GetObject("LB_VScale.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_VScale.Location = CType(resources.GetObject("LB_VScale.Location"), System.Drawing.Point)
        Me.LB_VScale.Name = "LB_VScale"
        Me.LB_VScale.RightToLeft = CType(resources.GetObject("LB_VScale.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_VScale.Size = CType(resources.GetObject("LB_VScale.Size"), System.Drawing.Size)
        Me.LB_VScale.TabIndex = CType(resources.GetObject("LB_VScale.TabIndex"), Integer)
        Me.LB_VScale.Text = resources.GetString("LB_VScale.Text")
        Me.LB_VScale.TextAlign = CType(resources.GetObject("LB_VScale.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_VScale.Visible = CType(resources.GetObject("LB_VScale.Visible"), Boolean)
        '
        'CB_IncDiv
        '
        Me.CB_IncDiv.AccessibleDescription = CType(resources.GetObject("CB_IncDiv.AccessibleDescription"), String)
        Me.CB_IncDiv.AccessibleName = CType(resources.GetObject("CB_IncDiv.AccessibleName"), String)
        Me.CB_IncDiv.Anchor = CType(resources.GetObject("CB_IncDiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_IncDiv.BackgroundImage = CType(resources.GetObject("CB_IncDiv.BackgroundImage"), System.Drawing.Image)
        Me.CB_IncDiv.Dock = CType(resources.GetObject("CB_IncDiv.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_IncDiv.Enabled = CType(resources.GetObject("CB_IncDiv.Enabled"), Boolean)
        Me.CB_IncDiv.Font = CType(resources.GetObject("CB_IncDiv.Font"), System.Drawing.Font)
        Me.CB_IncDiv.ImeMode = CType(resources.GetObject("CB_IncDiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_IncDiv.IntegralHeight = CType(resources.GetObject("CB_IncDiv.IntegralHeight"), Boolean)
        Me.CB_IncDiv.ItemHeight = CType(resources.GetObject("CB_IncDiv.ItemHeight"), Integer)
        Me.CB_IncDiv.Items.AddRange(New Object() {resources.GetString("CB_IncDiv.Items.Items"), resources.GetString("CB_IncDiv.Items.Items1"), resources.GetString("CB_IncDiv.Items.Items2"), resources.GetString("CB_IncDiv.Items.Items3"), resources.GetString("CB_IncDiv.Items.Items4"), resources.GetString("CB_IncDiv.Items.Items5"), resources.GetString("CB_IncDiv.Items.Items6"), resources.GetString("CB_IncDiv.Items.Items7"), resources.GetString("CB_IncDiv.Items.Items8"), resources.GetString("CB_IncDiv.Items.Items9"), resources.GetString("CB_IncDiv.Items.Items10"), resources.GetString("CB_IncDiv.Items.Items11"), resources.GetString("CB_IncDiv.Items.Items12"), resources.GetString("CB_IncDiv.Items.Items13")})
        Me.CB_IncDiv.Location = CType(resources.GetObject("CB_IncDiv.Location"), System.Drawing.Point)
        Me.CB_IncDiv.MaxDropDownItems = CType(resources.GetObject("CB_IncDiv.MaxDropDownItems"), Integer)
        Me.CB_IncDiv.MaxLength = CType(resources.GetObject("CB_IncDiv.MaxLength"), Integer)
        Me.CB_IncDiv.Name = "CB_IncDiv"
        Me.CB_IncDiv.RightToLeft = CType(resources.GetObject("CB_IncDiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_IncDiv.Size = CType(resources.GetObject("CB_IncDiv.Size"), System.Drawing.Size)
        Me.CB_IncDiv.TabIndex = CType(resources.GetObject("CB_IncDiv.TabIndex"), Integer)
        Me.CB_IncDiv.Text = resources.GetString("CB_IncDiv.Text")
        Me.CB_IncDiv.Visible = CType(resources.GetObject("CB_IncDiv.Visible"), Boolean)
        '
        'ParamScope
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_IncDiv, Me.LB_PageName, Me.GB_Channel1, Me.GB_Channel2, Me.GB_Trigger, Me.GB_ZeitBasis, Me.GroupBox1})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamScope"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Channel1.ResumeLayout(False)
        Me.GB_Channel2.ResumeLayout(False)
        Me.GB_Trigger.ResumeLayout(False)
        CType(Me.NUD_TrigDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_ZeitBasis.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.NUD_Setting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_IncDiv.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
