Partial Class DialogRegister
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents RB_Intern As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Protected As System.Windows.Forms.RadioButton
    Friend WithEvents CB_NachAddr As System.Windows.Forms.CheckBox
    Friend WithEvents GB_Filter As System.Windows.Forms.GroupBox
    Friend WithEvents RB_Hardware As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Variable As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Parameter As System.Windows.Forms.RadioButton
    Friend WithEvents TB_Auswahl As System.Windows.Forms.TextBox
    Friend WithEvents LB_Register As System.Windows.Forms.ListBox
    Friend WithEvents BN_Abort As System.Windows.Forms.Button
    Friend WithEvents BN_Accept As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DialogRegister))
        Me.BN_Accept = New System.Windows.Forms.Button
        Me.BN_Abort = New System.Windows.Forms.Button
        Me.TB_Auswahl = New System.Windows.Forms.TextBox
        Me.LB_Register = New System.Windows.Forms.ListBox
        Me.GB_Filter = New System.Windows.Forms.GroupBox
        Me.RB_Intern = New System.Windows.Forms.RadioButton
        Me.RB_Protected = New System.Windows.Forms.RadioButton
        Me.RB_Parameter = New System.Windows.Forms.RadioButton
        Me.RB_Variable = New System.Windows.Forms.RadioButton
        Me.RB_Hardware = New System.Windows.Forms.RadioButton
        Me.CB_NachAddr = New System.Windows.Forms.CheckBox
        Me.GB_Filter.SuspendLayout()
        Me.SuspendLayout()
        '
        'BN_Accept
        '
        Me.BN_Accept.AccessibleDescription = CType(resources.GetObject("BN_Accept.AccessibleDescription"), String)
        Me.BN_Accept.AccessibleName = CType(resources.GetObject("BN_Accept.AccessibleName"), String)
        Me.BN_Accept.Anchor = CType(resources.GetObject("BN_Accept.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Accept.BackgroundImage = CType(resources.GetObject("BN_Accept.BackgroundImage"), System.Drawing.Image)
        Me.BN_Accept.Dock = CType(resources.GetObject("BN_Accept.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Accept.Enabled = CType(resources.GetObject("BN_Accept.Enabled"), Boolean)
        Me.BN_Accept.FlatStyle = CType(resources.GetObject("BN_Accept.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Accept.Font = CType(resources.GetObject("BN_Accept.Font"), System.Drawing.Font)
        Me.BN_Accept.Image = CType(resources.GetObject("BN_Accept.Image"), System.Drawing.Image)
        Me.BN_Accept.ImageAlign = CType(resources.GetObject("BN_Accept.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Accept.ImageIndex = CType(resources.GetObject("BN_Accept.ImageIndex"), Integer)
        Me.BN_Accept.ImeMode = CType(resources.GetObject("BN_Accept.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Accept.Location = CType(resources.GetObject("BN_Accept.Location"), System.Drawing.Point)
        Me.BN_Accept.Name = "BN_Accept"
        Me.BN_Accept.RightToLeft = CType(resources.GetObject("BN_Accept.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Accept.Size = CType(resources.GetObject("BN_Accept.Size"), System.Drawing.Size)
        Me.BN_Accept.TabIndex = CType(resources.GetObject("BN_Accept.TabIndex"), Integer)
        Me.BN_Accept.Text = resources.GetString("BN_Accept.Text")
        Me.BN_Accept.TextAlign = CType(resources.GetObject("BN_Accept.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Accept.Visible = CType(resources.GetObject("BN_Accept.Visible"), Boolean)
        '
        'BN_Abort
        '
        Me.BN_Abort.AccessibleDescription = CType(resources.GetObject("BN_Abort.AccessibleDescription"), String)
        Me.BN_Abort.AccessibleName = CType(resources.GetObject("BN_Abort.AccessibleName"), String)
        Me.BN_Abort.Anchor = CType(resources.GetObject("BN_Abort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Abort.BackgroundImage = CType(resources.GetObject("BN_Abort.BackgroundImage"), System.Drawing.Image)
        Me.BN_Abort.Dock = CType(resources.GetObject("BN_Abort.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Abort.Enabled = CType(resources.GetObject("BN_Abort.Enabled"), Boolean)
        Me.BN_Abort.FlatStyle = CType(resources.GetObject("BN_Abort.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Abort.Font = CType(resources.GetObject("BN_Abort.Font"), System.Drawing.Font)
        Me.BN_Abort.Image = CType(resources.GetObject("BN_Abort.Image"), System.Drawing.Image)
        Me.BN_Abort.ImageAlign = CType(resources.GetObject("BN_Abort.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Abort.ImageIndex = CType(resources.GetObject("BN_Abort.ImageIndex"), Integer)
        Me.BN_Abort.ImeMode = CType(resources.GetObject("BN_Abort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Abort.Location = CType(resources.GetObject("BN_Abort.Location"), System.Drawing.Point)
        Me.BN_Abort.Name = "BN_Abort"
        Me.BN_Abort.RightToLeft = CType(resources.GetObject("BN_Abort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Abort.Size = CType(resources.GetObject("BN_Abort.Size"), System.Drawing.Size)
        Me.BN_Abort.TabIndex = CType(resources.GetObject("BN_Abort.TabIndex"), Integer)
        Me.BN_Abort.Text = resources.GetString("BN_Abort.Text")
        Me.BN_Abort.TextAlign = CType(resources.GetObject("BN_Abort.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Abort.Visible = CType(resources.GetObject("BN_Abort.Visible"), Boolean)
        '
        'TB_Auswahl
        '
        Me.TB_Auswahl.AccessibleDescription = CType(resources.GetObject("TB_Auswahl.AccessibleDescription"), String)
        Me.TB_Auswahl.AccessibleName = CType(resources.GetObject("TB_Auswahl.AccessibleName"), String)
        Me.TB_Auswahl.Anchor = CType(resources.GetObject("TB_Auswahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Auswahl.AutoSize = CType(resources.GetObject("TB_Auswahl.AutoSize"), Boolean)
        Me.TB_Auswahl.BackgroundImage = CType(resources.GetObject("TB_Auswahl.BackgroundImage"), System.Drawing.Image)
        Me.TB_Auswahl.Dock = CType(resources.GetObject("TB_Auswahl.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Auswahl.Enabled = CType(resources.GetObject("TB_Auswahl.Enabled"), Boolean)
        Me.TB_Auswahl.Font = CType(resources.GetObject("TB_Auswahl.Font"), System.Drawing.Font)
        Me.TB_Auswahl.ImeMode = CType(resources.GetObject("TB_Auswahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Auswahl.Location = CType(resources.GetObject("TB_Auswahl.Location"), System.Drawing.Point)
        Me.TB_Auswahl.MaxLength = CType(resources.GetObject("TB_Auswahl.MaxLength"), Integer)
        Me.TB_Auswahl.Multiline = CType(resources.GetObject("TB_Auswahl.Multiline"), Boolean)
        Me.TB_Auswahl.Name = "TB_Auswahl"
        Me.TB_Auswahl.PasswordChar = CType(resources.GetObject("TB_Auswahl.PasswordChar"), Char)
        Me.TB_Auswahl.RightToLeft = CType(resources.GetObject("TB_Auswahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Auswahl.ScrollBars = CType(resources.GetObject("TB_Auswahl.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Auswahl.Size = CType(resources.GetObject("TB_Auswahl.Size"), System.Drawing.Size)
        Me.TB_Auswahl.TabIndex = CType(resources.GetObject("TB_Auswahl.TabIndex"), Integer)
        Me.TB_Auswahl.Text = resources.GetString("TB_Auswahl.Text")
        Me.TB_Auswahl.TextAlign = CType(resources.GetObject("TB_Auswahl.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Auswahl.Visible = CType(resources.GetObject("TB_Auswahl.Visible"), Boolean)
        Me.TB_Auswahl.WordWrap = CType(resources.GetObject("TB_Auswahl.WordWrap"), Boolean)
        '
        'LB_Register
        '
        Me.LB_Register.AccessibleDescription = CType(resources.GetObject("LB_Register.AccessibleDescription"), String)
        Me.LB_Register.AccessibleName = CType(resources.GetObject("LB_Register.AccessibleName"), String)
        Me.LB_Register.Anchor = CType(resources.GetObject("LB_Register.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Register.BackgroundImage = CType(resources.GetObject("LB_Register.BackgroundImage"), System.Drawing.Image)
        Me.LB_Register.ColumnWidth = CType(resources.GetObject("LB_Register.ColumnWidth"), Integer)
        Me.LB_Register.Dock = CType(resources.GetObject("LB_Register.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Register.Enabled = CType(resources.GetObject("LB_Register.Enabled"), Boolean)
        Me.LB_Register.Font = CType(resources.GetObject("LB_Register.Font"), System.Drawing.Font)
        Me.LB_Register.HorizontalExtent = CType(resources.GetObject("LB_Register.HorizontalExtent"), Integer)
        Me.LB_Register.HorizontalScrollbar = CType(resources.GetObject("LB_Register.HorizontalScrollbar"), Boolean)
        Me.LB_Register.ImeMode = CType(resources.GetObject("LB_Register.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Register.IntegralHeight = CType(resources.GetObject("LB_Register.IntegralHeight"), Boolean)
        Me.LB_Register.ItemHeight = CType(resources.GetObject("LB_Register.ItemHeight"), Integer)
        Me.LB_Register.Location = CType(resources.GetObject("LB_Register.Location"), System.Drawing.Point)
        Me.LB_Register.Name = "LB_Register"
        Me.LB_Register.RightToLeft = CType(resources.GetObject("LB_Register.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Register.ScrollAlwaysVisible = CType(resources.GetObject("LB_Register.ScrollAlwaysVisible"), Boolean)
        Me.LB_Register.Size = CType(resources.GetObject("LB_Register.Size"), System.Drawing.Size)
        Me.LB_Register.TabIndex = CType(resources.GetObject("LB_Register.TabIndex"), Integer)
        Me.LB_Register.Visible = CType(resources.GetObject("LB_Register.Visible"), Boolean)
        '
        'GB_Filter
        '
        Me.GB_Filter.AccessibleDescription = CType(resources.GetObject("GB_Filter.AccessibleDescription"), String)
        Me.GB_Filter.AccessibleName = CType(resources.GetObject("GB_Filter.AccessibleName"), String)
        Me.GB_Filter.Anchor = CType(resources.GetObject("GB_Filter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Filter.BackgroundImage = CType(resources.GetObject("GB_Filter.BackgroundImage"), System.Drawing.Image)
        Me.GB_Filter.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_Intern, Me.RB_Protected, Me.RB_Parameter, Me.RB_Variable, Me.RB_Hardware})
        Me.GB_Filter.Dock = CType(resources.GetObject("GB_Filter.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Filter.Enabled = CType(resources.GetObject("GB_Filter.Enabled"), Boolean)
        Me.GB_Filter.Font = CType(resources.GetObject("GB_Filter.Font"), System.Drawing.Font)
        Me.GB_Filter.ImeMode = CType(resources.GetObject("GB_Filter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Filter.Location = CType(resources.GetObject("GB_Filter.Location"), System.Drawing.Point)
        Me.GB_Filter.Name = "GB_Filter"
        Me.GB_Filter.RightToLeft = CType(resources.GetObject("GB_Filter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Filter.Size = CType(resources.GetObject("GB_Filter.Size"), System.Drawing.Size)
        Me.GB_Filter.TabIndex = CType(resources.GetObject("GB_Filter.TabIndex"), Integer)
        Me.GB_Filter.TabStop = False
        Me.GB_Filter.Text = resources.GetString("GB_Filter.Text")
        Me.GB_Filter.Visible = CType(resources.GetObject("GB_Filter.Visible"), Boolean)
        '
        'RB_Intern
        '
        Me.RB_Intern.AccessibleDescription = CType(resources.GetObject("RB_Intern.AccessibleDescription"), String)
        Me.RB_Intern.AccessibleName = CType(resources.GetObject("RB_Intern.AccessibleName"), String)
        Me.RB_Intern.Anchor = CType(resources.GetObject("RB_Intern.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Intern.Appearance = CType(resources.GetObject("RB_Intern.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Intern.BackgroundImage = CType(resources.GetObject("RB_Intern.BackgroundImage"), System.Drawing.Image)
        Me.RB_Intern.CheckAlign = CType(resources.GetObject("RB_Intern.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Intern.Dock = CType(resources.GetObject("RB_Intern.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Intern.Enabled = CType(resources.GetObject("RB_Intern.Enabled"), Boolean)
        Me.RB_Intern.FlatStyle = CType(resources.GetObject("RB_Intern.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Intern.Font = CType(resources.GetObject("RB_Intern.Font"), System.Drawing.Font)
        Me.RB_Intern.Image = CType(resources.GetObject("RB_Intern.Image"), System.Drawing.Image)
        Me.RB_Intern.ImageAlign = CType(resources.GetObject("RB_Intern.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Intern.ImageIndex = CType(resources.GetObject("RB_Intern.ImageIndex"), Integer)
        Me.RB_Intern.ImeMode = CType(resources.GetObject("RB_Intern.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Intern.Location = CType(resources.GetObject("RB_Intern.Location"), System.Drawing.Point)
        Me.RB_Intern.Name = "RB_Intern"
        Me.RB_Intern.RightToLeft = CType(resources.GetObject("RB_Intern.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Intern.Size = CType(resources.GetObject("RB_Intern.Size"), System.Drawing.Size)
        Me.RB_Intern.TabIndex = CType(resources.GetObject("RB_Intern.TabIndex"), Integer)
        Me.RB_Intern.Text = resources.GetString("RB_Intern.Text")
        Me.RB_Intern.TextAlign = CType(resources.GetObject("RB_Intern.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Intern.Visible = CType(resources.GetObject("RB_Intern.Visible"), Boolean)
        '
        'RB_Protected
        '
        Me.RB_Protected.AccessibleDescription = CType(resources.GetObject("RB_Protected.AccessibleDescription"), String)
        Me.RB_Protected.AccessibleName = CType(resources.GetObject("RB_Protected.AccessibleName"), String)
        Me.RB_Protected.Anchor = CType(resources.GetObject("RB_Protected.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Protected.Appearance = CType(resources.GetObject("RB_Protected.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Protected.BackgroundImage = CType(resources.GetObject("RB_Protected.BackgroundImage"), System.Drawing.Image)
        Me.RB_Protected.CheckAlign = CType(resources.GetObject("RB_Protected.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Protected.Dock = CType(resources.GetObject("RB_Protected.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Protected.Enabled = CType(resources.GetObject("RB_Protected.Enabled"), Boolean)
        Me.RB_Protected.FlatStyle = CType(resources.GetObject("RB_Protected.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Protected.Font = CType(resources.GetObject("RB_Protected.Font"), System.Drawing.Font)
        Me.RB_Protected.Image = CType(resources.GetObject("RB_Protected.Image"), System.Drawing.Image)
        Me.RB_Protected.ImageAlign = CType(resources.GetObject("RB_Protected.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Protected.ImageIndex = CType(resources.GetObject("RB_Protected.ImageIndex"), Integer)
        Me.RB_Protected.ImeMode = CType(resources.GetObject("RB_Protected.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Protected.Location = CType(resources.GetObject("RB_Protected.Location"), System.Drawing.Point)
        Me.RB_Protected.Name = "RB_Protected"
        Me.RB_Protected.RightToLeft = CType(resources.GetObject("RB_Protected.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Protected.Size = CType(resources.GetObject("RB_Protected.Size"), System.Drawing.Size)
        Me.RB_Protected.TabIndex = CType(resources.GetObject("RB_Protected.TabIndex"), Integer)
        Me.RB_Protected.Text = resources.GetString("RB_Protected.Text")
        Me.RB_Protected.TextAlign = CType(resources.GetObject("RB_Protected.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Protected.Visible = CType(resources.GetObject("RB_Protected.Visible"), Boolean)
        '
        'RB_Parameter
        '
        Me.RB_Parameter.AccessibleDescription = CType(resources.GetObject("RB_Parameter.AccessibleDescription"), String)
        Me.RB_Parameter.AccessibleName = CType(resources.GetObject("RB_Parameter.AccessibleName"), String)
        Me.RB_Parameter.Anchor = CType(resources.GetObject("RB_Parameter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Parameter.Appearance = CType(resources.GetObject("RB_Parameter.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Parameter.BackgroundImage = CType(resources.GetObject("RB_Parameter.BackgroundImage"), System.Drawing.Image)
        Me.RB_Parameter.CheckAlign = CType(resources.GetObject("RB_Parameter.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Parameter.Dock = CType(resources.GetObject("RB_Parameter.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Parameter.Enabled = CType(resources.GetObject("RB_Parameter.Enabled"), Boolean)
        Me.RB_Parameter.FlatStyle = CType(resources.GetObject("RB_Parameter.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Parameter.Font = CType(resources.GetObject("RB_Parameter.Font"), System.Drawing.Font)
        Me.RB_Parameter.Image = CType(resources.GetObject("RB_Parameter.Image"), System.Drawing.Image)
        Me.RB_Parameter.ImageAlign = CType(resources.GetObject("RB_Parameter.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Parameter.ImageIndex = CType(resources.GetObject("RB_Parameter.ImageIndex"), Integer)
        Me.RB_Parameter.ImeMode = CType(resources.GetObject("RB_Parameter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Parameter.Location = CType(resources.GetObject("RB_Parameter.Location"), System.Drawing.Point)
        Me.RB_Parameter.Name = "RB_Parameter"
        Me.RB_Parameter.RightToLeft = CType(resources.GetObject("RB_Parameter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Parameter.Size = CType(resources.GetObject("RB_Parameter.Size"), System.Drawing.Size)
        Me.RB_Parameter.TabIndex = CType(resources.GetObject("RB_Parameter.TabIndex"), Integer)
        Me.RB_Parameter.Text = resources.GetString("RB_Parameter.Text")
        Me.RB_Parameter.TextAlign = CType(resources.GetObject("RB_Parameter.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Parameter.Visible = CType(resources.GetObject("RB_Parameter.Visible"), Boolean)
        '
        'RB_Variable
        '
        Me.RB_Variable.AccessibleDescription = CType(resources.GetObject("RB_Variable.AccessibleDescription"), String)
        Me.RB_Variable.AccessibleName = CType(resources.GetObject("RB_Variable.AccessibleName"), String)
        Me.RB_Variable.Anchor = CType(resources.GetObject("RB_Variable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Variable.Appearance = CType(resources.GetObject("RB_Variable.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Variable.BackgroundImage = CType(resources.GetObject("RB_Variable.BackgroundImage"), System.Drawing.Image)
        Me.RB_Variable.CheckAlign = CType(resources.GetObject("RB_Variable.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Variable.Dock = CType(resources.GetObject("RB_Variable.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Variable.Enabled = CType(resources.GetObject("RB_Variable.Enabled"), Boolean)
        Me.RB_Variable.FlatStyle = CType(resources.GetObject("RB_Variable.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Variable.Font = CType(resources.GetObject("RB_Variable.Font"), System.Drawing.Font)
        Me.RB_Variable.Image = CType(resources.GetObject("RB_Variable.Image"), System.Drawing.Image)
        Me.RB_Variable.ImageAlign = CType(resources.GetObject("RB_Variable.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Variable.ImageIndex = CType(resources.GetObject("RB_Variable.ImageIndex"), Integer)
        Me.RB_Variable.ImeMode = CType(resources.GetObject("RB_Variable.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Variable.Location = CType(resources.GetObject("RB_Variable.Location"), System.Drawing.Point)
        Me.RB_Variable.Name = "RB_Variable"
        Me.RB_Variable.RightToLeft = CType(resources.GetObject("RB_Variable.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Variable.Size = CType(resources.GetObject("RB_Variable.Size"), System.Drawing.Size)
        Me.RB_Variable.TabIndex = CType(resources.GetObject("RB_Variable.TabIndex"), Integer)
        Me.RB_Variable.Text = resources.GetString("RB_Variable.Text")
        Me.RB_Variable.TextAlign = CType(resources.GetObject("RB_Variable.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Variable.Visible = CType(resources.GetObject("RB_Variable.Visible"), Boolean)
        '
        'RB_Hardware
        '
        Me.RB_Hardware.AccessibleDescription = CType(resources.GetObject("RB_Hardware.AccessibleDescription"), String)
        Me.RB_Hardware.AccessibleName = CType(resources.GetObject("RB_Hardware.AccessibleName"), String)
        Me.RB_Hardware.Anchor = CType(resources.GetObject("RB_Hardware.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Hardware.Appearance = CType(resources.GetObject("RB_Hardware.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Hardware.BackgroundImage = CType(resources.GetObject("RB_Hardware.BackgroundImage"), System.Drawing.Image)
        Me.RB_Hardware.CheckAlign = CType(resources.GetObject("RB_Hardware.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Hardware.Dock = CType(resources.GetObject("RB_Hardware.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Hardware.Enabled = CType(resources.GetObject("RB_Hardware.Enabled"), Boolean)
        Me.RB_Hardware.FlatStyle = CType(resources.GetObject("RB_Hardware.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Hardware.Font = CType(resources.GetObject("RB_Hardware.Font"), System.Drawing.Font)
        Me.RB_Hardware.Image = CType(resources.GetObject("RB_Hardware.Image"), System.Drawing.Image)
        Me.RB_Hardware.ImageAlign = CType(resources.GetObject("RB_Hardware.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Hardware.ImageIndex = CType(resources.GetObject("RB_Hardware.ImageIndex"), Integer)
        Me.RB_Hardware.ImeMode = CType(resources.GetObject("RB_Hardware.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Hardware.Location = CType(resources.GetObject("RB_Hardware.Location"), System.Drawing.Point)
        Me.RB_Hardware.Name = "RB_Hardware"
        Me.RB_Hardware.RightToLeft = CType(resources.GetObject("RB_Hardware.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Hardware.Size = CType(resources.GetObject("RB_Hardware.Size"), System.Drawing.Size)
        Me.RB_Hardware.TabIndex = CType(resources.GetObject("RB_Hardware.TabIndex"), Integer)
        Me.RB_Hardware.Text = resources.GetString("RB_Hardware.Text")
        Me.RB_Hardware.TextAlign = CType(resources.GetObject("RB_Hardware.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Hardware.Visible = CType(resources.GetObject("RB_Hardware.Visible"), Boolean)
        '
        'CB_NachAddr
        '
        Me.CB_NachAddr.AccessibleDescription = CType(resources.GetObject("CB_NachAddr.AccessibleDescription"), String)
        Me.CB_NachAddr.AccessibleName = CType(resources.GetObject("CB_NachAddr.AccessibleName"), String)
        Me.CB_NachAddr.Anchor = CType(resources.GetObject("CB_NachAddr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_NachAddr.Appearance = CType(resources.GetObject("CB_NachAddr.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_NachAddr.BackgroundImage = CType(resources.GetObject("CB_NachAddr.BackgroundImage"), System.Drawing.Image)
        Me.CB_NachAddr.CheckAlign = CType(resources.GetObject("CB_NachAddr.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_NachAddr.Dock = CType(resources.GetObject("CB_NachAddr.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_NachAddr.Enabled = CType(resources.GetObject("CB_NachAddr.Enabled"), Boolean)
        Me.CB_NachAddr.FlatStyle = CType(resources.GetObject("CB_NachAddr.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_NachAddr.Font = CType(resources.GetObject("CB_NachAddr.Font"), System.Drawing.Font)
        Me.CB_NachAddr.Image = CType(resources.GetObject("CB_NachAddr.Image"), System.Drawing.Image)
        Me.CB_NachAddr.ImageAlign = CType(resources.GetObject("CB_NachAddr.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_NachAddr.ImageIndex = CType(resources.GetObject("CB_NachAddr.ImageIndex"), Integer)
        Me.CB_NachAddr.ImeMode = CType(resources.GetObject("CB_NachAddr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_NachAddr.Location = CType(resources.GetObject("CB_NachAddr.Location"), System.Drawing.Point)
        Me.CB_NachAddr.Name = "CB_NachAddr"
        Me.CB_NachAddr.RightToLeft = CType(resources.GetObject("CB_NachAddr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_NachAddr.Size = CType(resources.GetObject("CB_NachAddr.Size"), System.Drawing.Size)
        Me.CB_NachAddr.TabIndex = CType(resources.GetObject("CB_NachAddr.TabIndex"), Integer)
        Me.CB_NachAddr.Text = resources.GetString("CB_NachAddr.Text")
        Me.CB_NachAddr.TextAlign = CType(resources.GetObject("CB_NachAddr.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_NachAddr.Visible = CType(resources.GetObject("CB_NachAddr.Visible"), Boolean)
        '
        'DialogRegister
        '
        Me.AcceptButton = Me.BN_Accept
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_NachAddr, Me.GB_Filter, Me.LB_Register, Me.TB_Auswahl, Me.BN_Abort, Me.BN_Accept})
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
        Me.Name = "DialogRegister"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Filter.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
