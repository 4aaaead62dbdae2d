<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamRAMEditor
    Inherits ND21Cfg.C_ParamPage

#Region " Windows Form Designer generated code "

    'UserControl overrides dispose to clean up the component list.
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

    Friend WithEvents LB_AccessLevel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LB_AccessType As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TB_Address As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DUD_Size As System.Windows.Forms.DomainUpDown
    Friend WithEvents LB_Name As System.Windows.Forms.Label
    Friend WithEvents GB_EditRAM As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TB_Value As System.Windows.Forms.TextBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label

    'Note: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamRAMEditor))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_EditRAM = New System.Windows.Forms.GroupBox
        Me.DUD_Size = New System.Windows.Forms.DomainUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.TB_Address = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LB_Name = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TB_Value = New System.Windows.Forms.TextBox
        Me.LB_AccessType = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LB_AccessLevel = New System.Windows.Forms.Label
        Me.GB_EditRAM.SuspendLayout()
        Me.SuspendLayout()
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
        'GB_EditRAM
        '
        Me.GB_EditRAM.AccessibleDescription = CType(resources.GetObject("GB_EditRAM.AccessibleDescription"), String)
        Me.GB_EditRAM.AccessibleName = CType(resources.GetObject("GB_EditRAM.AccessibleName"), String)
        Me.GB_EditRAM.Anchor = CType(resources.GetObject("GB_EditRAM.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_EditRAM.BackgroundImage = CType(resources.GetObject("GB_EditRAM.BackgroundImage"), System.Drawing.Image)
        Me.GB_EditRAM.Controls.AddRange(New System.Windows.Forms.Control() {Me.DUD_Size, Me.Label1, Me.TB_Address, Me.Label2, Me.Label3, Me.LB_Name, Me.Label5, Me.TB_Value, Me.LB_AccessType, Me.Label7, Me.Label8, Me.LB_AccessLevel})
        Me.GB_EditRAM.Dock = CType(resources.GetObject("GB_EditRAM.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_EditRAM.Enabled = CType(resources.GetObject("GB_EditRAM.Enabled"), Boolean)
        Me.GB_EditRAM.Font = CType(resources.GetObject("GB_EditRAM.Font"), System.Drawing.Font)
        Me.GB_EditRAM.ImeMode = CType(resources.GetObject("GB_EditRAM.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_EditRAM.Location = CType(resources.GetObject("GB_EditRAM.Location"), System.Drawing.Point)
        Me.GB_EditRAM.Name = "GB_EditRAM"
        Me.GB_EditRAM.RightToLeft = CType(resources.GetObject("GB_EditRAM.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_EditRAM.Size = CType(resources.GetObject("GB_EditRAM.Size"), System.Drawing.Size)
        Me.GB_EditRAM.TabIndex = CType(resources.GetObject("GB_EditRAM.TabIndex"), Integer)
        Me.GB_EditRAM.TabStop = False
        Me.GB_EditRAM.Text = resources.GetString("GB_EditRAM.Text")
        Me.GB_EditRAM.Visible = CType(resources.GetObject("GB_EditRAM.Visible"), Boolean)
        '
        'DUD_Size
        '
        Me.DUD_Size.AccessibleDescription = CType(resources.GetObject("DUD_Size.AccessibleDescription"), String)
        Me.DUD_Size.AccessibleName = CType(resources.GetObject("DUD_Size.AccessibleName"), String)
        Me.DUD_Size.Anchor = CType(resources.GetObject("DUD_Size.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DUD_Size.Dock = CType(resources.GetObject("DUD_Size.Dock"), System.Windows.Forms.DockStyle)
        Me.DUD_Size.Enabled = CType(resources.GetObject("DUD_Size.Enabled"), Boolean)
        Me.DUD_Size.Font = CType(resources.GetObject("DUD_Size.Font"), System.Drawing.Font)
        Me.DUD_Size.ImeMode = CType(resources.GetObject("DUD_Size.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DUD_Size.Items.Add(resources.GetString("DUD_Size.Items.Items"))
        Me.DUD_Size.Items.Add(resources.GetString("DUD_Size.Items.Items1"))
        Me.DUD_Size.Items.Add(resources.GetString("DUD_Size.Items.Items2"))
        Me.DUD_Size.Location = CType(resources.GetObject("DUD_Size.Location"), System.Drawing.Point)
        Me.DUD_Size.Name = "DUD_Size"
        Me.DUD_Size.RightToLeft = CType(resources.GetObject("DUD_Size.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DUD_Size.Size = CType(resources.GetObject("DUD_Size.Size"), System.Drawing.Size)
        Me.DUD_Size.TabIndex = CType(resources.GetObject("DUD_Size.TabIndex"), Integer)
        Me.DUD_Size.Text = resources.GetString("DUD_Size.Text")
        Me.DUD_Size.TextAlign = CType(resources.GetObject("DUD_Size.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.DUD_Size.UpDownAlign = CType(resources.GetObject("DUD_Size.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.DUD_Size.Visible = CType(resources.GetObject("DUD_Size.Visible"), Boolean)
        Me.DUD_Size.Wrap = CType(resources.GetObject("DUD_Size.Wrap"), Boolean)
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
        Me.Label1.Tag = "-255"
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'TB_Address
        '
        Me.TB_Address.AccessibleDescription = CType(resources.GetObject("TB_Address.AccessibleDescription"), String)
        Me.TB_Address.AccessibleName = CType(resources.GetObject("TB_Address.AccessibleName"), String)
        Me.TB_Address.Anchor = CType(resources.GetObject("TB_Address.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Address.AutoSize = CType(resources.GetObject("TB_Address.AutoSize"), Boolean)
        Me.TB_Address.BackgroundImage = CType(resources.GetObject("TB_Address.BackgroundImage"), System.Drawing.Image)
        Me.TB_Address.Dock = CType(resources.GetObject("TB_Address.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Address.Enabled = CType(resources.GetObject("TB_Address.Enabled"), Boolean)
        Me.TB_Address.Font = CType(resources.GetObject("TB_Address.Font"), System.Drawing.Font)
        Me.TB_Address.ImeMode = CType(resources.GetObject("TB_Address.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Address.Location = CType(resources.GetObject("TB_Address.Location"), System.Drawing.Point)
        Me.TB_Address.MaxLength = CType(resources.GetObject("TB_Address.MaxLength"), Integer)
        Me.TB_Address.Multiline = CType(resources.GetObject("TB_Address.Multiline"), Boolean)
        Me.TB_Address.Name = "TB_Address"
        Me.TB_Address.PasswordChar = CType(resources.GetObject("TB_Address.PasswordChar"), Char)
        Me.TB_Address.RightToLeft = CType(resources.GetObject("TB_Address.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Address.ScrollBars = CType(resources.GetObject("TB_Address.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Address.Size = CType(resources.GetObject("TB_Address.Size"), System.Drawing.Size)
        Me.TB_Address.TabIndex = CType(resources.GetObject("TB_Address.TabIndex"), Integer)
        Me.TB_Address.Tag = "1"
        Me.TB_Address.Text = resources.GetString("TB_Address.Text")
        Me.TB_Address.TextAlign = CType(resources.GetObject("TB_Address.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Address.Visible = CType(resources.GetObject("TB_Address.Visible"), Boolean)
        Me.TB_Address.WordWrap = CType(resources.GetObject("TB_Address.WordWrap"), Boolean)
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
        Me.Label2.Tag = "-255"
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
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
        Me.Label3.Tag = "-255"
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'LB_Name
        '
        Me.LB_Name.AccessibleDescription = CType(resources.GetObject("LB_Name.AccessibleDescription"), String)
        Me.LB_Name.AccessibleName = CType(resources.GetObject("LB_Name.AccessibleName"), String)
        Me.LB_Name.Anchor = CType(resources.GetObject("LB_Name.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Name.AutoSize = CType(resources.GetObject("LB_Name.AutoSize"), Boolean)
        Me.LB_Name.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Name.Dock = CType(resources.GetObject("LB_Name.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Name.Enabled = CType(resources.GetObject("LB_Name.Enabled"), Boolean)
        Me.LB_Name.Font = CType(resources.GetObject("LB_Name.Font"), System.Drawing.Font)
        Me.LB_Name.Image = CType(resources.GetObject("LB_Name.Image"), System.Drawing.Image)
        Me.LB_Name.ImageAlign = CType(resources.GetObject("LB_Name.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Name.ImageIndex = CType(resources.GetObject("LB_Name.ImageIndex"), Integer)
        Me.LB_Name.ImeMode = CType(resources.GetObject("LB_Name.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Name.Location = CType(resources.GetObject("LB_Name.Location"), System.Drawing.Point)
        Me.LB_Name.Name = "LB_Name"
        Me.LB_Name.RightToLeft = CType(resources.GetObject("LB_Name.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Name.Size = CType(resources.GetObject("LB_Name.Size"), System.Drawing.Size)
        Me.LB_Name.TabIndex = CType(resources.GetObject("LB_Name.TabIndex"), Integer)
        Me.LB_Name.Text = resources.GetString("LB_Name.Text")
        Me.LB_Name.TextAlign = CType(resources.GetObject("LB_Name.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Name.Visible = CType(resources.GetObject("LB_Name.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = CType(resources.GetObject("Label5.AccessibleDescription"), String)
        Me.Label5.AccessibleName = CType(resources.GetObject("Label5.AccessibleName"), String)
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Tag = "-255"
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'TB_Value
        '
        Me.TB_Value.AccessibleDescription = CType(resources.GetObject("TB_Value.AccessibleDescription"), String)
        Me.TB_Value.AccessibleName = CType(resources.GetObject("TB_Value.AccessibleName"), String)
        Me.TB_Value.Anchor = CType(resources.GetObject("TB_Value.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Value.AutoSize = CType(resources.GetObject("TB_Value.AutoSize"), Boolean)
        Me.TB_Value.BackgroundImage = CType(resources.GetObject("TB_Value.BackgroundImage"), System.Drawing.Image)
        Me.TB_Value.Dock = CType(resources.GetObject("TB_Value.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Value.Enabled = CType(resources.GetObject("TB_Value.Enabled"), Boolean)
        Me.TB_Value.Font = CType(resources.GetObject("TB_Value.Font"), System.Drawing.Font)
        Me.TB_Value.ImeMode = CType(resources.GetObject("TB_Value.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Value.Location = CType(resources.GetObject("TB_Value.Location"), System.Drawing.Point)
        Me.TB_Value.MaxLength = CType(resources.GetObject("TB_Value.MaxLength"), Integer)
        Me.TB_Value.Multiline = CType(resources.GetObject("TB_Value.Multiline"), Boolean)
        Me.TB_Value.Name = "TB_Value"
        Me.TB_Value.PasswordChar = CType(resources.GetObject("TB_Value.PasswordChar"), Char)
        Me.TB_Value.RightToLeft = CType(resources.GetObject("TB_Value.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Value.ScrollBars = CType(resources.GetObject("TB_Value.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Value.Size = CType(resources.GetObject("TB_Value.Size"), System.Drawing.Size)
        Me.TB_Value.TabIndex = CType(resources.GetObject("TB_Value.TabIndex"), Integer)
        Me.TB_Value.Tag = "2"
        Me.TB_Value.Text = resources.GetString("TB_Value.Text")
        Me.TB_Value.TextAlign = CType(resources.GetObject("TB_Value.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Value.Visible = CType(resources.GetObject("TB_Value.Visible"), Boolean)
        Me.TB_Value.WordWrap = CType(resources.GetObject("TB_Value.WordWrap"), Boolean)
        '
        'LB_AccessType
        '
        Me.LB_AccessType.AccessibleDescription = CType(resources.GetObject("LB_AccessType.AccessibleDescription"), String)
        Me.LB_AccessType.AccessibleName = CType(resources.GetObject("LB_AccessType.AccessibleName"), String)
        Me.LB_AccessType.Anchor = CType(resources.GetObject("LB_AccessType.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AccessType.AutoSize = CType(resources.GetObject("LB_AccessType.AutoSize"), Boolean)
        Me.LB_AccessType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AccessType.Dock = CType(resources.GetObject("LB_AccessType.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AccessType.Enabled = CType(resources.GetObject("LB_AccessType.Enabled"), Boolean)
        Me.LB_AccessType.Font = CType(resources.GetObject("LB_AccessType.Font"), System.Drawing.Font)
        Me.LB_AccessType.Image = CType(resources.GetObject("LB_AccessType.Image"), System.Drawing.Image)
        Me.LB_AccessType.ImageAlign = CType(resources.GetObject("LB_AccessType.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AccessType.ImageIndex = CType(resources.GetObject("LB_AccessType.ImageIndex"), Integer)
        Me.LB_AccessType.ImeMode = CType(resources.GetObject("LB_AccessType.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AccessType.Location = CType(resources.GetObject("LB_AccessType.Location"), System.Drawing.Point)
        Me.LB_AccessType.Name = "LB_AccessType"
        Me.LB_AccessType.RightToLeft = CType(resources.GetObject("LB_AccessType.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AccessType.Size = CType(resources.GetObject("LB_AccessType.Size"), System.Drawing.Size)
        Me.LB_AccessType.TabIndex = CType(resources.GetObject("LB_AccessType.TabIndex"), Integer)
        Me.LB_AccessType.Text = resources.GetString("LB_AccessType.Text")
        Me.LB_AccessType.TextAlign = CType(resources.GetObject("LB_AccessType.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AccessType.Visible = CType(resources.GetObject("LB_AccessType.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = CType(resources.GetObject("Label7.AccessibleDescription"), String)
        Me.Label7.AccessibleName = CType(resources.GetObject("Label7.AccessibleName"), String)
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Tag = "-255"
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = CType(resources.GetObject("Label8.AccessibleDescription"), String)
        Me.Label8.AccessibleName = CType(resources.GetObject("Label8.AccessibleName"), String)
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Tag = "-255"
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'LB_AccessLevel
        '
        Me.LB_AccessLevel.AccessibleDescription = CType(resources.GetObject("LB_AccessLevel.AccessibleDescription"), String)
        Me.LB_AccessLevel.AccessibleName = CType(resources.GetObject("LB_AccessLevel.AccessibleName"), String)
        Me.LB_AccessLevel.Anchor = CType(resources.GetObject("LB_AccessLevel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AccessLevel.AutoSize = CType(resources.GetObject("LB_AccessLevel.AutoSize"), Boolean)
        Me.LB_AccessLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AccessLevel.Dock = CType(resources.GetObject("LB_AccessLevel.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AccessLevel.Enabled = CType(resources.GetObject("LB_AccessLevel.Enabled"), Boolean)
        Me.LB_AccessLevel.Font = CType(resources.GetObject("LB_AccessLevel.Font"), System.Drawing.Font)
        Me.LB_AccessLevel.Image = CType(resources.GetObject("LB_AccessLevel.Image"), System.Drawing.Image)
        Me.LB_AccessLevel.ImageAlign = CType(resources.GetObject("LB_AccessLevel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AccessLevel.ImageIndex = CType(resources.GetObject("LB_AccessLevel.ImageIndex"), Integer)
        Me.LB_AccessLevel.ImeMode = CType(resources.GetObject("LB_AccessLevel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AccessLevel.Location = CType(resources.GetObject("LB_AccessLevel.Location"), System.Drawing.Point)
        Me.LB_AccessLevel.Name = "LB_AccessLevel"
        Me.LB_AccessLevel.RightToLeft = CType(resources.GetObject("LB_AccessLevel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AccessLevel.Size = CType(resources.GetObject("LB_AccessLevel.Size"), System.Drawing.Size)
        Me.LB_AccessLevel.TabIndex = CType(resources.GetObject("LB_AccessLevel.TabIndex"), Integer)
        Me.LB_AccessLevel.Text = resources.GetString("LB_AccessLevel.Text")
        Me.LB_AccessLevel.TextAlign = CType(resources.GetObject("LB_AccessLevel.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AccessLevel.Visible = CType(resources.GetObject("LB_AccessLevel.Visible"), Boolean)
        '
        'ParamRAMEditor
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_EditRAM, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamRAMEditor"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_EditRAM.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
