Option Strict Off
Option Explicit On

Partial Class ParamTestDrehzahl
#Region "Windows Form Designer generated code "
	Inherits C_ParamPage
	
	'UserControl overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	
    Friend WithEvents MyImageList As System.Windows.Forms.ImageList
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents CB_Active As System.Windows.Forms.CheckBox
    Friend WithEvents GB_Reversing As System.Windows.Forms.GroupBox
    Friend WithEvents TB_SpeedInput As System.Windows.Forms.TrackBar
    Friend WithEvents L_Speed As System.Windows.Forms.Label
    Friend WithEvents CB_Reverse As System.Windows.Forms.CheckBox
    Friend WithEvents RB_DirN As System.Windows.Forms.RadioButton
    Friend WithEvents GB_SpeedTest As System.Windows.Forms.GroupBox
    Friend WithEvents L_SpeedUnit As System.Windows.Forms.Label
    Friend WithEvents RB_DirP As System.Windows.Forms.RadioButton
    Friend WithEvents LB_Direction As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamTestDrehzahl))
		Me.TB_SpeedInput = New System.Windows.Forms.TrackBar
		Me.L_Speed = New System.Windows.Forms.Label
		Me.CB_Reverse = New System.Windows.Forms.CheckBox
		Me.GB_SpeedTest = New System.Windows.Forms.GroupBox
		Me.RB_DirP = New System.Windows.Forms.RadioButton
		Me.RB_DirN = New System.Windows.Forms.RadioButton
		Me.LB_Direction = New System.Windows.Forms.Label
		Me.MyImageList = New System.Windows.Forms.ImageList(Me.components)
		Me.L_SpeedUnit = New System.Windows.Forms.Label
		Me.GB_Reversing = New System.Windows.Forms.GroupBox
		Me.CB_Active = New System.Windows.Forms.CheckBox
		Me.LB_PageName = New System.Windows.Forms.Label
		CType(Me.TB_SpeedInput, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GB_SpeedTest.SuspendLayout()
		Me.GB_Reversing.SuspendLayout()
		Me.SuspendLayout()
		'
		'TB_SpeedInput
		'
		Me.TB_SpeedInput.AccessibleDescription = CType(resources.GetObject("TB_SpeedInput.AccessibleDescription"), String)
		Me.TB_SpeedInput.AccessibleName = CType(resources.GetObject("TB_SpeedInput.AccessibleName"), String)
		Me.TB_SpeedInput.Anchor = CType(resources.GetObject("TB_SpeedInput.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.TB_SpeedInput.BackgroundImage = CType(resources.GetObject("TB_SpeedInput.BackgroundImage"), System.Drawing.Image)
		Me.TB_SpeedInput.Cursor = System.Windows.Forms.Cursors.Hand
		Me.TB_SpeedInput.Dock = CType(resources.GetObject("TB_SpeedInput.Dock"), System.Windows.Forms.DockStyle)
		Me.TB_SpeedInput.Enabled = CType(resources.GetObject("TB_SpeedInput.Enabled"), Boolean)
		Me.TB_SpeedInput.Font = CType(resources.GetObject("TB_SpeedInput.Font"), System.Drawing.Font)
		Me.TB_SpeedInput.ImeMode = CType(resources.GetObject("TB_SpeedInput.ImeMode"), System.Windows.Forms.ImeMode)
		Me.TB_SpeedInput.LargeChange = 2048
		Me.TB_SpeedInput.Location = CType(resources.GetObject("TB_SpeedInput.Location"), System.Drawing.Point)
		Me.TB_SpeedInput.Maximum = 32767
		Me.TB_SpeedInput.Name = "TB_SpeedInput"
		Me.TB_SpeedInput.Orientation = CType(resources.GetObject("TB_SpeedInput.Orientation"), System.Windows.Forms.Orientation)
		Me.TB_SpeedInput.RightToLeft = CType(resources.GetObject("TB_SpeedInput.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.TB_SpeedInput.Size = CType(resources.GetObject("TB_SpeedInput.Size"), System.Drawing.Size)
		Me.TB_SpeedInput.SmallChange = 512
		Me.TB_SpeedInput.TabIndex = CType(resources.GetObject("TB_SpeedInput.TabIndex"), Integer)
		Me.TB_SpeedInput.Text = resources.GetString("TB_SpeedInput.Text")
		Me.TB_SpeedInput.TickFrequency = 1024
		Me.TB_SpeedInput.TickStyle = System.Windows.Forms.TickStyle.Both
		Me.TB_SpeedInput.Visible = CType(resources.GetObject("TB_SpeedInput.Visible"), Boolean)
		'
		'L_Speed
		'
		Me.L_Speed.AccessibleDescription = CType(resources.GetObject("L_Speed.AccessibleDescription"), String)
		Me.L_Speed.AccessibleName = CType(resources.GetObject("L_Speed.AccessibleName"), String)
		Me.L_Speed.Anchor = CType(resources.GetObject("L_Speed.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.L_Speed.AutoSize = CType(resources.GetObject("L_Speed.AutoSize"), Boolean)
		Me.L_Speed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.L_Speed.Dock = CType(resources.GetObject("L_Speed.Dock"), System.Windows.Forms.DockStyle)
		Me.L_Speed.Enabled = CType(resources.GetObject("L_Speed.Enabled"), Boolean)
		Me.L_Speed.Font = CType(resources.GetObject("L_Speed.Font"), System.Drawing.Font)
		Me.L_Speed.Image = CType(resources.GetObject("L_Speed.Image"), System.Drawing.Image)
		Me.L_Speed.ImageAlign = CType(resources.GetObject("L_Speed.ImageAlign"), System.Drawing.ContentAlignment)
		Me.L_Speed.ImageIndex = CType(resources.GetObject("L_Speed.ImageIndex"), Integer)
		Me.L_Speed.ImeMode = CType(resources.GetObject("L_Speed.ImeMode"), System.Windows.Forms.ImeMode)
		Me.L_Speed.Location = CType(resources.GetObject("L_Speed.Location"), System.Drawing.Point)
		Me.L_Speed.Name = "L_Speed"
		Me.L_Speed.RightToLeft = CType(resources.GetObject("L_Speed.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.L_Speed.Size = CType(resources.GetObject("L_Speed.Size"), System.Drawing.Size)
		Me.L_Speed.TabIndex = CType(resources.GetObject("L_Speed.TabIndex"), Integer)
		Me.L_Speed.Text = resources.GetString("L_Speed.Text")
		Me.L_Speed.TextAlign = CType(resources.GetObject("L_Speed.TextAlign"), System.Drawing.ContentAlignment)
		Me.L_Speed.Visible = CType(resources.GetObject("L_Speed.Visible"), Boolean)
		'
		'CB_Reverse
		'
		Me.CB_Reverse.AccessibleDescription = CType(resources.GetObject("CB_Reverse.AccessibleDescription"), String)
		Me.CB_Reverse.AccessibleName = CType(resources.GetObject("CB_Reverse.AccessibleName"), String)
		Me.CB_Reverse.Anchor = CType(resources.GetObject("CB_Reverse.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.CB_Reverse.Appearance = CType(resources.GetObject("CB_Reverse.Appearance"), System.Windows.Forms.Appearance)
		Me.CB_Reverse.BackgroundImage = CType(resources.GetObject("CB_Reverse.BackgroundImage"), System.Drawing.Image)
		Me.CB_Reverse.CheckAlign = CType(resources.GetObject("CB_Reverse.CheckAlign"), System.Drawing.ContentAlignment)
		Me.CB_Reverse.Dock = CType(resources.GetObject("CB_Reverse.Dock"), System.Windows.Forms.DockStyle)
		Me.CB_Reverse.Enabled = CType(resources.GetObject("CB_Reverse.Enabled"), Boolean)
		Me.CB_Reverse.FlatStyle = CType(resources.GetObject("CB_Reverse.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.CB_Reverse.Font = CType(resources.GetObject("CB_Reverse.Font"), System.Drawing.Font)
		Me.CB_Reverse.Image = CType(resources.GetObject("CB_Reverse.Image"), System.Drawing.Bitmap)
		Me.CB_Reverse.ImageAlign = CType(resources.GetObject("CB_Reverse.ImageAlign"), System.Drawing.ContentAlignment)
		Me.CB_Reverse.ImageIndex = CType(resources.GetObject("CB_Reverse.ImageIndex"), Integer)
		Me.CB_Reverse.ImeMode = CType(resources.GetObject("CB_Reverse.ImeMode"), System.Windows.Forms.ImeMode)
		Me.CB_Reverse.Location = CType(resources.GetObject("CB_Reverse.Location"), System.Drawing.Point)
		Me.CB_Reverse.Name = "CB_Reverse"
		Me.CB_Reverse.RightToLeft = CType(resources.GetObject("CB_Reverse.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.CB_Reverse.Size = CType(resources.GetObject("CB_Reverse.Size"), System.Drawing.Size)
		Me.CB_Reverse.TabIndex = CType(resources.GetObject("CB_Reverse.TabIndex"), Integer)
		Me.CB_Reverse.Text = resources.GetString("CB_Reverse.Text")
		Me.CB_Reverse.TextAlign = CType(resources.GetObject("CB_Reverse.TextAlign"), System.Drawing.ContentAlignment)
		Me.CB_Reverse.Visible = CType(resources.GetObject("CB_Reverse.Visible"), Boolean)
		'
		'GB_SpeedTest
		'
		Me.GB_SpeedTest.AccessibleDescription = CType(resources.GetObject("GB_SpeedTest.AccessibleDescription"), String)
		Me.GB_SpeedTest.AccessibleName = CType(resources.GetObject("GB_SpeedTest.AccessibleName"), String)
		Me.GB_SpeedTest.Anchor = CType(resources.GetObject("GB_SpeedTest.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GB_SpeedTest.BackgroundImage = CType(resources.GetObject("GB_SpeedTest.BackgroundImage"), System.Drawing.Image)
		Me.GB_SpeedTest.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_DirP, Me.RB_DirN, Me.LB_Direction, Me.L_SpeedUnit, Me.L_Speed, Me.TB_SpeedInput, Me.GB_Reversing, Me.CB_Active})
		Me.GB_SpeedTest.Dock = CType(resources.GetObject("GB_SpeedTest.Dock"), System.Windows.Forms.DockStyle)
		Me.GB_SpeedTest.Enabled = CType(resources.GetObject("GB_SpeedTest.Enabled"), Boolean)
		Me.GB_SpeedTest.Font = CType(resources.GetObject("GB_SpeedTest.Font"), System.Drawing.Font)
		Me.GB_SpeedTest.ImeMode = CType(resources.GetObject("GB_SpeedTest.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GB_SpeedTest.Location = CType(resources.GetObject("GB_SpeedTest.Location"), System.Drawing.Point)
		Me.GB_SpeedTest.Name = "GB_SpeedTest"
		Me.GB_SpeedTest.RightToLeft = CType(resources.GetObject("GB_SpeedTest.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GB_SpeedTest.Size = CType(resources.GetObject("GB_SpeedTest.Size"), System.Drawing.Size)
		Me.GB_SpeedTest.TabIndex = CType(resources.GetObject("GB_SpeedTest.TabIndex"), Integer)
		Me.GB_SpeedTest.TabStop = False
		Me.GB_SpeedTest.Text = resources.GetString("GB_SpeedTest.Text")
		Me.GB_SpeedTest.Visible = CType(resources.GetObject("GB_SpeedTest.Visible"), Boolean)
		'
		'RB_DirP
		'
		Me.RB_DirP.AccessibleDescription = CType(resources.GetObject("RB_DirP.AccessibleDescription"), String)
		Me.RB_DirP.AccessibleName = CType(resources.GetObject("RB_DirP.AccessibleName"), String)
		Me.RB_DirP.Anchor = CType(resources.GetObject("RB_DirP.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RB_DirP.Appearance = CType(resources.GetObject("RB_DirP.Appearance"), System.Windows.Forms.Appearance)
		Me.RB_DirP.BackgroundImage = CType(resources.GetObject("RB_DirP.BackgroundImage"), System.Drawing.Image)
		Me.RB_DirP.CheckAlign = CType(resources.GetObject("RB_DirP.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RB_DirP.Checked = True
		Me.RB_DirP.Dock = CType(resources.GetObject("RB_DirP.Dock"), System.Windows.Forms.DockStyle)
		Me.RB_DirP.Enabled = CType(resources.GetObject("RB_DirP.Enabled"), Boolean)
		Me.RB_DirP.FlatStyle = CType(resources.GetObject("RB_DirP.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RB_DirP.Font = CType(resources.GetObject("RB_DirP.Font"), System.Drawing.Font)
		Me.RB_DirP.Image = CType(resources.GetObject("RB_DirP.Image"), System.Drawing.Image)
		Me.RB_DirP.ImageAlign = CType(resources.GetObject("RB_DirP.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RB_DirP.ImageIndex = CType(resources.GetObject("RB_DirP.ImageIndex"), Integer)
		Me.RB_DirP.ImeMode = CType(resources.GetObject("RB_DirP.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RB_DirP.Location = CType(resources.GetObject("RB_DirP.Location"), System.Drawing.Point)
		Me.RB_DirP.Name = "RB_DirP"
		Me.RB_DirP.RightToLeft = CType(resources.GetObject("RB_DirP.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RB_DirP.Size = CType(resources.GetObject("RB_DirP.Size"), System.Drawing.Size)
		Me.RB_DirP.TabIndex = CType(resources.GetObject("RB_DirP.TabIndex"), Integer)
		Me.RB_DirP.TabStop = True
		Me.RB_DirP.Text = resources.GetString("RB_DirP.Text")
		Me.RB_DirP.TextAlign = CType(resources.GetObject("RB_DirP.TextAlign"), System.Drawing.ContentAlignment)
		Me.RB_DirP.Visible = CType(resources.GetObject("RB_DirP.Visible"), Boolean)
		'
		'RB_DirN
		'
		Me.RB_DirN.AccessibleDescription = CType(resources.GetObject("RB_DirN.AccessibleDescription"), String)
		Me.RB_DirN.AccessibleName = CType(resources.GetObject("RB_DirN.AccessibleName"), String)
		Me.RB_DirN.Anchor = CType(resources.GetObject("RB_DirN.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RB_DirN.Appearance = CType(resources.GetObject("RB_DirN.Appearance"), System.Windows.Forms.Appearance)
		Me.RB_DirN.BackgroundImage = CType(resources.GetObject("RB_DirN.BackgroundImage"), System.Drawing.Image)
		Me.RB_DirN.CheckAlign = CType(resources.GetObject("RB_DirN.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RB_DirN.Dock = CType(resources.GetObject("RB_DirN.Dock"), System.Windows.Forms.DockStyle)
		Me.RB_DirN.Enabled = CType(resources.GetObject("RB_DirN.Enabled"), Boolean)
		Me.RB_DirN.FlatStyle = CType(resources.GetObject("RB_DirN.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RB_DirN.Font = CType(resources.GetObject("RB_DirN.Font"), System.Drawing.Font)
		Me.RB_DirN.Image = CType(resources.GetObject("RB_DirN.Image"), System.Drawing.Image)
		Me.RB_DirN.ImageAlign = CType(resources.GetObject("RB_DirN.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RB_DirN.ImageIndex = CType(resources.GetObject("RB_DirN.ImageIndex"), Integer)
		Me.RB_DirN.ImeMode = CType(resources.GetObject("RB_DirN.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RB_DirN.Location = CType(resources.GetObject("RB_DirN.Location"), System.Drawing.Point)
		Me.RB_DirN.Name = "RB_DirN"
		Me.RB_DirN.RightToLeft = CType(resources.GetObject("RB_DirN.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RB_DirN.Size = CType(resources.GetObject("RB_DirN.Size"), System.Drawing.Size)
		Me.RB_DirN.TabIndex = CType(resources.GetObject("RB_DirN.TabIndex"), Integer)
		Me.RB_DirN.Text = resources.GetString("RB_DirN.Text")
		Me.RB_DirN.TextAlign = CType(resources.GetObject("RB_DirN.TextAlign"), System.Drawing.ContentAlignment)
		Me.RB_DirN.Visible = CType(resources.GetObject("RB_DirN.Visible"), Boolean)
		'
		'LB_Direction
		'
		Me.LB_Direction.AccessibleDescription = CType(resources.GetObject("LB_Direction.AccessibleDescription"), String)
		Me.LB_Direction.AccessibleName = CType(resources.GetObject("LB_Direction.AccessibleName"), String)
		Me.LB_Direction.Anchor = CType(resources.GetObject("LB_Direction.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.LB_Direction.AutoSize = CType(resources.GetObject("LB_Direction.AutoSize"), Boolean)
		Me.LB_Direction.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LB_Direction.Dock = CType(resources.GetObject("LB_Direction.Dock"), System.Windows.Forms.DockStyle)
		Me.LB_Direction.Enabled = CType(resources.GetObject("LB_Direction.Enabled"), Boolean)
		Me.LB_Direction.Font = CType(resources.GetObject("LB_Direction.Font"), System.Drawing.Font)
		Me.LB_Direction.Image = CType(resources.GetObject("LB_Direction.Image"), System.Drawing.Bitmap)
		Me.LB_Direction.ImageAlign = CType(resources.GetObject("LB_Direction.ImageAlign"), System.Drawing.ContentAlignment)
		Me.LB_Direction.ImageIndex = CType(resources.GetObject("LB_Direction.ImageIndex"), Integer)
		Me.LB_Direction.ImageList = Me.MyImageList
		Me.LB_Direction.ImeMode = CType(resources.GetObject("LB_Direction.ImeMode"), System.Windows.Forms.ImeMode)
		Me.LB_Direction.Location = CType(resources.GetObject("LB_Direction.Location"), System.Drawing.Point)
		Me.LB_Direction.Name = "LB_Direction"
		Me.LB_Direction.RightToLeft = CType(resources.GetObject("LB_Direction.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.LB_Direction.Size = CType(resources.GetObject("LB_Direction.Size"), System.Drawing.Size)
		Me.LB_Direction.TabIndex = CType(resources.GetObject("LB_Direction.TabIndex"), Integer)
		Me.LB_Direction.Text = resources.GetString("LB_Direction.Text")
		Me.LB_Direction.TextAlign = CType(resources.GetObject("LB_Direction.TextAlign"), System.Drawing.ContentAlignment)
		Me.LB_Direction.Visible = CType(resources.GetObject("LB_Direction.Visible"), Boolean)
		'
		'MyImageList
		'
		Me.MyImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
		Me.MyImageList.ImageSize = CType(resources.GetObject("MyImageList.ImageSize"), System.Drawing.Size)
		Me.MyImageList.ImageStream = CType(resources.GetObject("MyImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.MyImageList.TransparentColor = System.Drawing.Color.Transparent
		'
		'L_SpeedUnit
		'
		Me.L_SpeedUnit.AccessibleDescription = CType(resources.GetObject("L_SpeedUnit.AccessibleDescription"), String)
		Me.L_SpeedUnit.AccessibleName = CType(resources.GetObject("L_SpeedUnit.AccessibleName"), String)
		Me.L_SpeedUnit.Anchor = CType(resources.GetObject("L_SpeedUnit.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.L_SpeedUnit.AutoSize = CType(resources.GetObject("L_SpeedUnit.AutoSize"), Boolean)
		Me.L_SpeedUnit.Dock = CType(resources.GetObject("L_SpeedUnit.Dock"), System.Windows.Forms.DockStyle)
		Me.L_SpeedUnit.Enabled = CType(resources.GetObject("L_SpeedUnit.Enabled"), Boolean)
		Me.L_SpeedUnit.Font = CType(resources.GetObject("L_SpeedUnit.Font"), System.Drawing.Font)
		Me.L_SpeedUnit.Image = CType(resources.GetObject("L_SpeedUnit.Image"), System.Drawing.Image)
		Me.L_SpeedUnit.ImageAlign = CType(resources.GetObject("L_SpeedUnit.ImageAlign"), System.Drawing.ContentAlignment)
		Me.L_SpeedUnit.ImageIndex = CType(resources.GetObject("L_SpeedUnit.ImageIndex"), Integer)
		Me.L_SpeedUnit.ImeMode = CType(resources.GetObject("L_SpeedUnit.ImeMode"), System.Windows.Forms.ImeMode)
		Me.L_SpeedUnit.Location = CType(resources.GetObject("L_SpeedUnit.Location"), System.Drawing.Point)
		Me.L_SpeedUnit.Name = "L_SpeedUnit"
		Me.L_SpeedUnit.RightToLeft = CType(resources.GetObject("L_SpeedUnit.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.L_SpeedUnit.Size = CType(resources.GetObject("L_SpeedUnit.Size"), System.Drawing.Size)
		Me.L_SpeedUnit.TabIndex = CType(resources.GetObject("L_SpeedUnit.TabIndex"), Integer)
		Me.L_SpeedUnit.Text = resources.GetString("L_SpeedUnit.Text")
		Me.L_SpeedUnit.TextAlign = CType(resources.GetObject("L_SpeedUnit.TextAlign"), System.Drawing.ContentAlignment)
		Me.L_SpeedUnit.Visible = CType(resources.GetObject("L_SpeedUnit.Visible"), Boolean)
		'
		'GB_Reversing
		'
		Me.GB_Reversing.AccessibleDescription = CType(resources.GetObject("GB_Reversing.AccessibleDescription"), String)
		Me.GB_Reversing.AccessibleName = CType(resources.GetObject("GB_Reversing.AccessibleName"), String)
		Me.GB_Reversing.Anchor = CType(resources.GetObject("GB_Reversing.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GB_Reversing.BackgroundImage = CType(resources.GetObject("GB_Reversing.BackgroundImage"), System.Drawing.Image)
		Me.GB_Reversing.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_Reverse})
		Me.GB_Reversing.Dock = CType(resources.GetObject("GB_Reversing.Dock"), System.Windows.Forms.DockStyle)
		Me.GB_Reversing.Enabled = CType(resources.GetObject("GB_Reversing.Enabled"), Boolean)
		Me.GB_Reversing.Font = CType(resources.GetObject("GB_Reversing.Font"), System.Drawing.Font)
		Me.GB_Reversing.ImeMode = CType(resources.GetObject("GB_Reversing.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GB_Reversing.Location = CType(resources.GetObject("GB_Reversing.Location"), System.Drawing.Point)
		Me.GB_Reversing.Name = "GB_Reversing"
		Me.GB_Reversing.RightToLeft = CType(resources.GetObject("GB_Reversing.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GB_Reversing.Size = CType(resources.GetObject("GB_Reversing.Size"), System.Drawing.Size)
		Me.GB_Reversing.TabIndex = CType(resources.GetObject("GB_Reversing.TabIndex"), Integer)
		Me.GB_Reversing.TabStop = False
		Me.GB_Reversing.Text = resources.GetString("GB_Reversing.Text")
		Me.GB_Reversing.Visible = CType(resources.GetObject("GB_Reversing.Visible"), Boolean)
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
		'ParamTestDrehzahl
		'
		Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
		Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
		Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
		Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
		Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_SpeedTest, Me.LB_PageName})
		Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
		Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
		Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
		Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
		Me.Name = "ParamTestDrehzahl"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
		Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
		Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
		CType(Me.TB_SpeedInput, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GB_SpeedTest.ResumeLayout(False)
		Me.GB_Reversing.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
