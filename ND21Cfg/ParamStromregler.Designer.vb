Imports System.ComponentModel
Imports System.Text
Partial Class ParamStromregler
    Inherits C_ParamPage

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents RTB_Note As System.Windows.Forms.RichTextBox
    Friend WithEvents LB_iKi As System.Windows.Forms.Label
    Friend WithEvents LB_iKp As System.Windows.Forms.Label
    Friend WithEvents TB_iKp As System.Windows.Forms.TrackBar
    Friend WithEvents Label_iKi As System.Windows.Forms.Label
    Friend WithEvents Label_iKp As System.Windows.Forms.Label
    Friend WithEvents GB_CurrentControl As System.Windows.Forms.GroupBox
    Friend WithEvents TB_iKi As System.Windows.Forms.TrackBar
    Friend WithEvents BN_WriteToEEP As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamStromregler))
        Me.LB_iKi = New System.Windows.Forms.Label
        Me.LB_iKp = New System.Windows.Forms.Label
        Me.Label_iKi = New System.Windows.Forms.Label
        Me.Label_iKp = New System.Windows.Forms.Label
        Me.TB_iKi = New System.Windows.Forms.TrackBar
        Me.TB_iKp = New System.Windows.Forms.TrackBar
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_CurrentControl = New System.Windows.Forms.GroupBox
        Me.RTB_Note = New System.Windows.Forms.RichTextBox
        Me.BN_WriteToEEP = New System.Windows.Forms.Button
        CType(Me.TB_iKi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_iKp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_CurrentControl.SuspendLayout()
        Me.SuspendLayout()
        Me.LB_iKi.AccessibleDescription = CType(resources.GetObject("LB_iKi.AccessibleDescription"), String)
        Me.LB_iKi.AccessibleName = CType(resources.GetObject("LB_iKi.AccessibleName"), String)
        Me.LB_iKi.Anchor = CType(resources.GetObject("LB_iKi.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_iKi.AutoSize = CType(resources.GetObject("LB_iKi.AutoSize"), Boolean)
        Me.LB_iKi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_iKi.Dock = CType(resources.GetObject("LB_iKi.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_iKi.Enabled = CType(resources.GetObject("LB_iKi.Enabled"), Boolean)
        Me.LB_iKi.Font = CType(resources.GetObject("LB_iKi.Font"), System.Drawing.Font)
        Me.LB_iKi.Image = CType(resources.GetObject("LB_iKi.Image"), System.Drawing.Image)
        Me.LB_iKi.ImageAlign = CType(resources.GetObject("LB_iKi.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKi.ImageIndex = CType(resources.GetObject("LB_iKi.ImageIndex"), Integer)
        Me.LB_iKi.ImeMode = CType(resources.GetObject("LB_iKi.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_iKi.Location = CType(resources.GetObject("LB_iKi.Location"), System.Drawing.Point)
        Me.LB_iKi.Name = "LB_iKi"
        Me.LB_iKi.RightToLeft = CType(resources.GetObject("LB_iKi.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_iKi.Size = CType(resources.GetObject("LB_iKi.Size"), System.Drawing.Size)
        Me.LB_iKi.TabIndex = CType(resources.GetObject("LB_iKi.TabIndex"), Integer)
        Me.LB_iKi.Text = resources.GetString("LB_iKi.Text")
        Me.LB_iKi.TextAlign = CType(resources.GetObject("LB_iKi.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKi.Visible = CType(resources.GetObject("LB_iKi.Visible"), Boolean)
        Me.LB_iKp.AccessibleDescription = CType(resources.GetObject("LB_iKp.AccessibleDescription"), String)
        Me.LB_iKp.AccessibleName = CType(resources.GetObject("LB_iKp.AccessibleName"), String)
        Me.LB_iKp.Anchor = CType(resources.GetObject("LB_iKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_iKp.AutoSize = CType(resources.GetObject("LB_iKp.AutoSize"), Boolean)
        Me.LB_iKp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_iKp.Dock = CType(resources.GetObject("LB_iKp.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_iKp.Enabled = CType(resources.GetObject("LB_iKp.Enabled"), Boolean)
        Me.LB_iKp.Font = CType(resources.GetObject("LB_iKp.Font"), System.Drawing.Font)
        Me.LB_iKp.Image = CType(resources.GetObject("LB_iKp.Image"), System.Drawing.Image)
        Me.LB_iKp.ImageAlign = CType(resources.GetObject("LB_iKp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKp.ImageIndex = CType(resources.GetObject("LB_iKp.ImageIndex"), Integer)
        Me.LB_iKp.ImeMode = CType(resources.GetObject("LB_iKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_iKp.Location = CType(resources.GetObject("LB_iKp.Location"), System.Drawing.Point)
        Me.LB_iKp.Name = "LB_iKp"
        Me.LB_iKp.RightToLeft = CType(resources.GetObject("LB_iKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_iKp.Size = CType(resources.GetObject("LB_iKp.Size"), System.Drawing.Size)
        Me.LB_iKp.TabIndex = CType(resources.GetObject("LB_iKp.TabIndex"), Integer)
        Me.LB_iKp.Text = resources.GetString("LB_iKp.Text")
        Me.LB_iKp.TextAlign = CType(resources.GetObject("LB_iKp.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKp.Visible = CType(resources.GetObject("LB_iKp.Visible"), Boolean)
        Me.Label_iKi.AccessibleDescription = CType(resources.GetObject("Label_iKi.AccessibleDescription"), String)
        Me.Label_iKi.AccessibleName = CType(resources.GetObject("Label_iKi.AccessibleName"), String)
        Me.Label_iKi.Anchor = CType(resources.GetObject("Label_iKi.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_iKi.AutoSize = CType(resources.GetObject("Label_iKi.AutoSize"), Boolean)
        Me.Label_iKi.Dock = CType(resources.GetObject("Label_iKi.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_iKi.Enabled = CType(resources.GetObject("Label_iKi.Enabled"), Boolean)
        Me.Label_iKi.Font = CType(resources.GetObject("Label_iKi.Font"), System.Drawing.Font)
        Me.Label_iKi.Image = CType(resources.GetObject("Label_iKi.Image"), System.Drawing.Image)
        Me.Label_iKi.ImageAlign = CType(resources.GetObject("Label_iKi.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_iKi.ImageIndex = CType(resources.GetObject("Label_iKi.ImageIndex"), Integer)
        Me.Label_iKi.ImeMode = CType(resources.GetObject("Label_iKi.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_iKi.Location = CType(resources.GetObject("Label_iKi.Location"), System.Drawing.Point)
        Me.Label_iKi.Name = "Label_iKi"
        Me.Label_iKi.RightToLeft = CType(resources.GetObject("Label_iKi.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_iKi.Size = CType(resources.GetObject("Label_iKi.Size"), System.Drawing.Size)
        Me.Label_iKi.TabIndex = CType(resources.GetObject("Label_iKi.TabIndex"), Integer)
        Me.Label_iKi.Text = resources.GetString("Label_iKi.Text")
        Me.Label_iKi.TextAlign = CType(resources.GetObject("Label_iKi.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_iKi.Visible = CType(resources.GetObject("Label_iKi.Visible"), Boolean)
        Me.Label_iKp.AccessibleDescription = CType(resources.GetObject("Label_iKp.AccessibleDescription"), String)
        Me.Label_iKp.AccessibleName = CType(resources.GetObject("Label_iKp.AccessibleName"), String)
        Me.Label_iKp.Anchor = CType(resources.GetObject("Label_iKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_iKp.AutoSize = CType(resources.GetObject("Label_iKp.AutoSize"), Boolean)
        Me.Label_iKp.Dock = CType(resources.GetObject("Label_iKp.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_iKp.Enabled = CType(resources.GetObject("Label_iKp.Enabled"), Boolean)
        Me.Label_iKp.Font = CType(resources.GetObject("Label_iKp.Font"), System.Drawing.Font)
        Me.Label_iKp.Image = CType(resources.GetObject("Label_iKp.Image"), System.Drawing.Image)
        Me.Label_iKp.ImageAlign = CType(resources.GetObject("Label_iKp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_iKp.ImageIndex = CType(resources.GetObject("Label_iKp.ImageIndex"), Integer)
        Me.Label_iKp.ImeMode = CType(resources.GetObject("Label_iKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_iKp.Location = CType(resources.GetObject("Label_iKp.Location"), System.Drawing.Point)
        Me.Label_iKp.Name = "Label_iKp"
        Me.Label_iKp.RightToLeft = CType(resources.GetObject("Label_iKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_iKp.Size = CType(resources.GetObject("Label_iKp.Size"), System.Drawing.Size)
        Me.Label_iKp.TabIndex = CType(resources.GetObject("Label_iKp.TabIndex"), Integer)
        Me.Label_iKp.Text = resources.GetString("Label_iKp.Text")
        Me.Label_iKp.TextAlign = CType(resources.GetObject("Label_iKp.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_iKp.Visible = CType(resources.GetObject("Label_iKp.Visible"), Boolean)
        Me.TB_iKi.AccessibleDescription = CType(resources.GetObject("TB_iKi.AccessibleDescription"), String)
        Me.TB_iKi.AccessibleName = CType(resources.GetObject("TB_iKi.AccessibleName"), String)
        Me.TB_iKi.Anchor = CType(resources.GetObject("TB_iKi.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_iKi.BackgroundImage = CType(resources.GetObject("TB_iKi.BackgroundImage"), System.Drawing.Image)
        Me.TB_iKi.Dock = CType(resources.GetObject("TB_iKi.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_iKi.Enabled = CType(resources.GetObject("TB_iKi.Enabled"), Boolean)
        Me.TB_iKi.Font = CType(resources.GetObject("TB_iKi.Font"), System.Drawing.Font)
        Me.TB_iKi.ImeMode = CType(resources.GetObject("TB_iKi.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_iKi.Location = CType(resources.GetObject("TB_iKi.Location"), System.Drawing.Point)
        Me.TB_iKi.Maximum = 32
        Me.TB_iKi.Name = "TB_iKi"
        Me.TB_iKi.Orientation = CType(resources.GetObject("TB_iKi.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_iKi.RightToLeft = CType(resources.GetObject("TB_iKi.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_iKi.Size = CType(resources.GetObject("TB_iKi.Size"), System.Drawing.Size)
        Me.TB_iKi.TabIndex = CType(resources.GetObject("TB_iKi.TabIndex"), Integer)
        Me.TB_iKi.Text = resources.GetString("TB_iKi.Text")
        Me.TB_iKi.TickFrequency = 4
        Me.TB_iKi.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_iKi.Visible = CType(resources.GetObject("TB_iKi.Visible"), Boolean)
        Me.TB_iKp.AccessibleDescription = CType(resources.GetObject("TB_iKp.AccessibleDescription"), String)
        Me.TB_iKp.AccessibleName = CType(resources.GetObject("TB_iKp.AccessibleName"), String)
        Me.TB_iKp.Anchor = CType(resources.GetObject("TB_iKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_iKp.BackgroundImage = CType(resources.GetObject("TB_iKp.BackgroundImage"), System.Drawing.Image)
        Me.TB_iKp.Dock = CType(resources.GetObject("TB_iKp.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_iKp.Enabled = CType(resources.GetObject("TB_iKp.Enabled"), Boolean)
        Me.TB_iKp.Font = CType(resources.GetObject("TB_iKp.Font"), System.Drawing.Font)
        Me.TB_iKp.ImeMode = CType(resources.GetObject("TB_iKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_iKp.Location = CType(resources.GetObject("TB_iKp.Location"), System.Drawing.Point)
        Me.TB_iKp.Maximum = 255
        Me.TB_iKp.Name = "TB_iKp"
        Me.TB_iKp.Orientation = CType(resources.GetObject("TB_iKp.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_iKp.RightToLeft = CType(resources.GetObject("TB_iKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_iKp.Size = CType(resources.GetObject("TB_iKp.Size"), System.Drawing.Size)
        Me.TB_iKp.TabIndex = CType(resources.GetObject("TB_iKp.TabIndex"), Integer)
        Me.TB_iKp.Text = resources.GetString("TB_iKp.Text")
        Me.TB_iKp.TickFrequency = 16
        Me.TB_iKp.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_iKp.Visible = CType(resources.GetObject("TB_iKp.Visible"), Boolean)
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
        Me.GB_CurrentControl.AccessibleDescription = CType(resources.GetObject("GB_CurrentControl.AccessibleDescription"), String)
        Me.GB_CurrentControl.AccessibleName = CType(resources.GetObject("GB_CurrentControl.AccessibleName"), String)
        Me.GB_CurrentControl.Anchor = CType(resources.GetObject("GB_CurrentControl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_CurrentControl.BackgroundImage = CType(resources.GetObject("GB_CurrentControl.BackgroundImage"), System.Drawing.Image)
        Me.GB_CurrentControl.Controls.AddRange(New System.Windows.Forms.Control() {Me.RTB_Note, Me.BN_WriteToEEP, Me.TB_iKi, Me.Label_iKp, Me.Label_iKi, Me.LB_iKp, Me.LB_iKi, Me.TB_iKp})
        Me.GB_CurrentControl.Dock = CType(resources.GetObject("GB_CurrentControl.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_CurrentControl.Enabled = CType(resources.GetObject("GB_CurrentControl.Enabled"), Boolean)
        Me.GB_CurrentControl.Font = CType(resources.GetObject("GB_CurrentControl.Font"), System.Drawing.Font)
        Me.GB_CurrentControl.ImeMode = CType(resources.GetObject("GB_CurrentControl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_CurrentControl.Location = CType(resources.GetObject("GB_CurrentControl.Location"), System.Drawing.Point)
        Me.GB_CurrentControl.Name = "GB_CurrentControl"
        Me.GB_CurrentControl.RightToLeft = CType(resources.GetObject("GB_CurrentControl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_CurrentControl.Size = CType(resources.GetObject("GB_CurrentControl.Size"), System.Drawing.Size)
        Me.GB_CurrentControl.TabIndex = CType(resources.GetObject("GB_CurrentControl.TabIndex"), Integer)
        Me.GB_CurrentControl.TabStop = False
        Me.GB_CurrentControl.Text = resources.GetString("GB_CurrentControl.Text")
        Me.GB_CurrentControl.Visible = CType(resources.GetObject("GB_CurrentControl.Visible"), Boolean)
        Me.RTB_Note.AccessibleDescription = CType(resources.GetObject("RTB_Note.AccessibleDescription"), String)
        Me.RTB_Note.AccessibleName = CType(resources.GetObject("RTB_Note.AccessibleName"), String)
        Me.RTB_Note.Anchor = CType(resources.GetObject("RTB_Note.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RTB_Note.AutoSize = CType(resources.GetObject("RTB_Note.AutoSize"), Boolean)
        Me.RTB_Note.BackColor = System.Drawing.SystemColors.Control
        Me.RTB_Note.BackgroundImage = CType(resources.GetObject("RTB_Note.BackgroundImage"), System.Drawing.Image)
        Me.RTB_Note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTB_Note.BulletIndent = CType(resources.GetObject("RTB_Note.BulletIndent"), Integer)
        Me.RTB_Note.Dock = CType(resources.GetObject("RTB_Note.Dock"), System.Windows.Forms.DockStyle)
        Me.RTB_Note.Enabled = CType(resources.GetObject("RTB_Note.Enabled"), Boolean)
        Me.RTB_Note.Font = CType(resources.GetObject("RTB_Note.Font"), System.Drawing.Font)
        Me.RTB_Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RTB_Note.ImeMode = CType(resources.GetObject("RTB_Note.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RTB_Note.Location = CType(resources.GetObject("RTB_Note.Location"), System.Drawing.Point)
        Me.RTB_Note.MaxLength = CType(resources.GetObject("RTB_Note.MaxLength"), Integer)
        Me.RTB_Note.Multiline = CType(resources.GetObject("RTB_Note.Multiline"), Boolean)
        Me.RTB_Note.Name = "RTB_Note"
        Me.RTB_Note.ReadOnly = True
        Me.RTB_Note.RightMargin = CType(resources.GetObject("RTB_Note.RightMargin"), Integer)
        Me.RTB_Note.RightToLeft = CType(resources.GetObject("RTB_Note.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RTB_Note.ScrollBars = CType(resources.GetObject("RTB_Note.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.RTB_Note.ShowSelectionMargin = True
        Me.RTB_Note.Size = CType(resources.GetObject("RTB_Note.Size"), System.Drawing.Size)
        Me.RTB_Note.TabIndex = CType(resources.GetObject("RTB_Note.TabIndex"), Integer)
        Me.RTB_Note.Text = resources.GetString("RTB_Note.Text")
        Me.RTB_Note.Visible = CType(resources.GetObject("RTB_Note.Visible"), Boolean)
        Me.RTB_Note.WordWrap = CType(resources.GetObject("RTB_Note.WordWrap"), Boolean)
        Me.RTB_Note.ZoomFactor = CType(resources.GetObject("RTB_Note.ZoomFactor"), Single)
        Me.BN_WriteToEEP.AccessibleDescription = CType(resources.GetObject("BN_WriteToEEP.AccessibleDescription"), String)
        Me.BN_WriteToEEP.AccessibleName = CType(resources.GetObject("BN_WriteToEEP.AccessibleName"), String)
        Me.BN_WriteToEEP.Anchor = CType(resources.GetObject("BN_WriteToEEP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_WriteToEEP.BackgroundImage = CType(resources.GetObject("BN_WriteToEEP.BackgroundImage"), System.Drawing.Image)
        Me.BN_WriteToEEP.Dock = CType(resources.GetObject("BN_WriteToEEP.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_WriteToEEP.Enabled = CType(resources.GetObject("BN_WriteToEEP.Enabled"), Boolean)
        Me.BN_WriteToEEP.FlatStyle = CType(resources.GetObject("BN_WriteToEEP.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_WriteToEEP.Font = CType(resources.GetObject("BN_WriteToEEP.Font"), System.Drawing.Font)
        Me.BN_WriteToEEP.Image = CType(resources.GetObject("BN_WriteToEEP.Image"), System.Drawing.Image)
        Me.BN_WriteToEEP.ImageAlign = CType(resources.GetObject("BN_WriteToEEP.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_WriteToEEP.ImageIndex = CType(resources.GetObject("BN_WriteToEEP.ImageIndex"), Integer)
        Me.BN_WriteToEEP.ImeMode = CType(resources.GetObject("BN_WriteToEEP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_WriteToEEP.Location = CType(resources.GetObject("BN_WriteToEEP.Location"), System.Drawing.Point)
        Me.BN_WriteToEEP.Name = "BN_WriteToEEP"
        Me.BN_WriteToEEP.RightToLeft = CType(resources.GetObject("BN_WriteToEEP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_WriteToEEP.Size = CType(resources.GetObject("BN_WriteToEEP.Size"), System.Drawing.Size)
        Me.BN_WriteToEEP.TabIndex = CType(resources.GetObject("BN_WriteToEEP.TabIndex"), Integer)
        Me.BN_WriteToEEP.Text = resources.GetString("BN_WriteToEEP.Text")
        Me.BN_WriteToEEP.TextAlign = CType(resources.GetObject("BN_WriteToEEP.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_WriteToEEP.Visible = CType(resources.GetObject("BN_WriteToEEP.Visible"), Boolean)
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_CurrentControl})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamStromregler"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_iKi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_iKp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_CurrentControl.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
