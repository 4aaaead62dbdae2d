#Region "Imports"
Imports System.ComponentModel
#End Region

Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainWindow))
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.TC_ParamTree = New System.Windows.Forms.TreeView
        Me.TreeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.BN_NotAus = New System.Windows.Forms.Button
        Me.BN_Reset = New System.Windows.Forms.Button
        Me.CB_Start = New System.Windows.Forms.CheckBox
        Me.CB_Freigabe = New System.Windows.Forms.CheckBox
        Me.BN_DeleteError = New System.Windows.Forms.Button
        Me.TT_Status = New System.Windows.Forms.ToolTip(Me.components)
        Me.SBP_NET = New System.Windows.Forms.Label
        Me.SBP_Adresse = New System.Windows.Forms.Label
        Me.SBP_Reset = New System.Windows.Forms.Label
        Me.SBP_Type = New System.Windows.Forms.Label
        Me.SBP_Error = New System.Windows.Forms.Label
        Me.SBP_Warning = New System.Windows.Forms.Label
        Me.SBP_NDSt7 = New System.Windows.Forms.Label
        Me.SBP_NDSt6 = New System.Windows.Forms.Label
        Me.SBP_NDSt5 = New System.Windows.Forms.Label
        Me.SBP_NDSt4 = New System.Windows.Forms.Label
        Me.SBP_NDSt3 = New System.Windows.Forms.Label
        Me.SBP_NDSt2 = New System.Windows.Forms.Label
        Me.SBP_NDSt1 = New System.Windows.Forms.Label
        Me.SBP_NDSt0 = New System.Windows.Forms.Label
        Me.CB_Scope = New System.Windows.Forms.CheckBox
        Me.SBP_TempNd31 = New System.Windows.Forms.Label
        Me.SBP_Verbindung = New ND21Cfg.ConnectionState
        Me.Label3 = New System.Windows.Forms.Label
        Me.LB_ActSpeed = New System.Windows.Forms.Label
        Me.PN_ActSpd = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.PN_MSoll = New System.Windows.Forms.Panel
        Me.LB_DesTorque = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PN_ActPos = New System.Windows.Forms.Panel
        Me.LB_ActPos = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem99 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem98 = New System.Windows.Forms.MenuItem
        Me.MenuItem20 = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem38 = New System.Windows.Forms.MenuItem
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.MenuLevel0 = New System.Windows.Forms.MenuItem
        Me.MenuLevel1 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.PN_ActSpd.SuspendLayout()
        Me.PN_MSoll.SuspendLayout()
        Me.PN_ActPos.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox21
        '
        Me.GroupBox21.AccessibleDescription = CType(resources.GetObject("GroupBox21.AccessibleDescription"), String)
        Me.GroupBox21.AccessibleName = CType(resources.GetObject("GroupBox21.AccessibleName"), String)
        Me.GroupBox21.Anchor = CType(resources.GetObject("GroupBox21.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox21.BackgroundImage = CType(resources.GetObject("GroupBox21.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox21.Dock = CType(resources.GetObject("GroupBox21.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox21.Enabled = CType(resources.GetObject("GroupBox21.Enabled"), Boolean)
        Me.GroupBox21.Font = CType(resources.GetObject("GroupBox21.Font"), System.Drawing.Font)
        Me.GroupBox21.ImeMode = CType(resources.GetObject("GroupBox21.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox21.Location = CType(resources.GetObject("GroupBox21.Location"), System.Drawing.Point)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.RightToLeft = CType(resources.GetObject("GroupBox21.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox21.Size = CType(resources.GetObject("GroupBox21.Size"), System.Drawing.Size)
        Me.GroupBox21.TabIndex = CType(resources.GetObject("GroupBox21.TabIndex"), Integer)
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = resources.GetString("GroupBox21.Text")
        Me.TT_Status.SetToolTip(Me.GroupBox21, resources.GetString("GroupBox21.ToolTip"))
        Me.GroupBox21.Visible = CType(resources.GetObject("GroupBox21.Visible"), Boolean)
        '
        'TC_ParamTree
        '
        Me.TC_ParamTree.AccessibleDescription = CType(resources.GetObject("TC_ParamTree.AccessibleDescription"), String)
        Me.TC_ParamTree.AccessibleName = CType(resources.GetObject("TC_ParamTree.AccessibleName"), String)
        Me.TC_ParamTree.Anchor = CType(resources.GetObject("TC_ParamTree.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TC_ParamTree.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TC_ParamTree.BackgroundImage = CType(resources.GetObject("TC_ParamTree.BackgroundImage"), System.Drawing.Image)
        Me.TC_ParamTree.Dock = CType(resources.GetObject("TC_ParamTree.Dock"), System.Windows.Forms.DockStyle)
        Me.TC_ParamTree.Enabled = CType(resources.GetObject("TC_ParamTree.Enabled"), Boolean)
        Me.TC_ParamTree.Font = CType(resources.GetObject("TC_ParamTree.Font"), System.Drawing.Font)
        Me.TC_ParamTree.ImageIndex = CType(resources.GetObject("TC_ParamTree.ImageIndex"), Integer)
        Me.TC_ParamTree.ImageList = Me.TreeImageList
        Me.TC_ParamTree.ImeMode = CType(resources.GetObject("TC_ParamTree.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TC_ParamTree.Indent = CType(resources.GetObject("TC_ParamTree.Indent"), Integer)
        Me.TC_ParamTree.ItemHeight = CType(resources.GetObject("TC_ParamTree.ItemHeight"), Integer)
        Me.TC_ParamTree.Location = CType(resources.GetObject("TC_ParamTree.Location"), System.Drawing.Point)
        Me.TC_ParamTree.Name = "TC_ParamTree"
        Me.TC_ParamTree.RightToLeft = CType(resources.GetObject("TC_ParamTree.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TC_ParamTree.SelectedImageIndex = CType(resources.GetObject("TC_ParamTree.SelectedImageIndex"), Integer)
        Me.TC_ParamTree.Size = CType(resources.GetObject("TC_ParamTree.Size"), System.Drawing.Size)
        Me.TC_ParamTree.TabIndex = CType(resources.GetObject("TC_ParamTree.TabIndex"), Integer)
        Me.TC_ParamTree.Text = resources.GetString("TC_ParamTree.Text")
        Me.TT_Status.SetToolTip(Me.TC_ParamTree, resources.GetString("TC_ParamTree.ToolTip"))
        Me.TC_ParamTree.Visible = CType(resources.GetObject("TC_ParamTree.Visible"), Boolean)
        '
        'TreeImageList
        '
        Me.TreeImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth16Bit
        Me.TreeImageList.ImageSize = CType(resources.GetObject("TreeImageList.ImageSize"), System.Drawing.Size)
        Me.TreeImageList.ImageStream = CType(resources.GetObject("TreeImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TreeImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'BN_NotAus
        '
        Me.BN_NotAus.AccessibleDescription = CType(resources.GetObject("BN_NotAus.AccessibleDescription"), String)
        Me.BN_NotAus.AccessibleName = CType(resources.GetObject("BN_NotAus.AccessibleName"), String)
        Me.BN_NotAus.Anchor = CType(resources.GetObject("BN_NotAus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_NotAus.BackColor = System.Drawing.SystemColors.Control
        Me.BN_NotAus.BackgroundImage = CType(resources.GetObject("BN_NotAus.BackgroundImage"), System.Drawing.Image)
        Me.BN_NotAus.Dock = CType(resources.GetObject("BN_NotAus.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_NotAus.Enabled = CType(resources.GetObject("BN_NotAus.Enabled"), Boolean)
        Me.BN_NotAus.FlatStyle = CType(resources.GetObject("BN_NotAus.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_NotAus.Font = CType(resources.GetObject("BN_NotAus.Font"), System.Drawing.Font)
        Me.BN_NotAus.Image = CType(resources.GetObject("BN_NotAus.Image"), System.Drawing.Bitmap)
        Me.BN_NotAus.ImageAlign = CType(resources.GetObject("BN_NotAus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_NotAus.ImageIndex = CType(resources.GetObject("BN_NotAus.ImageIndex"), Integer)
        Me.BN_NotAus.ImeMode = CType(resources.GetObject("BN_NotAus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_NotAus.Location = CType(resources.GetObject("BN_NotAus.Location"), System.Drawing.Point)
        Me.BN_NotAus.Name = "BN_NotAus"
        Me.BN_NotAus.RightToLeft = CType(resources.GetObject("BN_NotAus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_NotAus.Size = CType(resources.GetObject("BN_NotAus.Size"), System.Drawing.Size)
        Me.BN_NotAus.TabIndex = CType(resources.GetObject("BN_NotAus.TabIndex"), Integer)
        Me.BN_NotAus.Text = resources.GetString("BN_NotAus.Text")
        Me.BN_NotAus.TextAlign = CType(resources.GetObject("BN_NotAus.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.BN_NotAus, resources.GetString("BN_NotAus.ToolTip"))
        Me.BN_NotAus.Visible = CType(resources.GetObject("BN_NotAus.Visible"), Boolean)
        '
        'BN_Reset
        '
        Me.BN_Reset.AccessibleDescription = CType(resources.GetObject("BN_Reset.AccessibleDescription"), String)
        Me.BN_Reset.AccessibleName = CType(resources.GetObject("BN_Reset.AccessibleName"), String)
        Me.BN_Reset.Anchor = CType(resources.GetObject("BN_Reset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Reset.BackgroundImage = CType(resources.GetObject("BN_Reset.BackgroundImage"), System.Drawing.Image)
        Me.BN_Reset.Dock = CType(resources.GetObject("BN_Reset.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Reset.Enabled = CType(resources.GetObject("BN_Reset.Enabled"), Boolean)
        Me.BN_Reset.FlatStyle = CType(resources.GetObject("BN_Reset.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Reset.Font = CType(resources.GetObject("BN_Reset.Font"), System.Drawing.Font)
        Me.BN_Reset.Image = CType(resources.GetObject("BN_Reset.Image"), System.Drawing.Image)
        Me.BN_Reset.ImageAlign = CType(resources.GetObject("BN_Reset.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Reset.ImageIndex = CType(resources.GetObject("BN_Reset.ImageIndex"), Integer)
        Me.BN_Reset.ImeMode = CType(resources.GetObject("BN_Reset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Reset.Location = CType(resources.GetObject("BN_Reset.Location"), System.Drawing.Point)
        Me.BN_Reset.Name = "BN_Reset"
        Me.BN_Reset.RightToLeft = CType(resources.GetObject("BN_Reset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Reset.Size = CType(resources.GetObject("BN_Reset.Size"), System.Drawing.Size)
        Me.BN_Reset.TabIndex = CType(resources.GetObject("BN_Reset.TabIndex"), Integer)
        Me.BN_Reset.Text = resources.GetString("BN_Reset.Text")
        Me.BN_Reset.TextAlign = CType(resources.GetObject("BN_Reset.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.BN_Reset, resources.GetString("BN_Reset.ToolTip"))
        Me.BN_Reset.Visible = CType(resources.GetObject("BN_Reset.Visible"), Boolean)
        '
        'CB_Start
        '
        Me.CB_Start.AccessibleDescription = CType(resources.GetObject("CB_Start.AccessibleDescription"), String)
        Me.CB_Start.AccessibleName = CType(resources.GetObject("CB_Start.AccessibleName"), String)
        Me.CB_Start.Anchor = CType(resources.GetObject("CB_Start.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Start.Appearance = CType(resources.GetObject("CB_Start.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Start.BackgroundImage = CType(resources.GetObject("CB_Start.BackgroundImage"), System.Drawing.Image)
        Me.CB_Start.CheckAlign = CType(resources.GetObject("CB_Start.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Start.Dock = CType(resources.GetObject("CB_Start.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Start.Enabled = CType(resources.GetObject("CB_Start.Enabled"), Boolean)
        Me.CB_Start.FlatStyle = CType(resources.GetObject("CB_Start.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Start.Font = CType(resources.GetObject("CB_Start.Font"), System.Drawing.Font)
        Me.CB_Start.Image = CType(resources.GetObject("CB_Start.Image"), System.Drawing.Image)
        Me.CB_Start.ImageAlign = CType(resources.GetObject("CB_Start.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Start.ImageIndex = CType(resources.GetObject("CB_Start.ImageIndex"), Integer)
        Me.CB_Start.ImeMode = CType(resources.GetObject("CB_Start.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Start.Location = CType(resources.GetObject("CB_Start.Location"), System.Drawing.Point)
        Me.CB_Start.Name = "CB_Start"
        Me.CB_Start.RightToLeft = CType(resources.GetObject("CB_Start.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Start.Size = CType(resources.GetObject("CB_Start.Size"), System.Drawing.Size)
        Me.CB_Start.TabIndex = CType(resources.GetObject("CB_Start.TabIndex"), Integer)
        Me.CB_Start.Text = resources.GetString("CB_Start.Text")
        Me.CB_Start.TextAlign = CType(resources.GetObject("CB_Start.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.CB_Start, resources.GetString("CB_Start.ToolTip"))
        Me.CB_Start.Visible = CType(resources.GetObject("CB_Start.Visible"), Boolean)
        '
        'CB_Freigabe
        '
        Me.CB_Freigabe.AccessibleDescription = CType(resources.GetObject("CB_Freigabe.AccessibleDescription"), String)
        Me.CB_Freigabe.AccessibleName = CType(resources.GetObject("CB_Freigabe.AccessibleName"), String)
        Me.CB_Freigabe.Anchor = CType(resources.GetObject("CB_Freigabe.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Freigabe.Appearance = CType(resources.GetObject("CB_Freigabe.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Freigabe.BackgroundImage = CType(resources.GetObject("CB_Freigabe.BackgroundImage"), System.Drawing.Image)
        Me.CB_Freigabe.CheckAlign = CType(resources.GetObject("CB_Freigabe.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Freigabe.Dock = CType(resources.GetObject("CB_Freigabe.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Freigabe.Enabled = CType(resources.GetObject("CB_Freigabe.Enabled"), Boolean)
        Me.CB_Freigabe.FlatStyle = CType(resources.GetObject("CB_Freigabe.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Freigabe.Font = CType(resources.GetObject("CB_Freigabe.Font"), System.Drawing.Font)
        Me.CB_Freigabe.Image = CType(resources.GetObject("CB_Freigabe.Image"), System.Drawing.Image)
        Me.CB_Freigabe.ImageAlign = CType(resources.GetObject("CB_Freigabe.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Freigabe.ImageIndex = CType(resources.GetObject("CB_Freigabe.ImageIndex"), Integer)
        Me.CB_Freigabe.ImeMode = CType(resources.GetObject("CB_Freigabe.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Freigabe.Location = CType(resources.GetObject("CB_Freigabe.Location"), System.Drawing.Point)
        Me.CB_Freigabe.Name = "CB_Freigabe"
        Me.CB_Freigabe.RightToLeft = CType(resources.GetObject("CB_Freigabe.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Freigabe.Size = CType(resources.GetObject("CB_Freigabe.Size"), System.Drawing.Size)
        Me.CB_Freigabe.TabIndex = CType(resources.GetObject("CB_Freigabe.TabIndex"), Integer)
        Me.CB_Freigabe.Text = resources.GetString("CB_Freigabe.Text")
        Me.CB_Freigabe.TextAlign = CType(resources.GetObject("CB_Freigabe.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.CB_Freigabe, resources.GetString("CB_Freigabe.ToolTip"))
        Me.CB_Freigabe.Visible = CType(resources.GetObject("CB_Freigabe.Visible"), Boolean)
        '
        'BN_DeleteError
        '
        Me.BN_DeleteError.AccessibleDescription = CType(resources.GetObject("BN_DeleteError.AccessibleDescription"), String)
        Me.BN_DeleteError.AccessibleName = CType(resources.GetObject("BN_DeleteError.AccessibleName"), String)
        Me.BN_DeleteError.Anchor = CType(resources.GetObject("BN_DeleteError.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_DeleteError.BackgroundImage = CType(resources.GetObject("BN_DeleteError.BackgroundImage"), System.Drawing.Image)
        Me.BN_DeleteError.Dock = CType(resources.GetObject("BN_DeleteError.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_DeleteError.Enabled = CType(resources.GetObject("BN_DeleteError.Enabled"), Boolean)
        Me.BN_DeleteError.FlatStyle = CType(resources.GetObject("BN_DeleteError.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_DeleteError.Font = CType(resources.GetObject("BN_DeleteError.Font"), System.Drawing.Font)
        Me.BN_DeleteError.Image = CType(resources.GetObject("BN_DeleteError.Image"), System.Drawing.Image)
        Me.BN_DeleteError.ImageAlign = CType(resources.GetObject("BN_DeleteError.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_DeleteError.ImageIndex = CType(resources.GetObject("BN_DeleteError.ImageIndex"), Integer)
        Me.BN_DeleteError.ImeMode = CType(resources.GetObject("BN_DeleteError.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_DeleteError.Location = CType(resources.GetObject("BN_DeleteError.Location"), System.Drawing.Point)
        Me.BN_DeleteError.Name = "BN_DeleteError"
        Me.BN_DeleteError.RightToLeft = CType(resources.GetObject("BN_DeleteError.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_DeleteError.Size = CType(resources.GetObject("BN_DeleteError.Size"), System.Drawing.Size)
        Me.BN_DeleteError.TabIndex = CType(resources.GetObject("BN_DeleteError.TabIndex"), Integer)
        Me.BN_DeleteError.Text = resources.GetString("BN_DeleteError.Text")
        Me.BN_DeleteError.TextAlign = CType(resources.GetObject("BN_DeleteError.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.BN_DeleteError, resources.GetString("BN_DeleteError.ToolTip"))
        Me.BN_DeleteError.Visible = CType(resources.GetObject("BN_DeleteError.Visible"), Boolean)
        '
        'SBP_NET
        '
        Me.SBP_NET.AccessibleDescription = CType(resources.GetObject("SBP_NET.AccessibleDescription"), String)
        Me.SBP_NET.AccessibleName = CType(resources.GetObject("SBP_NET.AccessibleName"), String)
        Me.SBP_NET.Anchor = CType(resources.GetObject("SBP_NET.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_NET.AutoSize = CType(resources.GetObject("SBP_NET.AutoSize"), Boolean)
        Me.SBP_NET.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_NET.Dock = CType(resources.GetObject("SBP_NET.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_NET.Enabled = CType(resources.GetObject("SBP_NET.Enabled"), Boolean)
        Me.SBP_NET.Font = CType(resources.GetObject("SBP_NET.Font"), System.Drawing.Font)
        Me.SBP_NET.Image = CType(resources.GetObject("SBP_NET.Image"), System.Drawing.Image)
        Me.SBP_NET.ImageAlign = CType(resources.GetObject("SBP_NET.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_NET.ImageIndex = CType(resources.GetObject("SBP_NET.ImageIndex"), Integer)
        Me.SBP_NET.ImeMode = CType(resources.GetObject("SBP_NET.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_NET.Location = CType(resources.GetObject("SBP_NET.Location"), System.Drawing.Point)
        Me.SBP_NET.Name = "SBP_NET"
        Me.SBP_NET.RightToLeft = CType(resources.GetObject("SBP_NET.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_NET.Size = CType(resources.GetObject("SBP_NET.Size"), System.Drawing.Size)
        Me.SBP_NET.TabIndex = CType(resources.GetObject("SBP_NET.TabIndex"), Integer)
        Me.SBP_NET.Text = resources.GetString("SBP_NET.Text")
        Me.SBP_NET.TextAlign = CType(resources.GetObject("SBP_NET.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_NET, resources.GetString("SBP_NET.ToolTip"))
        Me.SBP_NET.Visible = CType(resources.GetObject("SBP_NET.Visible"), Boolean)
        '
        'SBP_Adresse
        '
        Me.SBP_Adresse.AccessibleDescription = CType(resources.GetObject("SBP_Adresse.AccessibleDescription"), String)
        Me.SBP_Adresse.AccessibleName = CType(resources.GetObject("SBP_Adresse.AccessibleName"), String)
        Me.SBP_Adresse.Anchor = CType(resources.GetObject("SBP_Adresse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_Adresse.AutoSize = CType(resources.GetObject("SBP_Adresse.AutoSize"), Boolean)
        Me.SBP_Adresse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_Adresse.Dock = CType(resources.GetObject("SBP_Adresse.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_Adresse.Enabled = CType(resources.GetObject("SBP_Adresse.Enabled"), Boolean)
        Me.SBP_Adresse.Font = CType(resources.GetObject("SBP_Adresse.Font"), System.Drawing.Font)
        Me.SBP_Adresse.Image = CType(resources.GetObject("SBP_Adresse.Image"), System.Drawing.Image)
        Me.SBP_Adresse.ImageAlign = CType(resources.GetObject("SBP_Adresse.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_Adresse.ImageIndex = CType(resources.GetObject("SBP_Adresse.ImageIndex"), Integer)
        Me.SBP_Adresse.ImeMode = CType(resources.GetObject("SBP_Adresse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_Adresse.Location = CType(resources.GetObject("SBP_Adresse.Location"), System.Drawing.Point)
        Me.SBP_Adresse.Name = "SBP_Adresse"
        Me.SBP_Adresse.RightToLeft = CType(resources.GetObject("SBP_Adresse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_Adresse.Size = CType(resources.GetObject("SBP_Adresse.Size"), System.Drawing.Size)
        Me.SBP_Adresse.TabIndex = CType(resources.GetObject("SBP_Adresse.TabIndex"), Integer)
        Me.SBP_Adresse.Text = resources.GetString("SBP_Adresse.Text")
        Me.SBP_Adresse.TextAlign = CType(resources.GetObject("SBP_Adresse.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_Adresse, resources.GetString("SBP_Adresse.ToolTip"))
        Me.SBP_Adresse.Visible = CType(resources.GetObject("SBP_Adresse.Visible"), Boolean)
        '
        'SBP_Reset
        '
        Me.SBP_Reset.AccessibleDescription = CType(resources.GetObject("SBP_Reset.AccessibleDescription"), String)
        Me.SBP_Reset.AccessibleName = CType(resources.GetObject("SBP_Reset.AccessibleName"), String)
        Me.SBP_Reset.Anchor = CType(resources.GetObject("SBP_Reset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_Reset.AutoSize = CType(resources.GetObject("SBP_Reset.AutoSize"), Boolean)
        Me.SBP_Reset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_Reset.Dock = CType(resources.GetObject("SBP_Reset.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_Reset.Enabled = CType(resources.GetObject("SBP_Reset.Enabled"), Boolean)
        Me.SBP_Reset.Font = CType(resources.GetObject("SBP_Reset.Font"), System.Drawing.Font)
        Me.SBP_Reset.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_Reset.Image = CType(resources.GetObject("SBP_Reset.Image"), System.Drawing.Image)
        Me.SBP_Reset.ImageAlign = CType(resources.GetObject("SBP_Reset.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_Reset.ImageIndex = CType(resources.GetObject("SBP_Reset.ImageIndex"), Integer)
        Me.SBP_Reset.ImeMode = CType(resources.GetObject("SBP_Reset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_Reset.Location = CType(resources.GetObject("SBP_Reset.Location"), System.Drawing.Point)
        Me.SBP_Reset.Name = "SBP_Reset"
        Me.SBP_Reset.RightToLeft = CType(resources.GetObject("SBP_Reset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_Reset.Size = CType(resources.GetObject("SBP_Reset.Size"), System.Drawing.Size)
        Me.SBP_Reset.TabIndex = CType(resources.GetObject("SBP_Reset.TabIndex"), Integer)
        Me.SBP_Reset.Text = resources.GetString("SBP_Reset.Text")
        Me.SBP_Reset.TextAlign = CType(resources.GetObject("SBP_Reset.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_Reset, resources.GetString("SBP_Reset.ToolTip"))
        Me.SBP_Reset.Visible = CType(resources.GetObject("SBP_Reset.Visible"), Boolean)
        '
        'SBP_Type
        '
        Me.SBP_Type.AccessibleDescription = CType(resources.GetObject("SBP_Type.AccessibleDescription"), String)
        Me.SBP_Type.AccessibleName = CType(resources.GetObject("SBP_Type.AccessibleName"), String)
        Me.SBP_Type.Anchor = CType(resources.GetObject("SBP_Type.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_Type.AutoSize = CType(resources.GetObject("SBP_Type.AutoSize"), Boolean)
        Me.SBP_Type.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_Type.Dock = CType(resources.GetObject("SBP_Type.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_Type.Enabled = CType(resources.GetObject("SBP_Type.Enabled"), Boolean)
        Me.SBP_Type.Font = CType(resources.GetObject("SBP_Type.Font"), System.Drawing.Font)
        Me.SBP_Type.Image = CType(resources.GetObject("SBP_Type.Image"), System.Drawing.Image)
        Me.SBP_Type.ImageAlign = CType(resources.GetObject("SBP_Type.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_Type.ImageIndex = CType(resources.GetObject("SBP_Type.ImageIndex"), Integer)
        Me.SBP_Type.ImeMode = CType(resources.GetObject("SBP_Type.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_Type.Location = CType(resources.GetObject("SBP_Type.Location"), System.Drawing.Point)
        Me.SBP_Type.Name = "SBP_Type"
        Me.SBP_Type.RightToLeft = CType(resources.GetObject("SBP_Type.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_Type.Size = CType(resources.GetObject("SBP_Type.Size"), System.Drawing.Size)
        Me.SBP_Type.TabIndex = CType(resources.GetObject("SBP_Type.TabIndex"), Integer)
        Me.SBP_Type.Text = resources.GetString("SBP_Type.Text")
        Me.SBP_Type.TextAlign = CType(resources.GetObject("SBP_Type.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_Type, resources.GetString("SBP_Type.ToolTip"))
        Me.SBP_Type.Visible = CType(resources.GetObject("SBP_Type.Visible"), Boolean)
        '
        'SBP_Error
        '
        Me.SBP_Error.AccessibleDescription = CType(resources.GetObject("SBP_Error.AccessibleDescription"), String)
        Me.SBP_Error.AccessibleName = CType(resources.GetObject("SBP_Error.AccessibleName"), String)
        Me.SBP_Error.Anchor = CType(resources.GetObject("SBP_Error.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_Error.AutoSize = CType(resources.GetObject("SBP_Error.AutoSize"), Boolean)
        Me.SBP_Error.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_Error.Dock = CType(resources.GetObject("SBP_Error.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_Error.Enabled = CType(resources.GetObject("SBP_Error.Enabled"), Boolean)
        Me.SBP_Error.Font = CType(resources.GetObject("SBP_Error.Font"), System.Drawing.Font)
        Me.SBP_Error.ForeColor = System.Drawing.Color.Red
        Me.SBP_Error.Image = CType(resources.GetObject("SBP_Error.Image"), System.Drawing.Image)
        Me.SBP_Error.ImageAlign = CType(resources.GetObject("SBP_Error.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_Error.ImageIndex = CType(resources.GetObject("SBP_Error.ImageIndex"), Integer)
        Me.SBP_Error.ImeMode = CType(resources.GetObject("SBP_Error.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_Error.Location = CType(resources.GetObject("SBP_Error.Location"), System.Drawing.Point)
        Me.SBP_Error.Name = "SBP_Error"
        Me.SBP_Error.RightToLeft = CType(resources.GetObject("SBP_Error.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_Error.Size = CType(resources.GetObject("SBP_Error.Size"), System.Drawing.Size)
        Me.SBP_Error.TabIndex = CType(resources.GetObject("SBP_Error.TabIndex"), Integer)
        Me.SBP_Error.Text = resources.GetString("SBP_Error.Text")
        Me.SBP_Error.TextAlign = CType(resources.GetObject("SBP_Error.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_Error, resources.GetString("SBP_Error.ToolTip"))
        Me.SBP_Error.Visible = CType(resources.GetObject("SBP_Error.Visible"), Boolean)
        '
        'SBP_Warning
        '
        Me.SBP_Warning.AccessibleDescription = CType(resources.GetObject("SBP_Warning.AccessibleDescription"), String)
        Me.SBP_Warning.AccessibleName = CType(resources.GetObject("SBP_Warning.AccessibleName"), String)
        Me.SBP_Warning.Anchor = CType(resources.GetObject("SBP_Warning.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_Warning.AutoSize = CType(resources.GetObject("SBP_Warning.AutoSize"), Boolean)
        Me.SBP_Warning.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_Warning.Dock = CType(resources.GetObject("SBP_Warning.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_Warning.Enabled = CType(resources.GetObject("SBP_Warning.Enabled"), Boolean)
        Me.SBP_Warning.Font = CType(resources.GetObject("SBP_Warning.Font"), System.Drawing.Font)
        Me.SBP_Warning.Image = CType(resources.GetObject("SBP_Warning.Image"), System.Drawing.Image)
        Me.SBP_Warning.ImageAlign = CType(resources.GetObject("SBP_Warning.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_Warning.ImageIndex = CType(resources.GetObject("SBP_Warning.ImageIndex"), Integer)
        Me.SBP_Warning.ImeMode = CType(resources.GetObject("SBP_Warning.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_Warning.Location = CType(resources.GetObject("SBP_Warning.Location"), System.Drawing.Point)
        Me.SBP_Warning.Name = "SBP_Warning"
        Me.SBP_Warning.RightToLeft = CType(resources.GetObject("SBP_Warning.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_Warning.Size = CType(resources.GetObject("SBP_Warning.Size"), System.Drawing.Size)
        Me.SBP_Warning.TabIndex = CType(resources.GetObject("SBP_Warning.TabIndex"), Integer)
        Me.SBP_Warning.Text = resources.GetString("SBP_Warning.Text")
        Me.SBP_Warning.TextAlign = CType(resources.GetObject("SBP_Warning.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_Warning, resources.GetString("SBP_Warning.ToolTip"))
        Me.SBP_Warning.Visible = CType(resources.GetObject("SBP_Warning.Visible"), Boolean)
        '
        'SBP_NDSt7
        '
        Me.SBP_NDSt7.AccessibleDescription = CType(resources.GetObject("SBP_NDSt7.AccessibleDescription"), String)
        Me.SBP_NDSt7.AccessibleName = CType(resources.GetObject("SBP_NDSt7.AccessibleName"), String)
        Me.SBP_NDSt7.Anchor = CType(resources.GetObject("SBP_NDSt7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_NDSt7.AutoSize = CType(resources.GetObject("SBP_NDSt7.AutoSize"), Boolean)
        Me.SBP_NDSt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_NDSt7.Dock = CType(resources.GetObject("SBP_NDSt7.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_NDSt7.Enabled = CType(resources.GetObject("SBP_NDSt7.Enabled"), Boolean)
        Me.SBP_NDSt7.Font = CType(resources.GetObject("SBP_NDSt7.Font"), System.Drawing.Font)
        Me.SBP_NDSt7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt7.Image = CType(resources.GetObject("SBP_NDSt7.Image"), System.Drawing.Image)
        Me.SBP_NDSt7.ImageAlign = CType(resources.GetObject("SBP_NDSt7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_NDSt7.ImageIndex = CType(resources.GetObject("SBP_NDSt7.ImageIndex"), Integer)
        Me.SBP_NDSt7.ImeMode = CType(resources.GetObject("SBP_NDSt7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_NDSt7.Location = CType(resources.GetObject("SBP_NDSt7.Location"), System.Drawing.Point)
        Me.SBP_NDSt7.Name = "SBP_NDSt7"
        Me.SBP_NDSt7.RightToLeft = CType(resources.GetObject("SBP_NDSt7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_NDSt7.Size = CType(resources.GetObject("SBP_NDSt7.Size"), System.Drawing.Size)
        Me.SBP_NDSt7.TabIndex = CType(resources.GetObject("SBP_NDSt7.TabIndex"), Integer)
        Me.SBP_NDSt7.Text = resources.GetString("SBP_NDSt7.Text")
        Me.SBP_NDSt7.TextAlign = CType(resources.GetObject("SBP_NDSt7.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_NDSt7, resources.GetString("SBP_NDSt7.ToolTip"))
        Me.SBP_NDSt7.Visible = CType(resources.GetObject("SBP_NDSt7.Visible"), Boolean)
        '
        'SBP_NDSt6
        '
        Me.SBP_NDSt6.AccessibleDescription = CType(resources.GetObject("SBP_NDSt6.AccessibleDescription"), String)
        Me.SBP_NDSt6.AccessibleName = CType(resources.GetObject("SBP_NDSt6.AccessibleName"), String)
        Me.SBP_NDSt6.Anchor = CType(resources.GetObject("SBP_NDSt6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_NDSt6.AutoSize = CType(resources.GetObject("SBP_NDSt6.AutoSize"), Boolean)
        Me.SBP_NDSt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_NDSt6.Dock = CType(resources.GetObject("SBP_NDSt6.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_NDSt6.Enabled = CType(resources.GetObject("SBP_NDSt6.Enabled"), Boolean)
        Me.SBP_NDSt6.Font = CType(resources.GetObject("SBP_NDSt6.Font"), System.Drawing.Font)
        Me.SBP_NDSt6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt6.Image = CType(resources.GetObject("SBP_NDSt6.Image"), System.Drawing.Image)
        Me.SBP_NDSt6.ImageAlign = CType(resources.GetObject("SBP_NDSt6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_NDSt6.ImageIndex = CType(resources.GetObject("SBP_NDSt6.ImageIndex"), Integer)
        Me.SBP_NDSt6.ImeMode = CType(resources.GetObject("SBP_NDSt6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_NDSt6.Location = CType(resources.GetObject("SBP_NDSt6.Location"), System.Drawing.Point)
        Me.SBP_NDSt6.Name = "SBP_NDSt6"
        Me.SBP_NDSt6.RightToLeft = CType(resources.GetObject("SBP_NDSt6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_NDSt6.Size = CType(resources.GetObject("SBP_NDSt6.Size"), System.Drawing.Size)
        Me.SBP_NDSt6.TabIndex = CType(resources.GetObject("SBP_NDSt6.TabIndex"), Integer)
        Me.SBP_NDSt6.Text = resources.GetString("SBP_NDSt6.Text")
        Me.SBP_NDSt6.TextAlign = CType(resources.GetObject("SBP_NDSt6.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_NDSt6, resources.GetString("SBP_NDSt6.ToolTip"))
        Me.SBP_NDSt6.Visible = CType(resources.GetObject("SBP_NDSt6.Visible"), Boolean)
        '
        'SBP_NDSt5
        '
        Me.SBP_NDSt5.AccessibleDescription = CType(resources.GetObject("SBP_NDSt5.AccessibleDescription"), String)
        Me.SBP_NDSt5.AccessibleName = CType(resources.GetObject("SBP_NDSt5.AccessibleName"), String)
        Me.SBP_NDSt5.Anchor = CType(resources.GetObject("SBP_NDSt5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_NDSt5.AutoSize = CType(resources.GetObject("SBP_NDSt5.AutoSize"), Boolean)
        Me.SBP_NDSt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_NDSt5.Dock = CType(resources.GetObject("SBP_NDSt5.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_NDSt5.Enabled = CType(resources.GetObject("SBP_NDSt5.Enabled"), Boolean)
        Me.SBP_NDSt5.Font = CType(resources.GetObject("SBP_NDSt5.Font"), System.Drawing.Font)
        Me.SBP_NDSt5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt5.Image = CType(resources.GetObject("SBP_NDSt5.Image"), System.Drawing.Image)
        Me.SBP_NDSt5.ImageAlign = CType(resources.GetObject("SBP_NDSt5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_NDSt5.ImageIndex = CType(resources.GetObject("SBP_NDSt5.ImageIndex"), Integer)
        Me.SBP_NDSt5.ImeMode = CType(resources.GetObject("SBP_NDSt5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_NDSt5.Location = CType(resources.GetObject("SBP_NDSt5.Location"), System.Drawing.Point)
        Me.SBP_NDSt5.Name = "SBP_NDSt5"
        Me.SBP_NDSt5.RightToLeft = CType(resources.GetObject("SBP_NDSt5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_NDSt5.Size = CType(resources.GetObject("SBP_NDSt5.Size"), System.Drawing.Size)
        Me.SBP_NDSt5.TabIndex = CType(resources.GetObject("SBP_NDSt5.TabIndex"), Integer)
        Me.SBP_NDSt5.Text = resources.GetString("SBP_NDSt5.Text")
        Me.SBP_NDSt5.TextAlign = CType(resources.GetObject("SBP_NDSt5.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_NDSt5, resources.GetString("SBP_NDSt5.ToolTip"))
        Me.SBP_NDSt5.Visible = CType(resources.GetObject("SBP_NDSt5.Visible"), Boolean)
        '
        'SBP_NDSt4
        '
        Me.SBP_NDSt4.AccessibleDescription = CType(resources.GetObject("SBP_NDSt4.AccessibleDescription"), String)
        Me.SBP_NDSt4.AccessibleName = CType(resources.GetObject("SBP_NDSt4.AccessibleName"), String)
        Me.SBP_NDSt4.Anchor = CType(resources.GetObject("SBP_NDSt4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_NDSt4.AutoSize = CType(resources.GetObject("SBP_NDSt4.AutoSize"), Boolean)
        Me.SBP_NDSt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_NDSt4.Dock = CType(resources.GetObject("SBP_NDSt4.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_NDSt4.Enabled = CType(resources.GetObject("SBP_NDSt4.Enabled"), Boolean)
        Me.SBP_NDSt4.Font = CType(resources.GetObject("SBP_NDSt4.Font"), System.Drawing.Font)
        Me.SBP_NDSt4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt4.Image = CType(resources.GetObject("SBP_NDSt4.Image"), System.Drawing.Image)
        Me.SBP_NDSt4.ImageAlign = CType(resources.GetObject("SBP_NDSt4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_NDSt4.ImageIndex = CType(resources.GetObject("SBP_NDSt4.ImageIndex"), Integer)
        Me.SBP_NDSt4.ImeMode = CType(resources.GetObject("SBP_NDSt4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_NDSt4.Location = CType(resources.GetObject("SBP_NDSt4.Location"), System.Drawing.Point)
        Me.SBP_NDSt4.Name = "SBP_NDSt4"
        Me.SBP_NDSt4.RightToLeft = CType(resources.GetObject("SBP_NDSt4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_NDSt4.Size = CType(resources.GetObject("SBP_NDSt4.Size"), System.Drawing.Size)
        Me.SBP_NDSt4.TabIndex = CType(resources.GetObject("SBP_NDSt4.TabIndex"), Integer)
        Me.SBP_NDSt4.Text = resources.GetString("SBP_NDSt4.Text")
        Me.SBP_NDSt4.TextAlign = CType(resources.GetObject("SBP_NDSt4.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_NDSt4, resources.GetString("SBP_NDSt4.ToolTip"))
        Me.SBP_NDSt4.Visible = CType(resources.GetObject("SBP_NDSt4.Visible"), Boolean)
        '
        'SBP_NDSt3
        '
        Me.SBP_NDSt3.AccessibleDescription = CType(resources.GetObject("SBP_NDSt3.AccessibleDescription"), String)
        Me.SBP_NDSt3.AccessibleName = CType(resources.GetObject("SBP_NDSt3.AccessibleName"), String)
        Me.SBP_NDSt3.Anchor = CType(resources.GetObject("SBP_NDSt3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_NDSt3.AutoSize = CType(resources.GetObject("SBP_NDSt3.AutoSize"), Boolean)
        Me.SBP_NDSt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_NDSt3.Dock = CType(resources.GetObject("SBP_NDSt3.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_NDSt3.Enabled = CType(resources.GetObject("SBP_NDSt3.Enabled"), Boolean)
        Me.SBP_NDSt3.Font = CType(resources.GetObject("SBP_NDSt3.Font"), System.Drawing.Font)
        Me.SBP_NDSt3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt3.Image = CType(resources.GetObject("SBP_NDSt3.Image"), System.Drawing.Image)
        Me.SBP_NDSt3.ImageAlign = CType(resources.GetObject("SBP_NDSt3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_NDSt3.ImageIndex = CType(resources.GetObject("SBP_NDSt3.ImageIndex"), Integer)
        Me.SBP_NDSt3.ImeMode = CType(resources.GetObject("SBP_NDSt3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_NDSt3.Location = CType(resources.GetObject("SBP_NDSt3.Location"), System.Drawing.Point)
        Me.SBP_NDSt3.Name = "SBP_NDSt3"
        Me.SBP_NDSt3.RightToLeft = CType(resources.GetObject("SBP_NDSt3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_NDSt3.Size = CType(resources.GetObject("SBP_NDSt3.Size"), System.Drawing.Size)
        Me.SBP_NDSt3.TabIndex = CType(resources.GetObject("SBP_NDSt3.TabIndex"), Integer)
        Me.SBP_NDSt3.Text = resources.GetString("SBP_NDSt3.Text")
        Me.SBP_NDSt3.TextAlign = CType(resources.GetObject("SBP_NDSt3.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_NDSt3, resources.GetString("SBP_NDSt3.ToolTip"))
        Me.SBP_NDSt3.Visible = CType(resources.GetObject("SBP_NDSt3.Visible"), Boolean)
        '
        'SBP_NDSt2
        '
        Me.SBP_NDSt2.AccessibleDescription = CType(resources.GetObject("SBP_NDSt2.AccessibleDescription"), String)
        Me.SBP_NDSt2.AccessibleName = CType(resources.GetObject("SBP_NDSt2.AccessibleName"), String)
        Me.SBP_NDSt2.Anchor = CType(resources.GetObject("SBP_NDSt2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_NDSt2.AutoSize = CType(resources.GetObject("SBP_NDSt2.AutoSize"), Boolean)
        Me.SBP_NDSt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_NDSt2.Dock = CType(resources.GetObject("SBP_NDSt2.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_NDSt2.Enabled = CType(resources.GetObject("SBP_NDSt2.Enabled"), Boolean)
        Me.SBP_NDSt2.Font = CType(resources.GetObject("SBP_NDSt2.Font"), System.Drawing.Font)
        Me.SBP_NDSt2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt2.Image = CType(resources.GetObject("SBP_NDSt2.Image"), System.Drawing.Image)
        Me.SBP_NDSt2.ImageAlign = CType(resources.GetObject("SBP_NDSt2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_NDSt2.ImageIndex = CType(resources.GetObject("SBP_NDSt2.ImageIndex"), Integer)
        Me.SBP_NDSt2.ImeMode = CType(resources.GetObject("SBP_NDSt2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_NDSt2.Location = CType(resources.GetObject("SBP_NDSt2.Location"), System.Drawing.Point)
        Me.SBP_NDSt2.Name = "SBP_NDSt2"
        Me.SBP_NDSt2.RightToLeft = CType(resources.GetObject("SBP_NDSt2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_NDSt2.Size = CType(resources.GetObject("SBP_NDSt2.Size"), System.Drawing.Size)
        Me.SBP_NDSt2.TabIndex = CType(resources.GetObject("SBP_NDSt2.TabIndex"), Integer)
        Me.SBP_NDSt2.Text = resources.GetString("SBP_NDSt2.Text")
        Me.SBP_NDSt2.TextAlign = CType(resources.GetObject("SBP_NDSt2.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_NDSt2, resources.GetString("SBP_NDSt2.ToolTip"))
        Me.SBP_NDSt2.Visible = CType(resources.GetObject("SBP_NDSt2.Visible"), Boolean)
        '
        'SBP_NDSt1
        '
        Me.SBP_NDSt1.AccessibleDescription = CType(resources.GetObject("SBP_NDSt1.AccessibleDescription"), String)
        Me.SBP_NDSt1.AccessibleName = CType(resources.GetObject("SBP_NDSt1.AccessibleName"), String)
        Me.SBP_NDSt1.Anchor = CType(resources.GetObject("SBP_NDSt1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_NDSt1.AutoSize = CType(resources.GetObject("SBP_NDSt1.AutoSize"), Boolean)
        Me.SBP_NDSt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_NDSt1.Dock = CType(resources.GetObject("SBP_NDSt1.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_NDSt1.Enabled = CType(resources.GetObject("SBP_NDSt1.Enabled"), Boolean)
        Me.SBP_NDSt1.Font = CType(resources.GetObject("SBP_NDSt1.Font"), System.Drawing.Font)
        Me.SBP_NDSt1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt1.Image = CType(resources.GetObject("SBP_NDSt1.Image"), System.Drawing.Image)
        Me.SBP_NDSt1.ImageAlign = CType(resources.GetObject("SBP_NDSt1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_NDSt1.ImageIndex = CType(resources.GetObject("SBP_NDSt1.ImageIndex"), Integer)
        Me.SBP_NDSt1.ImeMode = CType(resources.GetObject("SBP_NDSt1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_NDSt1.Location = CType(resources.GetObject("SBP_NDSt1.Location"), System.Drawing.Point)
        Me.SBP_NDSt1.Name = "SBP_NDSt1"
        Me.SBP_NDSt1.RightToLeft = CType(resources.GetObject("SBP_NDSt1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_NDSt1.Size = CType(resources.GetObject("SBP_NDSt1.Size"), System.Drawing.Size)
        Me.SBP_NDSt1.TabIndex = CType(resources.GetObject("SBP_NDSt1.TabIndex"), Integer)
        Me.SBP_NDSt1.Text = resources.GetString("SBP_NDSt1.Text")
        Me.SBP_NDSt1.TextAlign = CType(resources.GetObject("SBP_NDSt1.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_NDSt1, resources.GetString("SBP_NDSt1.ToolTip"))
        Me.SBP_NDSt1.Visible = CType(resources.GetObject("SBP_NDSt1.Visible"), Boolean)
        '
        'SBP_NDSt0
        '
        Me.SBP_NDSt0.AccessibleDescription = CType(resources.GetObject("SBP_NDSt0.AccessibleDescription"), String)
        Me.SBP_NDSt0.AccessibleName = CType(resources.GetObject("SBP_NDSt0.AccessibleName"), String)
        Me.SBP_NDSt0.Anchor = CType(resources.GetObject("SBP_NDSt0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_NDSt0.AutoSize = CType(resources.GetObject("SBP_NDSt0.AutoSize"), Boolean)
        Me.SBP_NDSt0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_NDSt0.Dock = CType(resources.GetObject("SBP_NDSt0.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_NDSt0.Enabled = CType(resources.GetObject("SBP_NDSt0.Enabled"), Boolean)
        Me.SBP_NDSt0.Font = CType(resources.GetObject("SBP_NDSt0.Font"), System.Drawing.Font)
        Me.SBP_NDSt0.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt0.Image = CType(resources.GetObject("SBP_NDSt0.Image"), System.Drawing.Image)
        Me.SBP_NDSt0.ImageAlign = CType(resources.GetObject("SBP_NDSt0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_NDSt0.ImageIndex = CType(resources.GetObject("SBP_NDSt0.ImageIndex"), Integer)
        Me.SBP_NDSt0.ImeMode = CType(resources.GetObject("SBP_NDSt0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_NDSt0.Location = CType(resources.GetObject("SBP_NDSt0.Location"), System.Drawing.Point)
        Me.SBP_NDSt0.Name = "SBP_NDSt0"
        Me.SBP_NDSt0.RightToLeft = CType(resources.GetObject("SBP_NDSt0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_NDSt0.Size = CType(resources.GetObject("SBP_NDSt0.Size"), System.Drawing.Size)
        Me.SBP_NDSt0.TabIndex = CType(resources.GetObject("SBP_NDSt0.TabIndex"), Integer)
        Me.SBP_NDSt0.Text = resources.GetString("SBP_NDSt0.Text")
        Me.SBP_NDSt0.TextAlign = CType(resources.GetObject("SBP_NDSt0.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_NDSt0, resources.GetString("SBP_NDSt0.ToolTip"))
        Me.SBP_NDSt0.Visible = CType(resources.GetObject("SBP_NDSt0.Visible"), Boolean)
        '
        'CB_Scope
        '
        Me.CB_Scope.AccessibleDescription = CType(resources.GetObject("CB_Scope.AccessibleDescription"), String)
        Me.CB_Scope.AccessibleName = CType(resources.GetObject("CB_Scope.AccessibleName"), String)
        Me.CB_Scope.Anchor = CType(resources.GetObject("CB_Scope.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Scope.Appearance = CType(resources.GetObject("CB_Scope.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Scope.BackgroundImage = CType(resources.GetObject("CB_Scope.BackgroundImage"), System.Drawing.Image)
        Me.CB_Scope.CheckAlign = CType(resources.GetObject("CB_Scope.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Scope.Dock = CType(resources.GetObject("CB_Scope.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Scope.Enabled = CType(resources.GetObject("CB_Scope.Enabled"), Boolean)
        Me.CB_Scope.FlatStyle = CType(resources.GetObject("CB_Scope.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Scope.Font = CType(resources.GetObject("CB_Scope.Font"), System.Drawing.Font)
        Me.CB_Scope.Image = CType(resources.GetObject("CB_Scope.Image"), System.Drawing.Image)
        Me.CB_Scope.ImageAlign = CType(resources.GetObject("CB_Scope.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Scope.ImageIndex = CType(resources.GetObject("CB_Scope.ImageIndex"), Integer)
        Me.CB_Scope.ImeMode = CType(resources.GetObject("CB_Scope.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Scope.Location = CType(resources.GetObject("CB_Scope.Location"), System.Drawing.Point)
        Me.CB_Scope.Name = "CB_Scope"
        Me.CB_Scope.RightToLeft = CType(resources.GetObject("CB_Scope.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Scope.Size = CType(resources.GetObject("CB_Scope.Size"), System.Drawing.Size)
        Me.CB_Scope.TabIndex = CType(resources.GetObject("CB_Scope.TabIndex"), Integer)
        Me.CB_Scope.Text = resources.GetString("CB_Scope.Text")
        Me.CB_Scope.TextAlign = CType(resources.GetObject("CB_Scope.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.CB_Scope, resources.GetString("CB_Scope.ToolTip"))
        Me.CB_Scope.Visible = CType(resources.GetObject("CB_Scope.Visible"), Boolean)
        '
        'SBP_TempNd31
        '
        Me.SBP_TempNd31.AccessibleDescription = CType(resources.GetObject("SBP_TempNd31.AccessibleDescription"), String)
        Me.SBP_TempNd31.AccessibleName = CType(resources.GetObject("SBP_TempNd31.AccessibleName"), String)
        Me.SBP_TempNd31.Anchor = CType(resources.GetObject("SBP_TempNd31.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_TempNd31.AutoSize = CType(resources.GetObject("SBP_TempNd31.AutoSize"), Boolean)
        Me.SBP_TempNd31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_TempNd31.Dock = CType(resources.GetObject("SBP_TempNd31.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_TempNd31.Enabled = CType(resources.GetObject("SBP_TempNd31.Enabled"), Boolean)
        Me.SBP_TempNd31.Font = CType(resources.GetObject("SBP_TempNd31.Font"), System.Drawing.Font)
        Me.SBP_TempNd31.Image = CType(resources.GetObject("SBP_TempNd31.Image"), System.Drawing.Image)
        Me.SBP_TempNd31.ImageAlign = CType(resources.GetObject("SBP_TempNd31.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SBP_TempNd31.ImageIndex = CType(resources.GetObject("SBP_TempNd31.ImageIndex"), Integer)
        Me.SBP_TempNd31.ImeMode = CType(resources.GetObject("SBP_TempNd31.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_TempNd31.Location = CType(resources.GetObject("SBP_TempNd31.Location"), System.Drawing.Point)
        Me.SBP_TempNd31.Name = "SBP_TempNd31"
        Me.SBP_TempNd31.RightToLeft = CType(resources.GetObject("SBP_TempNd31.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_TempNd31.Size = CType(resources.GetObject("SBP_TempNd31.Size"), System.Drawing.Size)
        Me.SBP_TempNd31.TabIndex = CType(resources.GetObject("SBP_TempNd31.TabIndex"), Integer)
        Me.SBP_TempNd31.Text = resources.GetString("SBP_TempNd31.Text")
        Me.SBP_TempNd31.TextAlign = CType(resources.GetObject("SBP_TempNd31.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.SBP_TempNd31, resources.GetString("SBP_TempNd31.ToolTip"))
        Me.SBP_TempNd31.Visible = CType(resources.GetObject("SBP_TempNd31.Visible"), Boolean)
        '
        'SBP_Verbindung
        '
        Me.SBP_Verbindung.AccessibleDescription = CType(resources.GetObject("SBP_Verbindung.AccessibleDescription"), String)
        Me.SBP_Verbindung.AccessibleName = CType(resources.GetObject("SBP_Verbindung.AccessibleName"), String)
        Me.SBP_Verbindung.Anchor = CType(resources.GetObject("SBP_Verbindung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SBP_Verbindung.AutoScroll = CType(resources.GetObject("SBP_Verbindung.AutoScroll"), Boolean)
        Me.SBP_Verbindung.AutoScrollMargin = CType(resources.GetObject("SBP_Verbindung.AutoScrollMargin"), System.Drawing.Size)
        Me.SBP_Verbindung.AutoScrollMinSize = CType(resources.GetObject("SBP_Verbindung.AutoScrollMinSize"), System.Drawing.Size)
        Me.SBP_Verbindung.BackgroundImage = CType(resources.GetObject("SBP_Verbindung.BackgroundImage"), System.Drawing.Image)
        Me.SBP_Verbindung.Dock = CType(resources.GetObject("SBP_Verbindung.Dock"), System.Windows.Forms.DockStyle)
        Me.SBP_Verbindung.Enabled = CType(resources.GetObject("SBP_Verbindung.Enabled"), Boolean)
        Me.SBP_Verbindung.Font = CType(resources.GetObject("SBP_Verbindung.Font"), System.Drawing.Font)
        Me.SBP_Verbindung.ImeMode = CType(resources.GetObject("SBP_Verbindung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SBP_Verbindung.Location = CType(resources.GetObject("SBP_Verbindung.Location"), System.Drawing.Point)
        Me.SBP_Verbindung.Name = "SBP_Verbindung"
        Me.SBP_Verbindung.RightToLeft = CType(resources.GetObject("SBP_Verbindung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SBP_Verbindung.Size = CType(resources.GetObject("SBP_Verbindung.Size"), System.Drawing.Size)
        Me.SBP_Verbindung.TabIndex = CType(resources.GetObject("SBP_Verbindung.TabIndex"), Integer)
        Me.TT_Status.SetToolTip(Me.SBP_Verbindung, resources.GetString("SBP_Verbindung.ToolTip"))
        Me.SBP_Verbindung.Visible = CType(resources.GetObject("SBP_Verbindung.Visible"), Boolean)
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
        Me.TT_Status.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'LB_ActSpeed
        '
        Me.LB_ActSpeed.AccessibleDescription = CType(resources.GetObject("LB_ActSpeed.AccessibleDescription"), String)
        Me.LB_ActSpeed.AccessibleName = CType(resources.GetObject("LB_ActSpeed.AccessibleName"), String)
        Me.LB_ActSpeed.Anchor = CType(resources.GetObject("LB_ActSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_ActSpeed.AutoSize = CType(resources.GetObject("LB_ActSpeed.AutoSize"), Boolean)
        Me.LB_ActSpeed.Dock = CType(resources.GetObject("LB_ActSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_ActSpeed.Enabled = CType(resources.GetObject("LB_ActSpeed.Enabled"), Boolean)
        Me.LB_ActSpeed.Font = CType(resources.GetObject("LB_ActSpeed.Font"), System.Drawing.Font)
        Me.LB_ActSpeed.Image = CType(resources.GetObject("LB_ActSpeed.Image"), System.Drawing.Image)
        Me.LB_ActSpeed.ImageAlign = CType(resources.GetObject("LB_ActSpeed.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_ActSpeed.ImageIndex = CType(resources.GetObject("LB_ActSpeed.ImageIndex"), Integer)
        Me.LB_ActSpeed.ImeMode = CType(resources.GetObject("LB_ActSpeed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_ActSpeed.Location = CType(resources.GetObject("LB_ActSpeed.Location"), System.Drawing.Point)
        Me.LB_ActSpeed.Name = "LB_ActSpeed"
        Me.LB_ActSpeed.RightToLeft = CType(resources.GetObject("LB_ActSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_ActSpeed.Size = CType(resources.GetObject("LB_ActSpeed.Size"), System.Drawing.Size)
        Me.LB_ActSpeed.TabIndex = CType(resources.GetObject("LB_ActSpeed.TabIndex"), Integer)
        Me.LB_ActSpeed.Tag = ""
        Me.LB_ActSpeed.Text = resources.GetString("LB_ActSpeed.Text")
        Me.LB_ActSpeed.TextAlign = CType(resources.GetObject("LB_ActSpeed.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.LB_ActSpeed, resources.GetString("LB_ActSpeed.ToolTip"))
        Me.LB_ActSpeed.Visible = CType(resources.GetObject("LB_ActSpeed.Visible"), Boolean)
        '
        'PN_ActSpd
        '
        Me.PN_ActSpd.AccessibleDescription = CType(resources.GetObject("PN_ActSpd.AccessibleDescription"), String)
        Me.PN_ActSpd.AccessibleName = CType(resources.GetObject("PN_ActSpd.AccessibleName"), String)
        Me.PN_ActSpd.Anchor = CType(resources.GetObject("PN_ActSpd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PN_ActSpd.AutoScroll = CType(resources.GetObject("PN_ActSpd.AutoScroll"), Boolean)
        Me.PN_ActSpd.AutoScrollMargin = CType(resources.GetObject("PN_ActSpd.AutoScrollMargin"), System.Drawing.Size)
        Me.PN_ActSpd.AutoScrollMinSize = CType(resources.GetObject("PN_ActSpd.AutoScrollMinSize"), System.Drawing.Size)
        Me.PN_ActSpd.BackgroundImage = CType(resources.GetObject("PN_ActSpd.BackgroundImage"), System.Drawing.Image)
        Me.PN_ActSpd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PN_ActSpd.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_ActSpeed, Me.Label3, Me.Label1})
        Me.PN_ActSpd.Dock = CType(resources.GetObject("PN_ActSpd.Dock"), System.Windows.Forms.DockStyle)
        Me.PN_ActSpd.Enabled = CType(resources.GetObject("PN_ActSpd.Enabled"), Boolean)
        Me.PN_ActSpd.Font = CType(resources.GetObject("PN_ActSpd.Font"), System.Drawing.Font)
        Me.PN_ActSpd.ImeMode = CType(resources.GetObject("PN_ActSpd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PN_ActSpd.Location = CType(resources.GetObject("PN_ActSpd.Location"), System.Drawing.Point)
        Me.PN_ActSpd.Name = "PN_ActSpd"
        Me.PN_ActSpd.RightToLeft = CType(resources.GetObject("PN_ActSpd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PN_ActSpd.Size = CType(resources.GetObject("PN_ActSpd.Size"), System.Drawing.Size)
        Me.PN_ActSpd.TabIndex = CType(resources.GetObject("PN_ActSpd.TabIndex"), Integer)
        Me.PN_ActSpd.Text = resources.GetString("PN_ActSpd.Text")
        Me.TT_Status.SetToolTip(Me.PN_ActSpd, resources.GetString("PN_ActSpd.ToolTip"))
        Me.PN_ActSpd.Visible = CType(resources.GetObject("PN_ActSpd.Visible"), Boolean)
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
        Me.Label1.Tag = ""
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'PN_MSoll
        '
        Me.PN_MSoll.AccessibleDescription = CType(resources.GetObject("PN_MSoll.AccessibleDescription"), String)
        Me.PN_MSoll.AccessibleName = CType(resources.GetObject("PN_MSoll.AccessibleName"), String)
        Me.PN_MSoll.Anchor = CType(resources.GetObject("PN_MSoll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PN_MSoll.AutoScroll = CType(resources.GetObject("PN_MSoll.AutoScroll"), Boolean)
        Me.PN_MSoll.AutoScrollMargin = CType(resources.GetObject("PN_MSoll.AutoScrollMargin"), System.Drawing.Size)
        Me.PN_MSoll.AutoScrollMinSize = CType(resources.GetObject("PN_MSoll.AutoScrollMinSize"), System.Drawing.Size)
        Me.PN_MSoll.BackgroundImage = CType(resources.GetObject("PN_MSoll.BackgroundImage"), System.Drawing.Image)
        Me.PN_MSoll.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PN_MSoll.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_DesTorque, Me.Label6})
        Me.PN_MSoll.Dock = CType(resources.GetObject("PN_MSoll.Dock"), System.Windows.Forms.DockStyle)
        Me.PN_MSoll.Enabled = CType(resources.GetObject("PN_MSoll.Enabled"), Boolean)
        Me.PN_MSoll.Font = CType(resources.GetObject("PN_MSoll.Font"), System.Drawing.Font)
        Me.PN_MSoll.ImeMode = CType(resources.GetObject("PN_MSoll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PN_MSoll.Location = CType(resources.GetObject("PN_MSoll.Location"), System.Drawing.Point)
        Me.PN_MSoll.Name = "PN_MSoll"
        Me.PN_MSoll.RightToLeft = CType(resources.GetObject("PN_MSoll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PN_MSoll.Size = CType(resources.GetObject("PN_MSoll.Size"), System.Drawing.Size)
        Me.PN_MSoll.TabIndex = CType(resources.GetObject("PN_MSoll.TabIndex"), Integer)
        Me.PN_MSoll.Text = resources.GetString("PN_MSoll.Text")
        Me.TT_Status.SetToolTip(Me.PN_MSoll, resources.GetString("PN_MSoll.ToolTip"))
        Me.PN_MSoll.Visible = CType(resources.GetObject("PN_MSoll.Visible"), Boolean)
        '
        'LB_DesTorque
        '
        Me.LB_DesTorque.AccessibleDescription = CType(resources.GetObject("LB_DesTorque.AccessibleDescription"), String)
        Me.LB_DesTorque.AccessibleName = CType(resources.GetObject("LB_DesTorque.AccessibleName"), String)
        Me.LB_DesTorque.Anchor = CType(resources.GetObject("LB_DesTorque.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_DesTorque.AutoSize = CType(resources.GetObject("LB_DesTorque.AutoSize"), Boolean)
        Me.LB_DesTorque.Dock = CType(resources.GetObject("LB_DesTorque.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_DesTorque.Enabled = CType(resources.GetObject("LB_DesTorque.Enabled"), Boolean)
        Me.LB_DesTorque.Font = CType(resources.GetObject("LB_DesTorque.Font"), System.Drawing.Font)
        Me.LB_DesTorque.Image = CType(resources.GetObject("LB_DesTorque.Image"), System.Drawing.Image)
        Me.LB_DesTorque.ImageAlign = CType(resources.GetObject("LB_DesTorque.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_DesTorque.ImageIndex = CType(resources.GetObject("LB_DesTorque.ImageIndex"), Integer)
        Me.LB_DesTorque.ImeMode = CType(resources.GetObject("LB_DesTorque.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_DesTorque.Location = CType(resources.GetObject("LB_DesTorque.Location"), System.Drawing.Point)
        Me.LB_DesTorque.Name = "LB_DesTorque"
        Me.LB_DesTorque.RightToLeft = CType(resources.GetObject("LB_DesTorque.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_DesTorque.Size = CType(resources.GetObject("LB_DesTorque.Size"), System.Drawing.Size)
        Me.LB_DesTorque.TabIndex = CType(resources.GetObject("LB_DesTorque.TabIndex"), Integer)
        Me.LB_DesTorque.Text = resources.GetString("LB_DesTorque.Text")
        Me.LB_DesTorque.TextAlign = CType(resources.GetObject("LB_DesTorque.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.LB_DesTorque, resources.GetString("LB_DesTorque.ToolTip"))
        Me.LB_DesTorque.Visible = CType(resources.GetObject("LB_DesTorque.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = CType(resources.GetObject("Label6.AccessibleDescription"), String)
        Me.Label6.AccessibleName = CType(resources.GetObject("Label6.AccessibleName"), String)
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'PN_ActPos
        '
        Me.PN_ActPos.AccessibleDescription = CType(resources.GetObject("PN_ActPos.AccessibleDescription"), String)
        Me.PN_ActPos.AccessibleName = CType(resources.GetObject("PN_ActPos.AccessibleName"), String)
        Me.PN_ActPos.Anchor = CType(resources.GetObject("PN_ActPos.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PN_ActPos.AutoScroll = CType(resources.GetObject("PN_ActPos.AutoScroll"), Boolean)
        Me.PN_ActPos.AutoScrollMargin = CType(resources.GetObject("PN_ActPos.AutoScrollMargin"), System.Drawing.Size)
        Me.PN_ActPos.AutoScrollMinSize = CType(resources.GetObject("PN_ActPos.AutoScrollMinSize"), System.Drawing.Size)
        Me.PN_ActPos.BackgroundImage = CType(resources.GetObject("PN_ActPos.BackgroundImage"), System.Drawing.Image)
        Me.PN_ActPos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PN_ActPos.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_ActPos, Me.Label13})
        Me.PN_ActPos.Dock = CType(resources.GetObject("PN_ActPos.Dock"), System.Windows.Forms.DockStyle)
        Me.PN_ActPos.Enabled = CType(resources.GetObject("PN_ActPos.Enabled"), Boolean)
        Me.PN_ActPos.Font = CType(resources.GetObject("PN_ActPos.Font"), System.Drawing.Font)
        Me.PN_ActPos.ImeMode = CType(resources.GetObject("PN_ActPos.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PN_ActPos.Location = CType(resources.GetObject("PN_ActPos.Location"), System.Drawing.Point)
        Me.PN_ActPos.Name = "PN_ActPos"
        Me.PN_ActPos.RightToLeft = CType(resources.GetObject("PN_ActPos.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PN_ActPos.Size = CType(resources.GetObject("PN_ActPos.Size"), System.Drawing.Size)
        Me.PN_ActPos.TabIndex = CType(resources.GetObject("PN_ActPos.TabIndex"), Integer)
        Me.PN_ActPos.Text = resources.GetString("PN_ActPos.Text")
        Me.TT_Status.SetToolTip(Me.PN_ActPos, resources.GetString("PN_ActPos.ToolTip"))
        Me.PN_ActPos.Visible = CType(resources.GetObject("PN_ActPos.Visible"), Boolean)
        '
        'LB_ActPos
        '
        Me.LB_ActPos.AccessibleDescription = CType(resources.GetObject("LB_ActPos.AccessibleDescription"), String)
        Me.LB_ActPos.AccessibleName = CType(resources.GetObject("LB_ActPos.AccessibleName"), String)
        Me.LB_ActPos.Anchor = CType(resources.GetObject("LB_ActPos.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_ActPos.AutoSize = CType(resources.GetObject("LB_ActPos.AutoSize"), Boolean)
        Me.LB_ActPos.Dock = CType(resources.GetObject("LB_ActPos.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_ActPos.Enabled = CType(resources.GetObject("LB_ActPos.Enabled"), Boolean)
        Me.LB_ActPos.Font = CType(resources.GetObject("LB_ActPos.Font"), System.Drawing.Font)
        Me.LB_ActPos.Image = CType(resources.GetObject("LB_ActPos.Image"), System.Drawing.Image)
        Me.LB_ActPos.ImageAlign = CType(resources.GetObject("LB_ActPos.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_ActPos.ImageIndex = CType(resources.GetObject("LB_ActPos.ImageIndex"), Integer)
        Me.LB_ActPos.ImeMode = CType(resources.GetObject("LB_ActPos.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_ActPos.Location = CType(resources.GetObject("LB_ActPos.Location"), System.Drawing.Point)
        Me.LB_ActPos.Name = "LB_ActPos"
        Me.LB_ActPos.RightToLeft = CType(resources.GetObject("LB_ActPos.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_ActPos.Size = CType(resources.GetObject("LB_ActPos.Size"), System.Drawing.Size)
        Me.LB_ActPos.TabIndex = CType(resources.GetObject("LB_ActPos.TabIndex"), Integer)
        Me.LB_ActPos.Text = resources.GetString("LB_ActPos.Text")
        Me.LB_ActPos.TextAlign = CType(resources.GetObject("LB_ActPos.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.LB_ActPos, resources.GetString("LB_ActPos.ToolTip"))
        Me.LB_ActPos.Visible = CType(resources.GetObject("LB_ActPos.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = CType(resources.GetObject("Label13.AccessibleDescription"), String)
        Me.Label13.AccessibleName = CType(resources.GetObject("Label13.AccessibleName"), String)
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.TT_Status.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem5, Me.MenuItem18, Me.MenuItem7})
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'MenuItem4
        '
        Me.MenuItem4.Enabled = CType(resources.GetObject("MenuItem4.Enabled"), Boolean)
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Shortcut = CType(resources.GetObject("MenuItem4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem4.ShowShortcut = CType(resources.GetObject("MenuItem4.ShowShortcut"), Boolean)
        Me.MenuItem4.Text = resources.GetString("MenuItem4.Text")
        Me.MenuItem4.Visible = CType(resources.GetObject("MenuItem4.Visible"), Boolean)
        '
        'MenuItem5
        '
        Me.MenuItem5.Enabled = CType(resources.GetObject("MenuItem5.Enabled"), Boolean)
        Me.MenuItem5.Index = 1
        Me.MenuItem5.Shortcut = CType(resources.GetObject("MenuItem5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem5.ShowShortcut = CType(resources.GetObject("MenuItem5.ShowShortcut"), Boolean)
        Me.MenuItem5.Text = resources.GetString("MenuItem5.Text")
        Me.MenuItem5.Visible = CType(resources.GetObject("MenuItem5.Visible"), Boolean)
        '
        'MenuItem18
        '
        Me.MenuItem18.Enabled = CType(resources.GetObject("MenuItem18.Enabled"), Boolean)
        Me.MenuItem18.Index = 2
        Me.MenuItem18.Shortcut = CType(resources.GetObject("MenuItem18.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem18.ShowShortcut = CType(resources.GetObject("MenuItem18.ShowShortcut"), Boolean)
        Me.MenuItem18.Text = resources.GetString("MenuItem18.Text")
        Me.MenuItem18.Visible = CType(resources.GetObject("MenuItem18.Visible"), Boolean)
        '
        'MenuItem7
        '
        Me.MenuItem7.Enabled = CType(resources.GetObject("MenuItem7.Enabled"), Boolean)
        Me.MenuItem7.Index = 3
        Me.MenuItem7.Shortcut = CType(resources.GetObject("MenuItem7.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem7.ShowShortcut = CType(resources.GetObject("MenuItem7.ShowShortcut"), Boolean)
        Me.MenuItem7.Text = resources.GetString("MenuItem7.Text")
        Me.MenuItem7.Visible = CType(resources.GetObject("MenuItem7.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem99, Me.MenuItem10, Me.MenuItem8, Me.MenuItem6, Me.MenuItem98, Me.MenuItem20, Me.MenuItem21})
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'MenuItem99
        '
        Me.MenuItem99.Enabled = CType(resources.GetObject("MenuItem99.Enabled"), Boolean)
        Me.MenuItem99.Index = 0
        Me.MenuItem99.Shortcut = CType(resources.GetObject("MenuItem99.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem99.ShowShortcut = CType(resources.GetObject("MenuItem99.ShowShortcut"), Boolean)
        Me.MenuItem99.Text = resources.GetString("MenuItem99.Text")
        Me.MenuItem99.Visible = CType(resources.GetObject("MenuItem99.Visible"), Boolean)
        '
        'MenuItem10
        '
        Me.MenuItem10.Enabled = CType(resources.GetObject("MenuItem10.Enabled"), Boolean)
        Me.MenuItem10.Index = 1
        Me.MenuItem10.Shortcut = CType(resources.GetObject("MenuItem10.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem10.ShowShortcut = CType(resources.GetObject("MenuItem10.ShowShortcut"), Boolean)
        Me.MenuItem10.Text = resources.GetString("MenuItem10.Text")
        Me.MenuItem10.Visible = CType(resources.GetObject("MenuItem10.Visible"), Boolean)
        '
        'MenuItem8
        '
        Me.MenuItem8.Enabled = CType(resources.GetObject("MenuItem8.Enabled"), Boolean)
        Me.MenuItem8.Index = 2
        Me.MenuItem8.Shortcut = CType(resources.GetObject("MenuItem8.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem8.ShowShortcut = CType(resources.GetObject("MenuItem8.ShowShortcut"), Boolean)
        Me.MenuItem8.Text = resources.GetString("MenuItem8.Text")
        Me.MenuItem8.Visible = CType(resources.GetObject("MenuItem8.Visible"), Boolean)
        '
        'MenuItem6
        '
        Me.MenuItem6.Enabled = CType(resources.GetObject("MenuItem6.Enabled"), Boolean)
        Me.MenuItem6.Index = 3
        Me.MenuItem6.Shortcut = CType(resources.GetObject("MenuItem6.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem6.ShowShortcut = CType(resources.GetObject("MenuItem6.ShowShortcut"), Boolean)
        Me.MenuItem6.Text = resources.GetString("MenuItem6.Text")
        Me.MenuItem6.Visible = CType(resources.GetObject("MenuItem6.Visible"), Boolean)
        '
        'MenuItem98
        '
        Me.MenuItem98.Enabled = CType(resources.GetObject("MenuItem98.Enabled"), Boolean)
        Me.MenuItem98.Index = 4
        Me.MenuItem98.Shortcut = CType(resources.GetObject("MenuItem98.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem98.ShowShortcut = CType(resources.GetObject("MenuItem98.ShowShortcut"), Boolean)
        Me.MenuItem98.Text = resources.GetString("MenuItem98.Text")
        Me.MenuItem98.Visible = CType(resources.GetObject("MenuItem98.Visible"), Boolean)
        '
        'MenuItem20
        '
        Me.MenuItem20.Enabled = CType(resources.GetObject("MenuItem20.Enabled"), Boolean)
        Me.MenuItem20.Index = 5
        Me.MenuItem20.Shortcut = CType(resources.GetObject("MenuItem20.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem20.ShowShortcut = CType(resources.GetObject("MenuItem20.ShowShortcut"), Boolean)
        Me.MenuItem20.Text = resources.GetString("MenuItem20.Text")
        Me.MenuItem20.Visible = CType(resources.GetObject("MenuItem20.Visible"), Boolean)
        '
        'MenuItem21
        '
        Me.MenuItem21.Enabled = CType(resources.GetObject("MenuItem21.Enabled"), Boolean)
        Me.MenuItem21.Index = 6
        Me.MenuItem21.Shortcut = CType(resources.GetObject("MenuItem21.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem21.ShowShortcut = CType(resources.GetObject("MenuItem21.ShowShortcut"), Boolean)
        Me.MenuItem21.Text = resources.GetString("MenuItem21.Text")
        Me.MenuItem21.Visible = CType(resources.GetObject("MenuItem21.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 3
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem38})
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'MenuItem38
        '
        Me.MenuItem38.Enabled = CType(resources.GetObject("MenuItem38.Enabled"), Boolean)
        Me.MenuItem38.Index = 0
        Me.MenuItem38.Shortcut = CType(resources.GetObject("MenuItem38.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem38.ShowShortcut = CType(resources.GetObject("MenuItem38.ShowShortcut"), Boolean)
        Me.MenuItem38.Text = resources.GetString("MenuItem38.Text")
        Me.MenuItem38.Visible = CType(resources.GetObject("MenuItem38.Visible"), Boolean)
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem23, Me.MenuItem3})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem23
        '
        Me.MenuItem23.Enabled = CType(resources.GetObject("MenuItem23.Enabled"), Boolean)
        Me.MenuItem23.Index = 2
        Me.MenuItem23.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuLevel0, Me.MenuLevel1, Me.MenuItem9, Me.MenuItem11})
        Me.MenuItem23.Shortcut = CType(resources.GetObject("MenuItem23.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem23.ShowShortcut = CType(resources.GetObject("MenuItem23.ShowShortcut"), Boolean)
        Me.MenuItem23.Text = resources.GetString("MenuItem23.Text")
        Me.MenuItem23.Visible = CType(resources.GetObject("MenuItem23.Visible"), Boolean)
        '
        'MenuLevel0
        '
        Me.MenuLevel0.Enabled = CType(resources.GetObject("MenuLevel0.Enabled"), Boolean)
        Me.MenuLevel0.Index = 0
        Me.MenuLevel0.RadioCheck = True
        Me.MenuLevel0.Shortcut = CType(resources.GetObject("MenuLevel0.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuLevel0.ShowShortcut = CType(resources.GetObject("MenuLevel0.ShowShortcut"), Boolean)
        Me.MenuLevel0.Text = resources.GetString("MenuLevel0.Text")
        Me.MenuLevel0.Visible = CType(resources.GetObject("MenuLevel0.Visible"), Boolean)
        '
        'MenuLevel1
        '
        Me.MenuLevel1.Enabled = CType(resources.GetObject("MenuLevel1.Enabled"), Boolean)
        Me.MenuLevel1.Index = 1
        Me.MenuLevel1.RadioCheck = True
        Me.MenuLevel1.Shortcut = CType(resources.GetObject("MenuLevel1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuLevel1.ShowShortcut = CType(resources.GetObject("MenuLevel1.ShowShortcut"), Boolean)
        Me.MenuLevel1.Text = resources.GetString("MenuLevel1.Text")
        Me.MenuLevel1.Visible = CType(resources.GetObject("MenuLevel1.Visible"), Boolean)
        '
        'MenuItem9
        '
        Me.MenuItem9.Enabled = CType(resources.GetObject("MenuItem9.Enabled"), Boolean)
        Me.MenuItem9.Index = 2
        Me.MenuItem9.Shortcut = CType(resources.GetObject("MenuItem9.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem9.ShowShortcut = CType(resources.GetObject("MenuItem9.ShowShortcut"), Boolean)
        Me.MenuItem9.Text = resources.GetString("MenuItem9.Text")
        Me.MenuItem9.Visible = CType(resources.GetObject("MenuItem9.Visible"), Boolean)
        '
        'MenuItem11
        '
        Me.MenuItem11.Enabled = CType(resources.GetObject("MenuItem11.Enabled"), Boolean)
        Me.MenuItem11.Index = 3
        Me.MenuItem11.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem12, Me.MenuItem13})
        Me.MenuItem11.Shortcut = CType(resources.GetObject("MenuItem11.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem11.ShowShortcut = CType(resources.GetObject("MenuItem11.ShowShortcut"), Boolean)
        Me.MenuItem11.Text = resources.GetString("MenuItem11.Text")
        Me.MenuItem11.Visible = CType(resources.GetObject("MenuItem11.Visible"), Boolean)
        '
        'MenuItem12
        '
        Me.MenuItem12.Enabled = CType(resources.GetObject("MenuItem12.Enabled"), Boolean)
        Me.MenuItem12.Index = 0
        Me.MenuItem12.RadioCheck = True
        Me.MenuItem12.Shortcut = CType(resources.GetObject("MenuItem12.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem12.ShowShortcut = CType(resources.GetObject("MenuItem12.ShowShortcut"), Boolean)
        Me.MenuItem12.Text = resources.GetString("MenuItem12.Text")
        Me.MenuItem12.Visible = CType(resources.GetObject("MenuItem12.Visible"), Boolean)
        '
        'MenuItem13
        '
        Me.MenuItem13.Enabled = CType(resources.GetObject("MenuItem13.Enabled"), Boolean)
        Me.MenuItem13.Index = 1
        Me.MenuItem13.RadioCheck = True
        Me.MenuItem13.Shortcut = CType(resources.GetObject("MenuItem13.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem13.ShowShortcut = CType(resources.GetObject("MenuItem13.ShowShortcut"), Boolean)
        Me.MenuItem13.Text = resources.GetString("MenuItem13.Text")
        Me.MenuItem13.Visible = CType(resources.GetObject("MenuItem13.Visible"), Boolean)
        '
        'MainWindow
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PN_ActPos, Me.PN_MSoll, Me.PN_ActSpd, Me.SBP_Verbindung, Me.SBP_NET, Me.BN_DeleteError, Me.CB_Freigabe, Me.CB_Start, Me.BN_Reset, Me.BN_NotAus, Me.TC_ParamTree, Me.SBP_Adresse, Me.SBP_Reset, Me.SBP_Type, Me.SBP_Error, Me.SBP_Warning, Me.SBP_NDSt7, Me.SBP_NDSt6, Me.SBP_NDSt5, Me.SBP_NDSt4, Me.SBP_NDSt3, Me.SBP_NDSt2, Me.SBP_NDSt1, Me.SBP_NDSt0, Me.CB_Scope, Me.SBP_TempNd31})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "MainWindow"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TT_Status.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.PN_ActSpd.ResumeLayout(False)
        Me.PN_MSoll.ResumeLayout(False)
        Me.PN_ActPos.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
