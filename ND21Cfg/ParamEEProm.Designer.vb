<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamEEProm
    Inherits ND21Cfg.C_ParamPage

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GB_EEProm As System.Windows.Forms.GroupBox
    Friend WithEvents TB_EEpromAddr As System.Windows.Forms.TextBox
    Friend WithEvents TB_EEpromData As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BN_Read As System.Windows.Forms.Button
    Friend WithEvents BN_Write As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LB_Message As System.Windows.Forms.Label
    Friend WithEvents BN_CopyRamToEEP As System.Windows.Forms.Button
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MyTimer As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamEEProm))
        Me.LB_PageName = New System.Windows.Forms.Label()
        Me.GB_EEProm = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LB_Message = New System.Windows.Forms.Label()
        Me.BN_Read = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TB_EEpromAddr = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TB_EEpromData = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BN_Write = New System.Windows.Forms.Button()
        Me.BN_CopyRamToEEP = New System.Windows.Forms.Button()
        Me.MyTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GB_EEProm.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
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
        'GB_EEProm
        '
        Me.GB_EEProm.AccessibleDescription = CType(resources.GetObject("GB_EEProm.AccessibleDescription"), String)
        Me.GB_EEProm.AccessibleName = CType(resources.GetObject("GB_EEProm.AccessibleName"), String)
        Me.GB_EEProm.Anchor = CType(resources.GetObject("GB_EEProm.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_EEProm.BackgroundImage = CType(resources.GetObject("GB_EEProm.BackgroundImage"), System.Drawing.Image)
        Me.GB_EEProm.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label5, Me.LB_Message, Me.BN_Read, Me.Label2, Me.TB_EEpromAddr, Me.Label1, Me.Label3, Me.TB_EEpromData, Me.Label4, Me.BN_Write})
        Me.GB_EEProm.Dock = CType(resources.GetObject("GB_EEProm.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_EEProm.Enabled = CType(resources.GetObject("GB_EEProm.Enabled"), Boolean)
        Me.GB_EEProm.Font = CType(resources.GetObject("GB_EEProm.Font"), System.Drawing.Font)
        Me.GB_EEProm.ImeMode = CType(resources.GetObject("GB_EEProm.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_EEProm.Location = CType(resources.GetObject("GB_EEProm.Location"), System.Drawing.Point)
        Me.GB_EEProm.Name = "GB_EEProm"
        Me.GB_EEProm.RightToLeft = CType(resources.GetObject("GB_EEProm.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_EEProm.Size = CType(resources.GetObject("GB_EEProm.Size"), System.Drawing.Size)
        Me.GB_EEProm.TabIndex = CType(resources.GetObject("GB_EEProm.TabIndex"), Integer)
        Me.GB_EEProm.TabStop = False
        Me.GB_EEProm.Text = resources.GetString("GB_EEProm.Text")
        Me.GB_EEProm.Visible = CType(resources.GetObject("GB_EEProm.Visible"), Boolean)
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
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'LB_Message
        '
        Me.LB_Message.AccessibleDescription = CType(resources.GetObject("LB_Message.AccessibleDescription"), String)
        Me.LB_Message.AccessibleName = CType(resources.GetObject("LB_Message.AccessibleName"), String)
        Me.LB_Message.Anchor = CType(resources.GetObject("LB_Message.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Message.AutoSize = CType(resources.GetObject("LB_Message.AutoSize"), Boolean)
        Me.LB_Message.Dock = CType(resources.GetObject("LB_Message.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Message.Enabled = CType(resources.GetObject("LB_Message.Enabled"), Boolean)
        Me.LB_Message.Font = CType(resources.GetObject("LB_Message.Font"), System.Drawing.Font)
        Me.LB_Message.Image = CType(resources.GetObject("LB_Message.Image"), System.Drawing.Image)
        Me.LB_Message.ImageAlign = CType(resources.GetObject("LB_Message.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Message.ImageIndex = CType(resources.GetObject("LB_Message.ImageIndex"), Integer)
        Me.LB_Message.ImeMode = CType(resources.GetObject("LB_Message.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Message.Location = CType(resources.GetObject("LB_Message.Location"), System.Drawing.Point)
        Me.LB_Message.Name = "LB_Message"
        Me.LB_Message.RightToLeft = CType(resources.GetObject("LB_Message.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Message.Size = CType(resources.GetObject("LB_Message.Size"), System.Drawing.Size)
        Me.LB_Message.TabIndex = CType(resources.GetObject("LB_Message.TabIndex"), Integer)
        Me.LB_Message.Text = resources.GetString("LB_Message.Text")
        Me.LB_Message.TextAlign = CType(resources.GetObject("LB_Message.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Message.Visible = CType(resources.GetObject("LB_Message.Visible"), Boolean)
        '
        'BN_Read
        '
        Me.BN_Read.AccessibleDescription = CType(resources.GetObject("BN_Read.AccessibleDescription"), String)
        Me.BN_Read.AccessibleName = CType(resources.GetObject("BN_Read.AccessibleName"), String)
        Me.BN_Read.Anchor = CType(resources.GetObject("BN_Read.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Read.BackgroundImage = CType(resources.GetObject("BN_Read.BackgroundImage"), System.Drawing.Image)
        Me.BN_Read.Dock = CType(resources.GetObject("BN_Read.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Read.Enabled = CType(resources.GetObject("BN_Read.Enabled"), Boolean)
        Me.BN_Read.FlatStyle = CType(resources.GetObject("BN_Read.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Read.Font = CType(resources.GetObject("BN_Read.Font"), System.Drawing.Font)
        Me.BN_Read.Image = CType(resources.GetObject("BN_Read.Image"), System.Drawing.Image)
        Me.BN_Read.ImageAlign = CType(resources.GetObject("BN_Read.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Read.ImageIndex = CType(resources.GetObject("BN_Read.ImageIndex"), Integer)
        Me.BN_Read.ImeMode = CType(resources.GetObject("BN_Read.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Read.Location = CType(resources.GetObject("BN_Read.Location"), System.Drawing.Point)
        Me.BN_Read.Name = "BN_Read"
        Me.BN_Read.RightToLeft = CType(resources.GetObject("BN_Read.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Read.Size = CType(resources.GetObject("BN_Read.Size"), System.Drawing.Size)
        Me.BN_Read.TabIndex = CType(resources.GetObject("BN_Read.TabIndex"), Integer)
        Me.BN_Read.Text = resources.GetString("BN_Read.Text")
        Me.BN_Read.TextAlign = CType(resources.GetObject("BN_Read.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Read.Visible = CType(resources.GetObject("BN_Read.Visible"), Boolean)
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
        'TB_EEpromAddr
        '
        Me.TB_EEpromAddr.AccessibleDescription = CType(resources.GetObject("TB_EEpromAddr.AccessibleDescription"), String)
        Me.TB_EEpromAddr.AccessibleName = CType(resources.GetObject("TB_EEpromAddr.AccessibleName"), String)
        Me.TB_EEpromAddr.Anchor = CType(resources.GetObject("TB_EEpromAddr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_EEpromAddr.AutoSize = CType(resources.GetObject("TB_EEpromAddr.AutoSize"), Boolean)
        Me.TB_EEpromAddr.BackgroundImage = CType(resources.GetObject("TB_EEpromAddr.BackgroundImage"), System.Drawing.Image)
        Me.TB_EEpromAddr.Dock = CType(resources.GetObject("TB_EEpromAddr.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_EEpromAddr.Enabled = CType(resources.GetObject("TB_EEpromAddr.Enabled"), Boolean)
        Me.TB_EEpromAddr.Font = CType(resources.GetObject("TB_EEpromAddr.Font"), System.Drawing.Font)
        Me.TB_EEpromAddr.ImeMode = CType(resources.GetObject("TB_EEpromAddr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_EEpromAddr.Location = CType(resources.GetObject("TB_EEpromAddr.Location"), System.Drawing.Point)
        Me.TB_EEpromAddr.MaxLength = CType(resources.GetObject("TB_EEpromAddr.MaxLength"), Integer)
        Me.TB_EEpromAddr.Multiline = CType(resources.GetObject("TB_EEpromAddr.Multiline"), Boolean)
        Me.TB_EEpromAddr.Name = "TB_EEpromAddr"
        Me.TB_EEpromAddr.PasswordChar = CType(resources.GetObject("TB_EEpromAddr.PasswordChar"), Char)
        Me.TB_EEpromAddr.RightToLeft = CType(resources.GetObject("TB_EEpromAddr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_EEpromAddr.ScrollBars = CType(resources.GetObject("TB_EEpromAddr.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_EEpromAddr.Size = CType(resources.GetObject("TB_EEpromAddr.Size"), System.Drawing.Size)
        Me.TB_EEpromAddr.TabIndex = CType(resources.GetObject("TB_EEpromAddr.TabIndex"), Integer)
        Me.TB_EEpromAddr.Text = resources.GetString("TB_EEpromAddr.Text")
        Me.TB_EEpromAddr.TextAlign = CType(resources.GetObject("TB_EEpromAddr.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_EEpromAddr.Visible = CType(resources.GetObject("TB_EEpromAddr.Visible"), Boolean)
        Me.TB_EEpromAddr.WordWrap = CType(resources.GetObject("TB_EEpromAddr.WordWrap"), Boolean)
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
        'TB_EEpromData
        '
        Me.TB_EEpromData.AccessibleDescription = CType(resources.GetObject("TB_EEpromData.AccessibleDescription"), String)
        Me.TB_EEpromData.AccessibleName = CType(resources.GetObject("TB_EEpromData.AccessibleName"), String)
        Me.TB_EEpromData.Anchor = CType(resources.GetObject("TB_EEpromData.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_EEpromData.AutoSize = CType(resources.GetObject("TB_EEpromData.AutoSize"), Boolean)
        Me.TB_EEpromData.BackgroundImage = CType(resources.GetObject("TB_EEpromData.BackgroundImage"), System.Drawing.Image)
        Me.TB_EEpromData.Dock = CType(resources.GetObject("TB_EEpromData.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_EEpromData.Enabled = CType(resources.GetObject("TB_EEpromData.Enabled"), Boolean)
        Me.TB_EEpromData.Font = CType(resources.GetObject("TB_EEpromData.Font"), System.Drawing.Font)
        Me.TB_EEpromData.ImeMode = CType(resources.GetObject("TB_EEpromData.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_EEpromData.Location = CType(resources.GetObject("TB_EEpromData.Location"), System.Drawing.Point)
        Me.TB_EEpromData.MaxLength = CType(resources.GetObject("TB_EEpromData.MaxLength"), Integer)
        Me.TB_EEpromData.Multiline = CType(resources.GetObject("TB_EEpromData.Multiline"), Boolean)
        Me.TB_EEpromData.Name = "TB_EEpromData"
        Me.TB_EEpromData.PasswordChar = CType(resources.GetObject("TB_EEpromData.PasswordChar"), Char)
        Me.TB_EEpromData.RightToLeft = CType(resources.GetObject("TB_EEpromData.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_EEpromData.ScrollBars = CType(resources.GetObject("TB_EEpromData.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_EEpromData.Size = CType(resources.GetObject("TB_EEpromData.Size"), System.Drawing.Size)
        Me.TB_EEpromData.TabIndex = CType(resources.GetObject("TB_EEpromData.TabIndex"), Integer)
        Me.TB_EEpromData.Text = resources.GetString("TB_EEpromData.Text")
        Me.TB_EEpromData.TextAlign = CType(resources.GetObject("TB_EEpromData.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_EEpromData.Visible = CType(resources.GetObject("TB_EEpromData.Visible"), Boolean)
        Me.TB_EEpromData.WordWrap = CType(resources.GetObject("TB_EEpromData.WordWrap"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = CType(resources.GetObject("Label4.AccessibleDescription"), String)
        Me.Label4.AccessibleName = CType(resources.GetObject("Label4.AccessibleName"), String)
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'BN_Write
        '
        Me.BN_Write.AccessibleDescription = CType(resources.GetObject("BN_Write.AccessibleDescription"), String)
        Me.BN_Write.AccessibleName = CType(resources.GetObject("BN_Write.AccessibleName"), String)
        Me.BN_Write.Anchor = CType(resources.GetObject("BN_Write.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Write.BackgroundImage = CType(resources.GetObject("BN_Write.BackgroundImage"), System.Drawing.Image)
        Me.BN_Write.Dock = CType(resources.GetObject("BN_Write.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Write.Enabled = CType(resources.GetObject("BN_Write.Enabled"), Boolean)
        Me.BN_Write.FlatStyle = CType(resources.GetObject("BN_Write.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Write.Font = CType(resources.GetObject("BN_Write.Font"), System.Drawing.Font)
        Me.BN_Write.Image = CType(resources.GetObject("BN_Write.Image"), System.Drawing.Image)
        Me.BN_Write.ImageAlign = CType(resources.GetObject("BN_Write.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Write.ImageIndex = CType(resources.GetObject("BN_Write.ImageIndex"), Integer)
        Me.BN_Write.ImeMode = CType(resources.GetObject("BN_Write.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Write.Location = CType(resources.GetObject("BN_Write.Location"), System.Drawing.Point)
        Me.BN_Write.Name = "BN_Write"
        Me.BN_Write.RightToLeft = CType(resources.GetObject("BN_Write.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Write.Size = CType(resources.GetObject("BN_Write.Size"), System.Drawing.Size)
        Me.BN_Write.TabIndex = CType(resources.GetObject("BN_Write.TabIndex"), Integer)
        Me.BN_Write.Text = resources.GetString("BN_Write.Text")
        Me.BN_Write.TextAlign = CType(resources.GetObject("BN_Write.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Write.Visible = CType(resources.GetObject("BN_Write.Visible"), Boolean)
        '
        'BN_CopyRamToEEP
        '
        Me.BN_CopyRamToEEP.AccessibleDescription = CType(resources.GetObject("BN_CopyRamToEEP.AccessibleDescription"), String)
        Me.BN_CopyRamToEEP.AccessibleName = CType(resources.GetObject("BN_CopyRamToEEP.AccessibleName"), String)
        Me.BN_CopyRamToEEP.Anchor = CType(resources.GetObject("BN_CopyRamToEEP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_CopyRamToEEP.BackgroundImage = CType(resources.GetObject("BN_CopyRamToEEP.BackgroundImage"), System.Drawing.Image)
        Me.BN_CopyRamToEEP.Dock = CType(resources.GetObject("BN_CopyRamToEEP.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_CopyRamToEEP.Enabled = CType(resources.GetObject("BN_CopyRamToEEP.Enabled"), Boolean)
        Me.BN_CopyRamToEEP.FlatStyle = CType(resources.GetObject("BN_CopyRamToEEP.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_CopyRamToEEP.Font = CType(resources.GetObject("BN_CopyRamToEEP.Font"), System.Drawing.Font)
        Me.BN_CopyRamToEEP.Image = CType(resources.GetObject("BN_CopyRamToEEP.Image"), System.Drawing.Image)
        Me.BN_CopyRamToEEP.ImageAlign = CType(resources.GetObject("BN_CopyRamToEEP.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_CopyRamToEEP.ImageIndex = CType(resources.GetObject("BN_CopyRamToEEP.ImageIndex"), Integer)
        Me.BN_CopyRamToEEP.ImeMode = CType(resources.GetObject("BN_CopyRamToEEP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_CopyRamToEEP.Location = CType(resources.GetObject("BN_CopyRamToEEP.Location"), System.Drawing.Point)
        Me.BN_CopyRamToEEP.Name = "BN_CopyRamToEEP"
        Me.BN_CopyRamToEEP.RightToLeft = CType(resources.GetObject("BN_CopyRamToEEP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_CopyRamToEEP.Size = CType(resources.GetObject("BN_CopyRamToEEP.Size"), System.Drawing.Size)
        Me.BN_CopyRamToEEP.TabIndex = CType(resources.GetObject("BN_CopyRamToEEP.TabIndex"), Integer)
        Me.BN_CopyRamToEEP.Text = resources.GetString("BN_CopyRamToEEP.Text")
        Me.BN_CopyRamToEEP.TextAlign = CType(resources.GetObject("BN_CopyRamToEEP.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_CopyRamToEEP.Visible = CType(resources.GetObject("BN_CopyRamToEEP.Visible"), Boolean)
        '
        'MyTimer
        '
        Me.MyTimer.Interval = 500
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = CType(resources.GetObject("GroupBox1.AccessibleDescription"), String)
        Me.GroupBox1.AccessibleName = CType(resources.GetObject("GroupBox1.AccessibleName"), String)
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_CopyRamToEEP})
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
        'ParamEEProm
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.GB_EEProm, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamEEProm"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_EEProm.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
