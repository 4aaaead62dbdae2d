Partial Class ParamDrehzahlMax
    Inherits C_ParamPage

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_MaxDrehzahl As System.Windows.Forms.TrackBar
    Friend WithEvents GB_MaxSpeed As System.Windows.Forms.GroupBox
    Friend WithEvents LB_SpeedVal As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamDrehzahlMax))
        Me.TB_MaxDrehzahl = New System.Windows.Forms.TrackBar
        Me.GB_MaxSpeed = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LB_SpeedVal = New System.Windows.Forms.Label
        Me.LB_Upm1 = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        CType(Me.TB_MaxDrehzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_MaxSpeed.SuspendLayout()
        Me.SuspendLayout()
        '
        'TB_MaxDrehzahl
        '
        Me.TB_MaxDrehzahl.AccessibleDescription = CType(resources.GetObject("TB_MaxDrehzahl.AccessibleDescription"), String)
        Me.TB_MaxDrehzahl.AccessibleName = CType(resources.GetObject("TB_MaxDrehzahl.AccessibleName"), String)
        Me.TB_MaxDrehzahl.Anchor = CType(resources.GetObject("TB_MaxDrehzahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_MaxDrehzahl.BackgroundImage = CType(resources.GetObject("TB_MaxDrehzahl.BackgroundImage"), System.Drawing.Image)
        Me.TB_MaxDrehzahl.Dock = CType(resources.GetObject("TB_MaxDrehzahl.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_MaxDrehzahl.Enabled = CType(resources.GetObject("TB_MaxDrehzahl.Enabled"), Boolean)
        Me.TB_MaxDrehzahl.Font = CType(resources.GetObject("TB_MaxDrehzahl.Font"), System.Drawing.Font)
        Me.TB_MaxDrehzahl.ImeMode = CType(resources.GetObject("TB_MaxDrehzahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_MaxDrehzahl.LargeChange = 600
        Me.TB_MaxDrehzahl.Location = CType(resources.GetObject("TB_MaxDrehzahl.Location"), System.Drawing.Point)
        Me.TB_MaxDrehzahl.Maximum = 6000
        Me.TB_MaxDrehzahl.Name = "TB_MaxDrehzahl"
        Me.TB_MaxDrehzahl.Orientation = CType(resources.GetObject("TB_MaxDrehzahl.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_MaxDrehzahl.RightToLeft = CType(resources.GetObject("TB_MaxDrehzahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_MaxDrehzahl.Size = CType(resources.GetObject("TB_MaxDrehzahl.Size"), System.Drawing.Size)
        Me.TB_MaxDrehzahl.SmallChange = 100
        Me.TB_MaxDrehzahl.TabIndex = CType(resources.GetObject("TB_MaxDrehzahl.TabIndex"), Integer)
        Me.TB_MaxDrehzahl.Text = resources.GetString("TB_MaxDrehzahl.Text")
        Me.TB_MaxDrehzahl.TickFrequency = 300
        Me.TB_MaxDrehzahl.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_MaxDrehzahl.Visible = CType(resources.GetObject("TB_MaxDrehzahl.Visible"), Boolean)
        '
        'GB_MaxSpeed
        '
        Me.GB_MaxSpeed.AccessibleDescription = CType(resources.GetObject("GB_MaxSpeed.AccessibleDescription"), String)
        Me.GB_MaxSpeed.AccessibleName = CType(resources.GetObject("GB_MaxSpeed.AccessibleName"), String)
        Me.GB_MaxSpeed.Anchor = CType(resources.GetObject("GB_MaxSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_MaxSpeed.BackgroundImage = CType(resources.GetObject("GB_MaxSpeed.BackgroundImage"), System.Drawing.Image)
        Me.GB_MaxSpeed.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.LB_SpeedVal, Me.TB_MaxDrehzahl, Me.LB_Upm1})
        Me.GB_MaxSpeed.Dock = CType(resources.GetObject("GB_MaxSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_MaxSpeed.Enabled = CType(resources.GetObject("GB_MaxSpeed.Enabled"), Boolean)
        Me.GB_MaxSpeed.Font = CType(resources.GetObject("GB_MaxSpeed.Font"), System.Drawing.Font)
        Me.GB_MaxSpeed.ImeMode = CType(resources.GetObject("GB_MaxSpeed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_MaxSpeed.Location = CType(resources.GetObject("GB_MaxSpeed.Location"), System.Drawing.Point)
        Me.GB_MaxSpeed.Name = "GB_MaxSpeed"
        Me.GB_MaxSpeed.RightToLeft = CType(resources.GetObject("GB_MaxSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_MaxSpeed.Size = CType(resources.GetObject("GB_MaxSpeed.Size"), System.Drawing.Size)
        Me.GB_MaxSpeed.TabIndex = CType(resources.GetObject("GB_MaxSpeed.TabIndex"), Integer)
        Me.GB_MaxSpeed.TabStop = False
        Me.GB_MaxSpeed.Text = resources.GetString("GB_MaxSpeed.Text")
        Me.GB_MaxSpeed.Visible = CType(resources.GetObject("GB_MaxSpeed.Visible"), Boolean)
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
        'LB_SpeedVal
        '
        Me.LB_SpeedVal.AccessibleDescription = CType(resources.GetObject("LB_SpeedVal.AccessibleDescription"), String)
        Me.LB_SpeedVal.AccessibleName = CType(resources.GetObject("LB_SpeedVal.AccessibleName"), String)
        Me.LB_SpeedVal.Anchor = CType(resources.GetObject("LB_SpeedVal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_SpeedVal.AutoSize = CType(resources.GetObject("LB_SpeedVal.AutoSize"), Boolean)
        Me.LB_SpeedVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_SpeedVal.Dock = CType(resources.GetObject("LB_SpeedVal.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_SpeedVal.Enabled = CType(resources.GetObject("LB_SpeedVal.Enabled"), Boolean)
        Me.LB_SpeedVal.Font = CType(resources.GetObject("LB_SpeedVal.Font"), System.Drawing.Font)
        Me.LB_SpeedVal.Image = CType(resources.GetObject("LB_SpeedVal.Image"), System.Drawing.Image)
        Me.LB_SpeedVal.ImageAlign = CType(resources.GetObject("LB_SpeedVal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_SpeedVal.ImageIndex = CType(resources.GetObject("LB_SpeedVal.ImageIndex"), Integer)
        Me.LB_SpeedVal.ImeMode = CType(resources.GetObject("LB_SpeedVal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_SpeedVal.Location = CType(resources.GetObject("LB_SpeedVal.Location"), System.Drawing.Point)
        Me.LB_SpeedVal.Name = "LB_SpeedVal"
        Me.LB_SpeedVal.RightToLeft = CType(resources.GetObject("LB_SpeedVal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_SpeedVal.Size = CType(resources.GetObject("LB_SpeedVal.Size"), System.Drawing.Size)
        Me.LB_SpeedVal.TabIndex = CType(resources.GetObject("LB_SpeedVal.TabIndex"), Integer)
        Me.LB_SpeedVal.Text = resources.GetString("LB_SpeedVal.Text")
        Me.LB_SpeedVal.TextAlign = CType(resources.GetObject("LB_SpeedVal.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_SpeedVal.Visible = CType(resources.GetObject("LB_SpeedVal.Visible"), Boolean)
        '
        'LB_Upm1
        '
        Me.LB_Upm1.AccessibleDescription = CType(resources.GetObject("LB_Upm1.AccessibleDescription"), String)
        Me.LB_Upm1.AccessibleName = CType(resources.GetObject("LB_Upm1.AccessibleName"), String)
        Me.LB_Upm1.Anchor = CType(resources.GetObject("LB_Upm1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Upm1.AutoSize = CType(resources.GetObject("LB_Upm1.AutoSize"), Boolean)
        Me.LB_Upm1.Dock = CType(resources.GetObject("LB_Upm1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Upm1.Enabled = CType(resources.GetObject("LB_Upm1.Enabled"), Boolean)
        Me.LB_Upm1.Font = CType(resources.GetObject("LB_Upm1.Font"), System.Drawing.Font)
        Me.LB_Upm1.Image = CType(resources.GetObject("LB_Upm1.Image"), System.Drawing.Image)
        Me.LB_Upm1.ImageAlign = CType(resources.GetObject("LB_Upm1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Upm1.ImageIndex = CType(resources.GetObject("LB_Upm1.ImageIndex"), Integer)
        Me.LB_Upm1.ImeMode = CType(resources.GetObject("LB_Upm1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Upm1.Location = CType(resources.GetObject("LB_Upm1.Location"), System.Drawing.Point)
        Me.LB_Upm1.Name = "LB_Upm1"
        Me.LB_Upm1.RightToLeft = CType(resources.GetObject("LB_Upm1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Upm1.Size = CType(resources.GetObject("LB_Upm1.Size"), System.Drawing.Size)
        Me.LB_Upm1.TabIndex = CType(resources.GetObject("LB_Upm1.TabIndex"), Integer)
        Me.LB_Upm1.Text = resources.GetString("LB_Upm1.Text")
        Me.LB_Upm1.TextAlign = CType(resources.GetObject("LB_Upm1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Upm1.Visible = CType(resources.GetObject("LB_Upm1.Visible"), Boolean)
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
        'ParamDrehzahlMax
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_MaxSpeed})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamDrehzahlMax"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_MaxDrehzahl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_MaxSpeed.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents LB_Upm1 As System.Windows.Forms.Label

End Class
