Partial Class ParamDrehzahlregler
    Inherits C_ParamPage

    Friend WithEvents GB_SpdContParam As System.Windows.Forms.GroupBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents LB_nKd As System.Windows.Forms.Label
    Friend WithEvents TB_nKd As System.Windows.Forms.TrackBar
    Friend WithEvents TB_nKp As System.Windows.Forms.TrackBar
    Friend WithEvents LB_nFilter As System.Windows.Forms.Label
    Friend WithEvents Label_nKi As System.Windows.Forms.Label
    Friend WithEvents TB_nKi As System.Windows.Forms.TrackBar
    Friend WithEvents Label_nKp As System.Windows.Forms.Label
    Friend WithEvents Label_nFilter As System.Windows.Forms.Label
    Friend WithEvents Label_nKd As System.Windows.Forms.Label
    Friend WithEvents TB_nFilter As System.Windows.Forms.TrackBar
    Friend WithEvents LB_nKp As System.Windows.Forms.Label
    Friend WithEvents LB_nKi As System.Windows.Forms.Label

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamDrehzahlregler))
        Me.Label_nKi = New System.Windows.Forms.Label
        Me.Label_nKp = New System.Windows.Forms.Label
        Me.TB_nKp = New System.Windows.Forms.TrackBar
        Me.Label_nFilter = New System.Windows.Forms.Label
        Me.TB_nFilter = New System.Windows.Forms.TrackBar
        Me.Label_nKd = New System.Windows.Forms.Label
        Me.TB_nKi = New System.Windows.Forms.TrackBar
        Me.TB_nKd = New System.Windows.Forms.TrackBar
        Me.LB_nKi = New System.Windows.Forms.Label
        Me.LB_nKp = New System.Windows.Forms.Label
        Me.LB_nFilter = New System.Windows.Forms.Label
        Me.LB_nKd = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_SpdContParam = New System.Windows.Forms.GroupBox
        CType(Me.TB_nKp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_nFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_nKi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_nKd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_SpdContParam.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_nKi
        '
        Me.Label_nKi.AccessibleDescription = CType(resources.GetObject("Label_nKi.AccessibleDescription"), String)
        Me.Label_nKi.AccessibleName = CType(resources.GetObject("Label_nKi.AccessibleName"), String)
        Me.Label_nKi.Anchor = CType(resources.GetObject("Label_nKi.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_nKi.AutoSize = CType(resources.GetObject("Label_nKi.AutoSize"), Boolean)
        Me.Label_nKi.Dock = CType(resources.GetObject("Label_nKi.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_nKi.Enabled = CType(resources.GetObject("Label_nKi.Enabled"), Boolean)
        Me.Label_nKi.Font = CType(resources.GetObject("Label_nKi.Font"), System.Drawing.Font)
        Me.Label_nKi.Image = CType(resources.GetObject("Label_nKi.Image"), System.Drawing.Image)
        Me.Label_nKi.ImageAlign = CType(resources.GetObject("Label_nKi.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_nKi.ImageIndex = CType(resources.GetObject("Label_nKi.ImageIndex"), Integer)
        Me.Label_nKi.ImeMode = CType(resources.GetObject("Label_nKi.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_nKi.Location = CType(resources.GetObject("Label_nKi.Location"), System.Drawing.Point)
        Me.Label_nKi.Name = "Label_nKi"
        Me.Label_nKi.RightToLeft = CType(resources.GetObject("Label_nKi.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_nKi.Size = CType(resources.GetObject("Label_nKi.Size"), System.Drawing.Size)
        Me.Label_nKi.TabIndex = CType(resources.GetObject("Label_nKi.TabIndex"), Integer)
        Me.Label_nKi.Text = resources.GetString("Label_nKi.Text")
        Me.Label_nKi.TextAlign = CType(resources.GetObject("Label_nKi.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_nKi.Visible = CType(resources.GetObject("Label_nKi.Visible"), Boolean)
        '
        'Label_nKp
        '
        Me.Label_nKp.AccessibleDescription = CType(resources.GetObject("Label_nKp.AccessibleDescription"), String)
        Me.Label_nKp.AccessibleName = CType(resources.GetObject("Label_nKp.AccessibleName"), String)
        Me.Label_nKp.Anchor = CType(resources.GetObject("Label_nKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_nKp.AutoSize = CType(resources.GetObject("Label_nKp.AutoSize"), Boolean)
        Me.Label_nKp.Dock = CType(resources.GetObject("Label_nKp.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_nKp.Enabled = CType(resources.GetObject("Label_nKp.Enabled"), Boolean)
        Me.Label_nKp.Font = CType(resources.GetObject("Label_nKp.Font"), System.Drawing.Font)
        Me.Label_nKp.Image = CType(resources.GetObject("Label_nKp.Image"), System.Drawing.Image)
        Me.Label_nKp.ImageAlign = CType(resources.GetObject("Label_nKp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_nKp.ImageIndex = CType(resources.GetObject("Label_nKp.ImageIndex"), Integer)
        Me.Label_nKp.ImeMode = CType(resources.GetObject("Label_nKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_nKp.Location = CType(resources.GetObject("Label_nKp.Location"), System.Drawing.Point)
        Me.Label_nKp.Name = "Label_nKp"
        Me.Label_nKp.RightToLeft = CType(resources.GetObject("Label_nKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_nKp.Size = CType(resources.GetObject("Label_nKp.Size"), System.Drawing.Size)
        Me.Label_nKp.TabIndex = CType(resources.GetObject("Label_nKp.TabIndex"), Integer)
        Me.Label_nKp.Text = resources.GetString("Label_nKp.Text")
        Me.Label_nKp.TextAlign = CType(resources.GetObject("Label_nKp.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_nKp.Visible = CType(resources.GetObject("Label_nKp.Visible"), Boolean)
        '
        'TB_nKp
        '
        Me.TB_nKp.AccessibleDescription = CType(resources.GetObject("TB_nKp.AccessibleDescription"), String)
        Me.TB_nKp.AccessibleName = CType(resources.GetObject("TB_nKp.AccessibleName"), String)
        Me.TB_nKp.Anchor = CType(resources.GetObject("TB_nKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_nKp.BackgroundImage = CType(resources.GetObject("TB_nKp.BackgroundImage"), System.Drawing.Image)
        Me.TB_nKp.Dock = CType(resources.GetObject("TB_nKp.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_nKp.Enabled = CType(resources.GetObject("TB_nKp.Enabled"), Boolean)
        Me.TB_nKp.Font = CType(resources.GetObject("TB_nKp.Font"), System.Drawing.Font)
        Me.TB_nKp.ImeMode = CType(resources.GetObject("TB_nKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_nKp.Location = CType(resources.GetObject("TB_nKp.Location"), System.Drawing.Point)
        Me.TB_nKp.Maximum = 127
        Me.TB_nKp.Name = "TB_nKp"
        Me.TB_nKp.Orientation = CType(resources.GetObject("TB_nKp.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_nKp.RightToLeft = CType(resources.GetObject("TB_nKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_nKp.Size = CType(resources.GetObject("TB_nKp.Size"), System.Drawing.Size)
        Me.TB_nKp.TabIndex = CType(resources.GetObject("TB_nKp.TabIndex"), Integer)
        Me.TB_nKp.Text = resources.GetString("TB_nKp.Text")
        Me.TB_nKp.TickFrequency = 4
        Me.TB_nKp.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_nKp.Visible = CType(resources.GetObject("TB_nKp.Visible"), Boolean)
        '
        'Label_nFilter
        '
        Me.Label_nFilter.AccessibleDescription = CType(resources.GetObject("Label_nFilter.AccessibleDescription"), String)
        Me.Label_nFilter.AccessibleName = CType(resources.GetObject("Label_nFilter.AccessibleName"), String)
        Me.Label_nFilter.Anchor = CType(resources.GetObject("Label_nFilter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_nFilter.AutoSize = CType(resources.GetObject("Label_nFilter.AutoSize"), Boolean)
        Me.Label_nFilter.Dock = CType(resources.GetObject("Label_nFilter.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_nFilter.Enabled = CType(resources.GetObject("Label_nFilter.Enabled"), Boolean)
        Me.Label_nFilter.Font = CType(resources.GetObject("Label_nFilter.Font"), System.Drawing.Font)
        Me.Label_nFilter.Image = CType(resources.GetObject("Label_nFilter.Image"), System.Drawing.Image)
        Me.Label_nFilter.ImageAlign = CType(resources.GetObject("Label_nFilter.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_nFilter.ImageIndex = CType(resources.GetObject("Label_nFilter.ImageIndex"), Integer)
        Me.Label_nFilter.ImeMode = CType(resources.GetObject("Label_nFilter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_nFilter.Location = CType(resources.GetObject("Label_nFilter.Location"), System.Drawing.Point)
        Me.Label_nFilter.Name = "Label_nFilter"
        Me.Label_nFilter.RightToLeft = CType(resources.GetObject("Label_nFilter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_nFilter.Size = CType(resources.GetObject("Label_nFilter.Size"), System.Drawing.Size)
        Me.Label_nFilter.TabIndex = CType(resources.GetObject("Label_nFilter.TabIndex"), Integer)
        Me.Label_nFilter.Text = resources.GetString("Label_nFilter.Text")
        Me.Label_nFilter.TextAlign = CType(resources.GetObject("Label_nFilter.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_nFilter.Visible = CType(resources.GetObject("Label_nFilter.Visible"), Boolean)
        '
        'TB_nFilter
        '
        Me.TB_nFilter.AccessibleDescription = CType(resources.GetObject("TB_nFilter.AccessibleDescription"), String)
        Me.TB_nFilter.AccessibleName = CType(resources.GetObject("TB_nFilter.AccessibleName"), String)
        Me.TB_nFilter.Anchor = CType(resources.GetObject("TB_nFilter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_nFilter.BackgroundImage = CType(resources.GetObject("TB_nFilter.BackgroundImage"), System.Drawing.Image)
        Me.TB_nFilter.Dock = CType(resources.GetObject("TB_nFilter.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_nFilter.Enabled = CType(resources.GetObject("TB_nFilter.Enabled"), Boolean)
        Me.TB_nFilter.Font = CType(resources.GetObject("TB_nFilter.Font"), System.Drawing.Font)
        Me.TB_nFilter.ImeMode = CType(resources.GetObject("TB_nFilter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_nFilter.Location = CType(resources.GetObject("TB_nFilter.Location"), System.Drawing.Point)
        Me.TB_nFilter.Maximum = 127
        Me.TB_nFilter.Name = "TB_nFilter"
        Me.TB_nFilter.Orientation = CType(resources.GetObject("TB_nFilter.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_nFilter.RightToLeft = CType(resources.GetObject("TB_nFilter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_nFilter.Size = CType(resources.GetObject("TB_nFilter.Size"), System.Drawing.Size)
        Me.TB_nFilter.TabIndex = CType(resources.GetObject("TB_nFilter.TabIndex"), Integer)
        Me.TB_nFilter.Text = resources.GetString("TB_nFilter.Text")
        Me.TB_nFilter.TickFrequency = 4
        Me.TB_nFilter.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_nFilter.Visible = CType(resources.GetObject("TB_nFilter.Visible"), Boolean)
        '
        'Label_nKd
        '
        Me.Label_nKd.AccessibleDescription = CType(resources.GetObject("Label_nKd.AccessibleDescription"), String)
        Me.Label_nKd.AccessibleName = CType(resources.GetObject("Label_nKd.AccessibleName"), String)
        Me.Label_nKd.Anchor = CType(resources.GetObject("Label_nKd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_nKd.AutoSize = CType(resources.GetObject("Label_nKd.AutoSize"), Boolean)
        Me.Label_nKd.Dock = CType(resources.GetObject("Label_nKd.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_nKd.Enabled = CType(resources.GetObject("Label_nKd.Enabled"), Boolean)
        Me.Label_nKd.Font = CType(resources.GetObject("Label_nKd.Font"), System.Drawing.Font)
        Me.Label_nKd.Image = CType(resources.GetObject("Label_nKd.Image"), System.Drawing.Image)
        Me.Label_nKd.ImageAlign = CType(resources.GetObject("Label_nKd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_nKd.ImageIndex = CType(resources.GetObject("Label_nKd.ImageIndex"), Integer)
        Me.Label_nKd.ImeMode = CType(resources.GetObject("Label_nKd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_nKd.Location = CType(resources.GetObject("Label_nKd.Location"), System.Drawing.Point)
        Me.Label_nKd.Name = "Label_nKd"
        Me.Label_nKd.RightToLeft = CType(resources.GetObject("Label_nKd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_nKd.Size = CType(resources.GetObject("Label_nKd.Size"), System.Drawing.Size)
        Me.Label_nKd.TabIndex = CType(resources.GetObject("Label_nKd.TabIndex"), Integer)
        Me.Label_nKd.Text = resources.GetString("Label_nKd.Text")
        Me.Label_nKd.TextAlign = CType(resources.GetObject("Label_nKd.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_nKd.Visible = CType(resources.GetObject("Label_nKd.Visible"), Boolean)
        '
        'TB_nKi
        '
        Me.TB_nKi.AccessibleDescription = CType(resources.GetObject("TB_nKi.AccessibleDescription"), String)
        Me.TB_nKi.AccessibleName = CType(resources.GetObject("TB_nKi.AccessibleName"), String)
        Me.TB_nKi.Anchor = CType(resources.GetObject("TB_nKi.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_nKi.BackgroundImage = CType(resources.GetObject("TB_nKi.BackgroundImage"), System.Drawing.Image)
        Me.TB_nKi.Dock = CType(resources.GetObject("TB_nKi.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_nKi.Enabled = CType(resources.GetObject("TB_nKi.Enabled"), Boolean)
        Me.TB_nKi.Font = CType(resources.GetObject("TB_nKi.Font"), System.Drawing.Font)
        Me.TB_nKi.ImeMode = CType(resources.GetObject("TB_nKi.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_nKi.Location = CType(resources.GetObject("TB_nKi.Location"), System.Drawing.Point)
        Me.TB_nKi.Maximum = 127
        Me.TB_nKi.Name = "TB_nKi"
        Me.TB_nKi.Orientation = CType(resources.GetObject("TB_nKi.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_nKi.RightToLeft = CType(resources.GetObject("TB_nKi.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_nKi.Size = CType(resources.GetObject("TB_nKi.Size"), System.Drawing.Size)
        Me.TB_nKi.TabIndex = CType(resources.GetObject("TB_nKi.TabIndex"), Integer)
        Me.TB_nKi.Text = resources.GetString("TB_nKi.Text")
        Me.TB_nKi.TickFrequency = 4
        Me.TB_nKi.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_nKi.Visible = CType(resources.GetObject("TB_nKi.Visible"), Boolean)
        '
        'TB_nKd
        '
        Me.TB_nKd.AccessibleDescription = CType(resources.GetObject("TB_nKd.AccessibleDescription"), String)
        Me.TB_nKd.AccessibleName = CType(resources.GetObject("TB_nKd.AccessibleName"), String)
        Me.TB_nKd.Anchor = CType(resources.GetObject("TB_nKd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_nKd.BackgroundImage = CType(resources.GetObject("TB_nKd.BackgroundImage"), System.Drawing.Image)
        Me.TB_nKd.Dock = CType(resources.GetObject("TB_nKd.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_nKd.Enabled = CType(resources.GetObject("TB_nKd.Enabled"), Boolean)
        Me.TB_nKd.Font = CType(resources.GetObject("TB_nKd.Font"), System.Drawing.Font)
        Me.TB_nKd.ImeMode = CType(resources.GetObject("TB_nKd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_nKd.Location = CType(resources.GetObject("TB_nKd.Location"), System.Drawing.Point)
        Me.TB_nKd.Maximum = 127
        Me.TB_nKd.Name = "TB_nKd"
        Me.TB_nKd.Orientation = CType(resources.GetObject("TB_nKd.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_nKd.RightToLeft = CType(resources.GetObject("TB_nKd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_nKd.Size = CType(resources.GetObject("TB_nKd.Size"), System.Drawing.Size)
        Me.TB_nKd.TabIndex = CType(resources.GetObject("TB_nKd.TabIndex"), Integer)
        Me.TB_nKd.Text = resources.GetString("TB_nKd.Text")
        Me.TB_nKd.TickFrequency = 4
        Me.TB_nKd.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_nKd.Visible = CType(resources.GetObject("TB_nKd.Visible"), Boolean)
        '
        'LB_nKi
        '
        Me.LB_nKi.AccessibleDescription = CType(resources.GetObject("LB_nKi.AccessibleDescription"), String)
        Me.LB_nKi.AccessibleName = CType(resources.GetObject("LB_nKi.AccessibleName"), String)
        Me.LB_nKi.Anchor = CType(resources.GetObject("LB_nKi.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_nKi.AutoSize = CType(resources.GetObject("LB_nKi.AutoSize"), Boolean)
        Me.LB_nKi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_nKi.Dock = CType(resources.GetObject("LB_nKi.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_nKi.Enabled = CType(resources.GetObject("LB_nKi.Enabled"), Boolean)
        Me.LB_nKi.Font = CType(resources.GetObject("LB_nKi.Font"), System.Drawing.Font)
        Me.LB_nKi.Image = CType(resources.GetObject("LB_nKi.Image"), System.Drawing.Image)
        Me.LB_nKi.ImageAlign = CType(resources.GetObject("LB_nKi.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_nKi.ImageIndex = CType(resources.GetObject("LB_nKi.ImageIndex"), Integer)
        Me.LB_nKi.ImeMode = CType(resources.GetObject("LB_nKi.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_nKi.Location = CType(resources.GetObject("LB_nKi.Location"), System.Drawing.Point)
        Me.LB_nKi.Name = "LB_nKi"
        Me.LB_nKi.RightToLeft = CType(resources.GetObject("LB_nKi.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_nKi.Size = CType(resources.GetObject("LB_nKi.Size"), System.Drawing.Size)
        Me.LB_nKi.TabIndex = CType(resources.GetObject("LB_nKi.TabIndex"), Integer)
        Me.LB_nKi.Text = resources.GetString("LB_nKi.Text")
        Me.LB_nKi.TextAlign = CType(resources.GetObject("LB_nKi.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_nKi.Visible = CType(resources.GetObject("LB_nKi.Visible"), Boolean)
        '
        'LB_nKp
        '
        Me.LB_nKp.AccessibleDescription = CType(resources.GetObject("LB_nKp.AccessibleDescription"), String)
        Me.LB_nKp.AccessibleName = CType(resources.GetObject("LB_nKp.AccessibleName"), String)
        Me.LB_nKp.Anchor = CType(resources.GetObject("LB_nKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_nKp.AutoSize = CType(resources.GetObject("LB_nKp.AutoSize"), Boolean)
        Me.LB_nKp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_nKp.Dock = CType(resources.GetObject("LB_nKp.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_nKp.Enabled = CType(resources.GetObject("LB_nKp.Enabled"), Boolean)
        Me.LB_nKp.Font = CType(resources.GetObject("LB_nKp.Font"), System.Drawing.Font)
        Me.LB_nKp.Image = CType(resources.GetObject("LB_nKp.Image"), System.Drawing.Image)
        Me.LB_nKp.ImageAlign = CType(resources.GetObject("LB_nKp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_nKp.ImageIndex = CType(resources.GetObject("LB_nKp.ImageIndex"), Integer)
        Me.LB_nKp.ImeMode = CType(resources.GetObject("LB_nKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_nKp.Location = CType(resources.GetObject("LB_nKp.Location"), System.Drawing.Point)
        Me.LB_nKp.Name = "LB_nKp"
        Me.LB_nKp.RightToLeft = CType(resources.GetObject("LB_nKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_nKp.Size = CType(resources.GetObject("LB_nKp.Size"), System.Drawing.Size)
        Me.LB_nKp.TabIndex = CType(resources.GetObject("LB_nKp.TabIndex"), Integer)
        Me.LB_nKp.Text = resources.GetString("LB_nKp.Text")
        Me.LB_nKp.TextAlign = CType(resources.GetObject("LB_nKp.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_nKp.Visible = CType(resources.GetObject("LB_nKp.Visible"), Boolean)
        '
        'LB_nFilter
        '
        Me.LB_nFilter.AccessibleDescription = CType(resources.GetObject("LB_nFilter.AccessibleDescription"), String)
        Me.LB_nFilter.AccessibleName = CType(resources.GetObject("LB_nFilter.AccessibleName"), String)
        Me.LB_nFilter.Anchor = CType(resources.GetObject("LB_nFilter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_nFilter.AutoSize = CType(resources.GetObject("LB_nFilter.AutoSize"), Boolean)
        Me.LB_nFilter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_nFilter.Dock = CType(resources.GetObject("LB_nFilter.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_nFilter.Enabled = CType(resources.GetObject("LB_nFilter.Enabled"), Boolean)
        Me.LB_nFilter.Font = CType(resources.GetObject("LB_nFilter.Font"), System.Drawing.Font)
        Me.LB_nFilter.Image = CType(resources.GetObject("LB_nFilter.Image"), System.Drawing.Image)
        Me.LB_nFilter.ImageAlign = CType(resources.GetObject("LB_nFilter.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_nFilter.ImageIndex = CType(resources.GetObject("LB_nFilter.ImageIndex"), Integer)
        Me.LB_nFilter.ImeMode = CType(resources.GetObject("LB_nFilter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_nFilter.Location = CType(resources.GetObject("LB_nFilter.Location"), System.Drawing.Point)
        Me.LB_nFilter.Name = "LB_nFilter"
        Me.LB_nFilter.RightToLeft = CType(resources.GetObject("LB_nFilter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_nFilter.Size = CType(resources.GetObject("LB_nFilter.Size"), System.Drawing.Size)
        Me.LB_nFilter.TabIndex = CType(resources.GetObject("LB_nFilter.TabIndex"), Integer)
        Me.LB_nFilter.Text = resources.GetString("LB_nFilter.Text")
        Me.LB_nFilter.TextAlign = CType(resources.GetObject("LB_nFilter.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_nFilter.Visible = CType(resources.GetObject("LB_nFilter.Visible"), Boolean)
        '
        'LB_nKd
        '
        Me.LB_nKd.AccessibleDescription = CType(resources.GetObject("LB_nKd.AccessibleDescription"), String)
        Me.LB_nKd.AccessibleName = CType(resources.GetObject("LB_nKd.AccessibleName"), String)
        Me.LB_nKd.Anchor = CType(resources.GetObject("LB_nKd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_nKd.AutoSize = CType(resources.GetObject("LB_nKd.AutoSize"), Boolean)
        Me.LB_nKd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_nKd.Dock = CType(resources.GetObject("LB_nKd.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_nKd.Enabled = CType(resources.GetObject("LB_nKd.Enabled"), Boolean)
        Me.LB_nKd.Font = CType(resources.GetObject("LB_nKd.Font"), System.Drawing.Font)
        Me.LB_nKd.Image = CType(resources.GetObject("LB_nKd.Image"), System.Drawing.Image)
        Me.LB_nKd.ImageAlign = CType(resources.GetObject("LB_nKd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_nKd.ImageIndex = CType(resources.GetObject("LB_nKd.ImageIndex"), Integer)
        Me.LB_nKd.ImeMode = CType(resources.GetObject("LB_nKd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_nKd.Location = CType(resources.GetObject("LB_nKd.Location"), System.Drawing.Point)
        Me.LB_nKd.Name = "LB_nKd"
        Me.LB_nKd.RightToLeft = CType(resources.GetObject("LB_nKd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_nKd.Size = CType(resources.GetObject("LB_nKd.Size"), System.Drawing.Size)
        Me.LB_nKd.TabIndex = CType(resources.GetObject("LB_nKd.TabIndex"), Integer)
        Me.LB_nKd.Text = resources.GetString("LB_nKd.Text")
        Me.LB_nKd.TextAlign = CType(resources.GetObject("LB_nKd.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_nKd.Visible = CType(resources.GetObject("LB_nKd.Visible"), Boolean)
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
        'GB_SpdContParam
        '
        Me.GB_SpdContParam.AccessibleDescription = CType(resources.GetObject("GB_SpdContParam.AccessibleDescription"), String)
        Me.GB_SpdContParam.AccessibleName = CType(resources.GetObject("GB_SpdContParam.AccessibleName"), String)
        Me.GB_SpdContParam.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.GB_SpdContParam.Anchor = CType(resources.GetObject("GB_SpdContParam.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_SpdContParam.BackgroundImage = CType(resources.GetObject("GB_SpdContParam.BackgroundImage"), System.Drawing.Image)
        Me.GB_SpdContParam.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_nKd, Me.Label_nFilter, Me.LB_nKi, Me.TB_nKi, Me.TB_nFilter, Me.LB_nKp, Me.Label_nKp, Me.LB_nFilter, Me.Label_nKi, Me.TB_nKd, Me.Label_nKd, Me.TB_nKp})
        Me.GB_SpdContParam.Dock = CType(resources.GetObject("GB_SpdContParam.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_SpdContParam.Enabled = CType(resources.GetObject("GB_SpdContParam.Enabled"), Boolean)
        Me.GB_SpdContParam.Font = CType(resources.GetObject("GB_SpdContParam.Font"), System.Drawing.Font)
        Me.GB_SpdContParam.ImeMode = CType(resources.GetObject("GB_SpdContParam.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_SpdContParam.Location = CType(resources.GetObject("GB_SpdContParam.Location"), System.Drawing.Point)
        Me.GB_SpdContParam.Name = "GB_SpdContParam"
        Me.GB_SpdContParam.RightToLeft = CType(resources.GetObject("GB_SpdContParam.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_SpdContParam.Size = CType(resources.GetObject("GB_SpdContParam.Size"), System.Drawing.Size)
        Me.GB_SpdContParam.TabIndex = CType(resources.GetObject("GB_SpdContParam.TabIndex"), Integer)
        Me.GB_SpdContParam.TabStop = False
        Me.GB_SpdContParam.Text = resources.GetString("GB_SpdContParam.Text")
        Me.GB_SpdContParam.Visible = CType(resources.GetObject("GB_SpdContParam.Visible"), Boolean)
        '
        'ParamDrehzahlregler
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_SpdContParam})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamDrehzahlregler"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_nKp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_nFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_nKi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_nKd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_SpdContParam.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
