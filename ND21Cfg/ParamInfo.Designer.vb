Partial Public Class ParamInfo

    ' Wird vom Konstruktor nicht aufgerufen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Nehmen Sie nach dem Aufruf der Dispose()-Methode hier Bereinigungen vor.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ' Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    ' Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    ' Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamInfo))
        Me.LB_BS_passiv = New System.Windows.Forms.Label
        Me.LB_BS_aktiv = New System.Windows.Forms.Label
        Me.LB_LBetriebstunden = New System.Windows.Forms.Label
        Me.LB_EEPDate = New System.Windows.Forms.Label
        Me.LB_LEEPDate = New System.Windows.Forms.Label
        Me.LB_Typ = New System.Windows.Forms.Label
        Me.LB_LGeraettyp = New System.Windows.Forms.Label
        Me.LB_Seriennummer = New System.Windows.Forms.Label
        Me.LB_LSeriennummer = New System.Windows.Forms.Label
        Me.LB_LPositioniersteurung = New System.Windows.Forms.Label
        Me.LB_Positionier = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.BN_Refresh = New System.Windows.Forms.Button
        Me.GB_Info = New System.Windows.Forms.GroupBox
        Me.LB_LCurrent = New System.Windows.Forms.Label
        Me.LB_NominalCurrent = New System.Windows.Forms.Label
        Me.LB_MaxCurrent = New System.Windows.Forms.Label
        Me.LB_LMaxCurrent = New System.Windows.Forms.Label
        Me.LB_LAsic = New System.Windows.Forms.Label
        Me.LB_AsicVer = New System.Windows.Forms.Label
        Me.LB_EncoderEmulation = New System.Windows.Forms.Label
        Me.LB_LEncoder = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GB_Info.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_BS_passiv
        '
        Me.LB_BS_passiv.AccessibleDescription = CType(resources.GetObject("LB_BS_passiv.AccessibleDescription"), String)
        Me.LB_BS_passiv.AccessibleName = CType(resources.GetObject("LB_BS_passiv.AccessibleName"), String)
        Me.LB_BS_passiv.Anchor = CType(resources.GetObject("LB_BS_passiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_BS_passiv.AutoSize = CType(resources.GetObject("LB_BS_passiv.AutoSize"), Boolean)
        Me.LB_BS_passiv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_BS_passiv.Dock = CType(resources.GetObject("LB_BS_passiv.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_BS_passiv.Enabled = CType(resources.GetObject("LB_BS_passiv.Enabled"), Boolean)
        Me.LB_BS_passiv.Font = CType(resources.GetObject("LB_BS_passiv.Font"), System.Drawing.Font)
        Me.LB_BS_passiv.Image = CType(resources.GetObject("LB_BS_passiv.Image"), System.Drawing.Image)
        Me.LB_BS_passiv.ImageAlign = CType(resources.GetObject("LB_BS_passiv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_BS_passiv.ImageIndex = CType(resources.GetObject("LB_BS_passiv.ImageIndex"), Integer)
        Me.LB_BS_passiv.ImeMode = CType(resources.GetObject("LB_BS_passiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_BS_passiv.Location = CType(resources.GetObject("LB_BS_passiv.Location"), System.Drawing.Point)
        Me.LB_BS_passiv.Name = "LB_BS_passiv"
        Me.LB_BS_passiv.RightToLeft = CType(resources.GetObject("LB_BS_passiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_BS_passiv.Size = CType(resources.GetObject("LB_BS_passiv.Size"), System.Drawing.Size)
        Me.LB_BS_passiv.TabIndex = CType(resources.GetObject("LB_BS_passiv.TabIndex"), Integer)
        Me.LB_BS_passiv.Text = resources.GetString("LB_BS_passiv.Text")
        Me.LB_BS_passiv.TextAlign = CType(resources.GetObject("LB_BS_passiv.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_BS_passiv.Visible = CType(resources.GetObject("LB_BS_passiv.Visible"), Boolean)
        '
        'LB_BS_aktiv
        '
        Me.LB_BS_aktiv.AccessibleDescription = CType(resources.GetObject("LB_BS_aktiv.AccessibleDescription"), String)
        Me.LB_BS_aktiv.AccessibleName = CType(resources.GetObject("LB_BS_aktiv.AccessibleName"), String)
        Me.LB_BS_aktiv.Anchor = CType(resources.GetObject("LB_BS_aktiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_BS_aktiv.AutoSize = CType(resources.GetObject("LB_BS_aktiv.AutoSize"), Boolean)
        Me.LB_BS_aktiv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_BS_aktiv.Dock = CType(resources.GetObject("LB_BS_aktiv.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_BS_aktiv.Enabled = CType(resources.GetObject("LB_BS_aktiv.Enabled"), Boolean)
        Me.LB_BS_aktiv.Font = CType(resources.GetObject("LB_BS_aktiv.Font"), System.Drawing.Font)
        Me.LB_BS_aktiv.Image = CType(resources.GetObject("LB_BS_aktiv.Image"), System.Drawing.Image)
        Me.LB_BS_aktiv.ImageAlign = CType(resources.GetObject("LB_BS_aktiv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_BS_aktiv.ImageIndex = CType(resources.GetObject("LB_BS_aktiv.ImageIndex"), Integer)
        Me.LB_BS_aktiv.ImeMode = CType(resources.GetObject("LB_BS_aktiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_BS_aktiv.Location = CType(resources.GetObject("LB_BS_aktiv.Location"), System.Drawing.Point)
        Me.LB_BS_aktiv.Name = "LB_BS_aktiv"
        Me.LB_BS_aktiv.RightToLeft = CType(resources.GetObject("LB_BS_aktiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_BS_aktiv.Size = CType(resources.GetObject("LB_BS_aktiv.Size"), System.Drawing.Size)
        Me.LB_BS_aktiv.TabIndex = CType(resources.GetObject("LB_BS_aktiv.TabIndex"), Integer)
        Me.LB_BS_aktiv.Text = resources.GetString("LB_BS_aktiv.Text")
        Me.LB_BS_aktiv.TextAlign = CType(resources.GetObject("LB_BS_aktiv.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_BS_aktiv.Visible = CType(resources.GetObject("LB_BS_aktiv.Visible"), Boolean)
        '
        'LB_LBetriebstunden
        '
        Me.LB_LBetriebstunden.AccessibleDescription = CType(resources.GetObject("LB_LBetriebstunden.AccessibleDescription"), String)
        Me.LB_LBetriebstunden.AccessibleName = CType(resources.GetObject("LB_LBetriebstunden.AccessibleName"), String)
        Me.LB_LBetriebstunden.Anchor = CType(resources.GetObject("LB_LBetriebstunden.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LBetriebstunden.AutoSize = CType(resources.GetObject("LB_LBetriebstunden.AutoSize"), Boolean)
        Me.LB_LBetriebstunden.Dock = CType(resources.GetObject("LB_LBetriebstunden.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LBetriebstunden.Enabled = CType(resources.GetObject("LB_LBetriebstunden.Enabled"), Boolean)
        Me.LB_LBetriebstunden.Font = CType(resources.GetObject("LB_LBetriebstunden.Font"), System.Drawing.Font)
        Me.LB_LBetriebstunden.Image = CType(resources.GetObject("LB_LBetriebstunden.Image"), System.Drawing.Image)
        Me.LB_LBetriebstunden.ImageAlign = CType(resources.GetObject("LB_LBetriebstunden.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LBetriebstunden.ImageIndex = CType(resources.GetObject("LB_LBetriebstunden.ImageIndex"), Integer)
        Me.LB_LBetriebstunden.ImeMode = CType(resources.GetObject("LB_LBetriebstunden.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LBetriebstunden.Location = CType(resources.GetObject("LB_LBetriebstunden.Location"), System.Drawing.Point)
        Me.LB_LBetriebstunden.Name = "LB_LBetriebstunden"
        Me.LB_LBetriebstunden.RightToLeft = CType(resources.GetObject("LB_LBetriebstunden.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LBetriebstunden.Size = CType(resources.GetObject("LB_LBetriebstunden.Size"), System.Drawing.Size)
        Me.LB_LBetriebstunden.TabIndex = CType(resources.GetObject("LB_LBetriebstunden.TabIndex"), Integer)
        Me.LB_LBetriebstunden.Text = resources.GetString("LB_LBetriebstunden.Text")
        Me.LB_LBetriebstunden.TextAlign = CType(resources.GetObject("LB_LBetriebstunden.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LBetriebstunden.Visible = CType(resources.GetObject("LB_LBetriebstunden.Visible"), Boolean)
        '
        'LB_EEPDate
        '
        Me.LB_EEPDate.AccessibleDescription = CType(resources.GetObject("LB_EEPDate.AccessibleDescription"), String)
        Me.LB_EEPDate.AccessibleName = CType(resources.GetObject("LB_EEPDate.AccessibleName"), String)
        Me.LB_EEPDate.Anchor = CType(resources.GetObject("LB_EEPDate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_EEPDate.AutoSize = CType(resources.GetObject("LB_EEPDate.AutoSize"), Boolean)
        Me.LB_EEPDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_EEPDate.Dock = CType(resources.GetObject("LB_EEPDate.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_EEPDate.Enabled = CType(resources.GetObject("LB_EEPDate.Enabled"), Boolean)
        Me.LB_EEPDate.Font = CType(resources.GetObject("LB_EEPDate.Font"), System.Drawing.Font)
        Me.LB_EEPDate.Image = CType(resources.GetObject("LB_EEPDate.Image"), System.Drawing.Image)
        Me.LB_EEPDate.ImageAlign = CType(resources.GetObject("LB_EEPDate.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_EEPDate.ImageIndex = CType(resources.GetObject("LB_EEPDate.ImageIndex"), Integer)
        Me.LB_EEPDate.ImeMode = CType(resources.GetObject("LB_EEPDate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_EEPDate.Location = CType(resources.GetObject("LB_EEPDate.Location"), System.Drawing.Point)
        Me.LB_EEPDate.Name = "LB_EEPDate"
        Me.LB_EEPDate.RightToLeft = CType(resources.GetObject("LB_EEPDate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_EEPDate.Size = CType(resources.GetObject("LB_EEPDate.Size"), System.Drawing.Size)
        Me.LB_EEPDate.TabIndex = CType(resources.GetObject("LB_EEPDate.TabIndex"), Integer)
        Me.LB_EEPDate.Text = resources.GetString("LB_EEPDate.Text")
        Me.LB_EEPDate.TextAlign = CType(resources.GetObject("LB_EEPDate.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_EEPDate.Visible = CType(resources.GetObject("LB_EEPDate.Visible"), Boolean)
        '
        'LB_LEEPDate
        '
        Me.LB_LEEPDate.AccessibleDescription = CType(resources.GetObject("LB_LEEPDate.AccessibleDescription"), String)
        Me.LB_LEEPDate.AccessibleName = CType(resources.GetObject("LB_LEEPDate.AccessibleName"), String)
        Me.LB_LEEPDate.Anchor = CType(resources.GetObject("LB_LEEPDate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LEEPDate.AutoSize = CType(resources.GetObject("LB_LEEPDate.AutoSize"), Boolean)
        Me.LB_LEEPDate.Dock = CType(resources.GetObject("LB_LEEPDate.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LEEPDate.Enabled = CType(resources.GetObject("LB_LEEPDate.Enabled"), Boolean)
        Me.LB_LEEPDate.Font = CType(resources.GetObject("LB_LEEPDate.Font"), System.Drawing.Font)
        Me.LB_LEEPDate.Image = CType(resources.GetObject("LB_LEEPDate.Image"), System.Drawing.Image)
        Me.LB_LEEPDate.ImageAlign = CType(resources.GetObject("LB_LEEPDate.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LEEPDate.ImageIndex = CType(resources.GetObject("LB_LEEPDate.ImageIndex"), Integer)
        Me.LB_LEEPDate.ImeMode = CType(resources.GetObject("LB_LEEPDate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LEEPDate.Location = CType(resources.GetObject("LB_LEEPDate.Location"), System.Drawing.Point)
        Me.LB_LEEPDate.Name = "LB_LEEPDate"
        Me.LB_LEEPDate.RightToLeft = CType(resources.GetObject("LB_LEEPDate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LEEPDate.Size = CType(resources.GetObject("LB_LEEPDate.Size"), System.Drawing.Size)
        Me.LB_LEEPDate.TabIndex = CType(resources.GetObject("LB_LEEPDate.TabIndex"), Integer)
        Me.LB_LEEPDate.Text = resources.GetString("LB_LEEPDate.Text")
        Me.LB_LEEPDate.TextAlign = CType(resources.GetObject("LB_LEEPDate.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LEEPDate.Visible = CType(resources.GetObject("LB_LEEPDate.Visible"), Boolean)
        '
        'LB_Typ
        '
        Me.LB_Typ.AccessibleDescription = CType(resources.GetObject("LB_Typ.AccessibleDescription"), String)
        Me.LB_Typ.AccessibleName = CType(resources.GetObject("LB_Typ.AccessibleName"), String)
        Me.LB_Typ.Anchor = CType(resources.GetObject("LB_Typ.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Typ.AutoSize = CType(resources.GetObject("LB_Typ.AutoSize"), Boolean)
        Me.LB_Typ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Typ.Dock = CType(resources.GetObject("LB_Typ.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Typ.Enabled = CType(resources.GetObject("LB_Typ.Enabled"), Boolean)
        Me.LB_Typ.Font = CType(resources.GetObject("LB_Typ.Font"), System.Drawing.Font)
        Me.LB_Typ.Image = CType(resources.GetObject("LB_Typ.Image"), System.Drawing.Image)
        Me.LB_Typ.ImageAlign = CType(resources.GetObject("LB_Typ.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Typ.ImageIndex = CType(resources.GetObject("LB_Typ.ImageIndex"), Integer)
        Me.LB_Typ.ImeMode = CType(resources.GetObject("LB_Typ.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Typ.Location = CType(resources.GetObject("LB_Typ.Location"), System.Drawing.Point)
        Me.LB_Typ.Name = "LB_Typ"
        Me.LB_Typ.RightToLeft = CType(resources.GetObject("LB_Typ.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Typ.Size = CType(resources.GetObject("LB_Typ.Size"), System.Drawing.Size)
        Me.LB_Typ.TabIndex = CType(resources.GetObject("LB_Typ.TabIndex"), Integer)
        Me.LB_Typ.Text = resources.GetString("LB_Typ.Text")
        Me.LB_Typ.TextAlign = CType(resources.GetObject("LB_Typ.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Typ.Visible = CType(resources.GetObject("LB_Typ.Visible"), Boolean)
        '
        'LB_LGeraettyp
        '
        Me.LB_LGeraettyp.AccessibleDescription = CType(resources.GetObject("LB_LGeraettyp.AccessibleDescription"), String)
        Me.LB_LGeraettyp.AccessibleName = CType(resources.GetObject("LB_LGeraettyp.AccessibleName"), String)
        Me.LB_LGeraettyp.Anchor = CType(resources.GetObject("LB_LGeraettyp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LGeraettyp.AutoSize = CType(resources.GetObject("LB_LGeraettyp.AutoSize"), Boolean)
        Me.LB_LGeraettyp.Dock = CType(resources.GetObject("LB_LGeraettyp.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LGeraettyp.Enabled = CType(resources.GetObject("LB_LGeraettyp.Enabled"), Boolean)
        Me.LB_LGeraettyp.Font = CType(resources.GetObject("LB_LGeraettyp.Font"), System.Drawing.Font)
        Me.LB_LGeraettyp.Image = CType(resources.GetObject("LB_LGeraettyp.Image"), System.Drawing.Image)
        Me.LB_LGeraettyp.ImageAlign = CType(resources.GetObject("LB_LGeraettyp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LGeraettyp.ImageIndex = CType(resources.GetObject("LB_LGeraettyp.ImageIndex"), Integer)
        Me.LB_LGeraettyp.ImeMode = CType(resources.GetObject("LB_LGeraettyp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LGeraettyp.Location = CType(resources.GetObject("LB_LGeraettyp.Location"), System.Drawing.Point)
        Me.LB_LGeraettyp.Name = "LB_LGeraettyp"
        Me.LB_LGeraettyp.RightToLeft = CType(resources.GetObject("LB_LGeraettyp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LGeraettyp.Size = CType(resources.GetObject("LB_LGeraettyp.Size"), System.Drawing.Size)
        Me.LB_LGeraettyp.TabIndex = CType(resources.GetObject("LB_LGeraettyp.TabIndex"), Integer)
        Me.LB_LGeraettyp.Text = resources.GetString("LB_LGeraettyp.Text")
        Me.LB_LGeraettyp.TextAlign = CType(resources.GetObject("LB_LGeraettyp.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LGeraettyp.Visible = CType(resources.GetObject("LB_LGeraettyp.Visible"), Boolean)
        '
        'LB_Seriennummer
        '
        Me.LB_Seriennummer.AccessibleDescription = CType(resources.GetObject("LB_Seriennummer.AccessibleDescription"), String)
        Me.LB_Seriennummer.AccessibleName = CType(resources.GetObject("LB_Seriennummer.AccessibleName"), String)
        Me.LB_Seriennummer.Anchor = CType(resources.GetObject("LB_Seriennummer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Seriennummer.AutoSize = CType(resources.GetObject("LB_Seriennummer.AutoSize"), Boolean)
        Me.LB_Seriennummer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Seriennummer.Dock = CType(resources.GetObject("LB_Seriennummer.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Seriennummer.Enabled = CType(resources.GetObject("LB_Seriennummer.Enabled"), Boolean)
        Me.LB_Seriennummer.Font = CType(resources.GetObject("LB_Seriennummer.Font"), System.Drawing.Font)
        Me.LB_Seriennummer.Image = CType(resources.GetObject("LB_Seriennummer.Image"), System.Drawing.Image)
        Me.LB_Seriennummer.ImageAlign = CType(resources.GetObject("LB_Seriennummer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Seriennummer.ImageIndex = CType(resources.GetObject("LB_Seriennummer.ImageIndex"), Integer)
        Me.LB_Seriennummer.ImeMode = CType(resources.GetObject("LB_Seriennummer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Seriennummer.Location = CType(resources.GetObject("LB_Seriennummer.Location"), System.Drawing.Point)
        Me.LB_Seriennummer.Name = "LB_Seriennummer"
        Me.LB_Seriennummer.RightToLeft = CType(resources.GetObject("LB_Seriennummer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Seriennummer.Size = CType(resources.GetObject("LB_Seriennummer.Size"), System.Drawing.Size)
        Me.LB_Seriennummer.TabIndex = CType(resources.GetObject("LB_Seriennummer.TabIndex"), Integer)
        Me.LB_Seriennummer.Text = resources.GetString("LB_Seriennummer.Text")
        Me.LB_Seriennummer.TextAlign = CType(resources.GetObject("LB_Seriennummer.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Seriennummer.Visible = CType(resources.GetObject("LB_Seriennummer.Visible"), Boolean)
        '
        'LB_LSeriennummer
        '
        Me.LB_LSeriennummer.AccessibleDescription = CType(resources.GetObject("LB_LSeriennummer.AccessibleDescription"), String)
        Me.LB_LSeriennummer.AccessibleName = CType(resources.GetObject("LB_LSeriennummer.AccessibleName"), String)
        Me.LB_LSeriennummer.Anchor = CType(resources.GetObject("LB_LSeriennummer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LSeriennummer.AutoSize = CType(resources.GetObject("LB_LSeriennummer.AutoSize"), Boolean)
        Me.LB_LSeriennummer.Dock = CType(resources.GetObject("LB_LSeriennummer.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LSeriennummer.Enabled = CType(resources.GetObject("LB_LSeriennummer.Enabled"), Boolean)
        Me.LB_LSeriennummer.Font = CType(resources.GetObject("LB_LSeriennummer.Font"), System.Drawing.Font)
        Me.LB_LSeriennummer.Image = CType(resources.GetObject("LB_LSeriennummer.Image"), System.Drawing.Image)
        Me.LB_LSeriennummer.ImageAlign = CType(resources.GetObject("LB_LSeriennummer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LSeriennummer.ImageIndex = CType(resources.GetObject("LB_LSeriennummer.ImageIndex"), Integer)
        Me.LB_LSeriennummer.ImeMode = CType(resources.GetObject("LB_LSeriennummer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LSeriennummer.Location = CType(resources.GetObject("LB_LSeriennummer.Location"), System.Drawing.Point)
        Me.LB_LSeriennummer.Name = "LB_LSeriennummer"
        Me.LB_LSeriennummer.RightToLeft = CType(resources.GetObject("LB_LSeriennummer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LSeriennummer.Size = CType(resources.GetObject("LB_LSeriennummer.Size"), System.Drawing.Size)
        Me.LB_LSeriennummer.TabIndex = CType(resources.GetObject("LB_LSeriennummer.TabIndex"), Integer)
        Me.LB_LSeriennummer.Text = resources.GetString("LB_LSeriennummer.Text")
        Me.LB_LSeriennummer.TextAlign = CType(resources.GetObject("LB_LSeriennummer.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LSeriennummer.Visible = CType(resources.GetObject("LB_LSeriennummer.Visible"), Boolean)
        '
        'LB_LPositioniersteurung
        '
        Me.LB_LPositioniersteurung.AccessibleDescription = CType(resources.GetObject("LB_LPositioniersteurung.AccessibleDescription"), String)
        Me.LB_LPositioniersteurung.AccessibleName = CType(resources.GetObject("LB_LPositioniersteurung.AccessibleName"), String)
        Me.LB_LPositioniersteurung.Anchor = CType(resources.GetObject("LB_LPositioniersteurung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LPositioniersteurung.AutoSize = CType(resources.GetObject("LB_LPositioniersteurung.AutoSize"), Boolean)
        Me.LB_LPositioniersteurung.Dock = CType(resources.GetObject("LB_LPositioniersteurung.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LPositioniersteurung.Enabled = CType(resources.GetObject("LB_LPositioniersteurung.Enabled"), Boolean)
        Me.LB_LPositioniersteurung.Font = CType(resources.GetObject("LB_LPositioniersteurung.Font"), System.Drawing.Font)
        Me.LB_LPositioniersteurung.Image = CType(resources.GetObject("LB_LPositioniersteurung.Image"), System.Drawing.Image)
        Me.LB_LPositioniersteurung.ImageAlign = CType(resources.GetObject("LB_LPositioniersteurung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LPositioniersteurung.ImageIndex = CType(resources.GetObject("LB_LPositioniersteurung.ImageIndex"), Integer)
        Me.LB_LPositioniersteurung.ImeMode = CType(resources.GetObject("LB_LPositioniersteurung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LPositioniersteurung.Location = CType(resources.GetObject("LB_LPositioniersteurung.Location"), System.Drawing.Point)
        Me.LB_LPositioniersteurung.Name = "LB_LPositioniersteurung"
        Me.LB_LPositioniersteurung.RightToLeft = CType(resources.GetObject("LB_LPositioniersteurung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LPositioniersteurung.Size = CType(resources.GetObject("LB_LPositioniersteurung.Size"), System.Drawing.Size)
        Me.LB_LPositioniersteurung.TabIndex = CType(resources.GetObject("LB_LPositioniersteurung.TabIndex"), Integer)
        Me.LB_LPositioniersteurung.Text = resources.GetString("LB_LPositioniersteurung.Text")
        Me.LB_LPositioniersteurung.TextAlign = CType(resources.GetObject("LB_LPositioniersteurung.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LPositioniersteurung.Visible = CType(resources.GetObject("LB_LPositioniersteurung.Visible"), Boolean)
        '
        'LB_Positionier
        '
        Me.LB_Positionier.AccessibleDescription = CType(resources.GetObject("LB_Positionier.AccessibleDescription"), String)
        Me.LB_Positionier.AccessibleName = CType(resources.GetObject("LB_Positionier.AccessibleName"), String)
        Me.LB_Positionier.Anchor = CType(resources.GetObject("LB_Positionier.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Positionier.AutoSize = CType(resources.GetObject("LB_Positionier.AutoSize"), Boolean)
        Me.LB_Positionier.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Positionier.Dock = CType(resources.GetObject("LB_Positionier.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Positionier.Enabled = CType(resources.GetObject("LB_Positionier.Enabled"), Boolean)
        Me.LB_Positionier.Font = CType(resources.GetObject("LB_Positionier.Font"), System.Drawing.Font)
        Me.LB_Positionier.Image = CType(resources.GetObject("LB_Positionier.Image"), System.Drawing.Image)
        Me.LB_Positionier.ImageAlign = CType(resources.GetObject("LB_Positionier.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Positionier.ImageIndex = CType(resources.GetObject("LB_Positionier.ImageIndex"), Integer)
        Me.LB_Positionier.ImeMode = CType(resources.GetObject("LB_Positionier.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Positionier.Location = CType(resources.GetObject("LB_Positionier.Location"), System.Drawing.Point)
        Me.LB_Positionier.Name = "LB_Positionier"
        Me.LB_Positionier.RightToLeft = CType(resources.GetObject("LB_Positionier.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Positionier.Size = CType(resources.GetObject("LB_Positionier.Size"), System.Drawing.Size)
        Me.LB_Positionier.TabIndex = CType(resources.GetObject("LB_Positionier.TabIndex"), Integer)
        Me.LB_Positionier.Text = resources.GetString("LB_Positionier.Text")
        Me.LB_Positionier.TextAlign = CType(resources.GetObject("LB_Positionier.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Positionier.Visible = CType(resources.GetObject("LB_Positionier.Visible"), Boolean)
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
        'BN_Refresh
        '
        Me.BN_Refresh.AccessibleDescription = CType(resources.GetObject("BN_Refresh.AccessibleDescription"), String)
        Me.BN_Refresh.AccessibleName = CType(resources.GetObject("BN_Refresh.AccessibleName"), String)
        Me.BN_Refresh.Anchor = CType(resources.GetObject("BN_Refresh.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Refresh.BackgroundImage = CType(resources.GetObject("BN_Refresh.BackgroundImage"), System.Drawing.Image)
        Me.BN_Refresh.Dock = CType(resources.GetObject("BN_Refresh.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Refresh.Enabled = CType(resources.GetObject("BN_Refresh.Enabled"), Boolean)
        Me.BN_Refresh.FlatStyle = CType(resources.GetObject("BN_Refresh.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Refresh.Font = CType(resources.GetObject("BN_Refresh.Font"), System.Drawing.Font)
        Me.BN_Refresh.Image = CType(resources.GetObject("BN_Refresh.Image"), System.Drawing.Image)
        Me.BN_Refresh.ImageAlign = CType(resources.GetObject("BN_Refresh.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Refresh.ImageIndex = CType(resources.GetObject("BN_Refresh.ImageIndex"), Integer)
        Me.BN_Refresh.ImeMode = CType(resources.GetObject("BN_Refresh.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Refresh.Location = CType(resources.GetObject("BN_Refresh.Location"), System.Drawing.Point)
        Me.BN_Refresh.Name = "BN_Refresh"
        Me.BN_Refresh.RightToLeft = CType(resources.GetObject("BN_Refresh.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Refresh.Size = CType(resources.GetObject("BN_Refresh.Size"), System.Drawing.Size)
        Me.BN_Refresh.TabIndex = CType(resources.GetObject("BN_Refresh.TabIndex"), Integer)
        Me.BN_Refresh.Text = resources.GetString("BN_Refresh.Text")
        Me.BN_Refresh.TextAlign = CType(resources.GetObject("BN_Refresh.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Refresh.Visible = CType(resources.GetObject("BN_Refresh.Visible"), Boolean)
        '
        'GB_Info
        '
        Me.GB_Info.AccessibleDescription = CType(resources.GetObject("GB_Info.AccessibleDescription"), String)
        Me.GB_Info.AccessibleName = CType(resources.GetObject("GB_Info.AccessibleName"), String)
        Me.GB_Info.Anchor = CType(resources.GetObject("GB_Info.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Info.BackgroundImage = CType(resources.GetObject("GB_Info.BackgroundImage"), System.Drawing.Image)
        Me.GB_Info.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_LSeriennummer, Me.LB_LEEPDate, Me.LB_LBetriebstunden, Me.LB_LGeraettyp, Me.LB_BS_aktiv, Me.LB_Seriennummer, Me.LB_EEPDate, Me.LB_BS_passiv, Me.LB_Typ, Me.LB_Positionier, Me.LB_LPositioniersteurung, Me.LB_LCurrent, Me.LB_NominalCurrent, Me.LB_MaxCurrent, Me.LB_LMaxCurrent, Me.LB_LAsic, Me.LB_AsicVer, Me.LB_EncoderEmulation, Me.LB_LEncoder, Me.Label1})
        Me.GB_Info.Dock = CType(resources.GetObject("GB_Info.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Info.Enabled = CType(resources.GetObject("GB_Info.Enabled"), Boolean)
        Me.GB_Info.Font = CType(resources.GetObject("GB_Info.Font"), System.Drawing.Font)
        Me.GB_Info.ImeMode = CType(resources.GetObject("GB_Info.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Info.Location = CType(resources.GetObject("GB_Info.Location"), System.Drawing.Point)
        Me.GB_Info.Name = "GB_Info"
        Me.GB_Info.RightToLeft = CType(resources.GetObject("GB_Info.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Info.Size = CType(resources.GetObject("GB_Info.Size"), System.Drawing.Size)
        Me.GB_Info.TabIndex = CType(resources.GetObject("GB_Info.TabIndex"), Integer)
        Me.GB_Info.TabStop = False
        Me.GB_Info.Text = resources.GetString("GB_Info.Text")
        Me.GB_Info.Visible = CType(resources.GetObject("GB_Info.Visible"), Boolean)
        '
        'LB_LCurrent
        '
        Me.LB_LCurrent.AccessibleDescription = CType(resources.GetObject("LB_LCurrent.AccessibleDescription"), String)
        Me.LB_LCurrent.AccessibleName = CType(resources.GetObject("LB_LCurrent.AccessibleName"), String)
        Me.LB_LCurrent.Anchor = CType(resources.GetObject("LB_LCurrent.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LCurrent.AutoSize = CType(resources.GetObject("LB_LCurrent.AutoSize"), Boolean)
        Me.LB_LCurrent.Dock = CType(resources.GetObject("LB_LCurrent.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LCurrent.Enabled = CType(resources.GetObject("LB_LCurrent.Enabled"), Boolean)
        Me.LB_LCurrent.Font = CType(resources.GetObject("LB_LCurrent.Font"), System.Drawing.Font)
        Me.LB_LCurrent.Image = CType(resources.GetObject("LB_LCurrent.Image"), System.Drawing.Image)
        Me.LB_LCurrent.ImageAlign = CType(resources.GetObject("LB_LCurrent.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LCurrent.ImageIndex = CType(resources.GetObject("LB_LCurrent.ImageIndex"), Integer)
        Me.LB_LCurrent.ImeMode = CType(resources.GetObject("LB_LCurrent.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LCurrent.Location = CType(resources.GetObject("LB_LCurrent.Location"), System.Drawing.Point)
        Me.LB_LCurrent.Name = "LB_LCurrent"
        Me.LB_LCurrent.RightToLeft = CType(resources.GetObject("LB_LCurrent.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LCurrent.Size = CType(resources.GetObject("LB_LCurrent.Size"), System.Drawing.Size)
        Me.LB_LCurrent.TabIndex = CType(resources.GetObject("LB_LCurrent.TabIndex"), Integer)
        Me.LB_LCurrent.Text = resources.GetString("LB_LCurrent.Text")
        Me.LB_LCurrent.TextAlign = CType(resources.GetObject("LB_LCurrent.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LCurrent.Visible = CType(resources.GetObject("LB_LCurrent.Visible"), Boolean)
        '
        'LB_NominalCurrent
        '
        Me.LB_NominalCurrent.AccessibleDescription = CType(resources.GetObject("LB_NominalCurrent.AccessibleDescription"), String)
        Me.LB_NominalCurrent.AccessibleName = CType(resources.GetObject("LB_NominalCurrent.AccessibleName"), String)
        Me.LB_NominalCurrent.Anchor = CType(resources.GetObject("LB_NominalCurrent.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_NominalCurrent.AutoSize = CType(resources.GetObject("LB_NominalCurrent.AutoSize"), Boolean)
        Me.LB_NominalCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_NominalCurrent.Dock = CType(resources.GetObject("LB_NominalCurrent.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_NominalCurrent.Enabled = CType(resources.GetObject("LB_NominalCurrent.Enabled"), Boolean)
        Me.LB_NominalCurrent.Font = CType(resources.GetObject("LB_NominalCurrent.Font"), System.Drawing.Font)
        Me.LB_NominalCurrent.Image = CType(resources.GetObject("LB_NominalCurrent.Image"), System.Drawing.Image)
        Me.LB_NominalCurrent.ImageAlign = CType(resources.GetObject("LB_NominalCurrent.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_NominalCurrent.ImageIndex = CType(resources.GetObject("LB_NominalCurrent.ImageIndex"), Integer)
        Me.LB_NominalCurrent.ImeMode = CType(resources.GetObject("LB_NominalCurrent.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_NominalCurrent.Location = CType(resources.GetObject("LB_NominalCurrent.Location"), System.Drawing.Point)
        Me.LB_NominalCurrent.Name = "LB_NominalCurrent"
        Me.LB_NominalCurrent.RightToLeft = CType(resources.GetObject("LB_NominalCurrent.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_NominalCurrent.Size = CType(resources.GetObject("LB_NominalCurrent.Size"), System.Drawing.Size)
        Me.LB_NominalCurrent.TabIndex = CType(resources.GetObject("LB_NominalCurrent.TabIndex"), Integer)
        Me.LB_NominalCurrent.Text = resources.GetString("LB_NominalCurrent.Text")
        Me.LB_NominalCurrent.TextAlign = CType(resources.GetObject("LB_NominalCurrent.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_NominalCurrent.Visible = CType(resources.GetObject("LB_NominalCurrent.Visible"), Boolean)
        '
        'LB_MaxCurrent
        '
        Me.LB_MaxCurrent.AccessibleDescription = CType(resources.GetObject("LB_MaxCurrent.AccessibleDescription"), String)
        Me.LB_MaxCurrent.AccessibleName = CType(resources.GetObject("LB_MaxCurrent.AccessibleName"), String)
        Me.LB_MaxCurrent.Anchor = CType(resources.GetObject("LB_MaxCurrent.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_MaxCurrent.AutoSize = CType(resources.GetObject("LB_MaxCurrent.AutoSize"), Boolean)
        Me.LB_MaxCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_MaxCurrent.Dock = CType(resources.GetObject("LB_MaxCurrent.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_MaxCurrent.Enabled = CType(resources.GetObject("LB_MaxCurrent.Enabled"), Boolean)
        Me.LB_MaxCurrent.Font = CType(resources.GetObject("LB_MaxCurrent.Font"), System.Drawing.Font)
        Me.LB_MaxCurrent.Image = CType(resources.GetObject("LB_MaxCurrent.Image"), System.Drawing.Image)
        Me.LB_MaxCurrent.ImageAlign = CType(resources.GetObject("LB_MaxCurrent.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxCurrent.ImageIndex = CType(resources.GetObject("LB_MaxCurrent.ImageIndex"), Integer)
        Me.LB_MaxCurrent.ImeMode = CType(resources.GetObject("LB_MaxCurrent.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_MaxCurrent.Location = CType(resources.GetObject("LB_MaxCurrent.Location"), System.Drawing.Point)
        Me.LB_MaxCurrent.Name = "LB_MaxCurrent"
        Me.LB_MaxCurrent.RightToLeft = CType(resources.GetObject("LB_MaxCurrent.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_MaxCurrent.Size = CType(resources.GetObject("LB_MaxCurrent.Size"), System.Drawing.Size)
        Me.LB_MaxCurrent.TabIndex = CType(resources.GetObject("LB_MaxCurrent.TabIndex"), Integer)
        Me.LB_MaxCurrent.Text = resources.GetString("LB_MaxCurrent.Text")
        Me.LB_MaxCurrent.TextAlign = CType(resources.GetObject("LB_MaxCurrent.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxCurrent.Visible = CType(resources.GetObject("LB_MaxCurrent.Visible"), Boolean)
        '
        'LB_LMaxCurrent
        '
        Me.LB_LMaxCurrent.AccessibleDescription = CType(resources.GetObject("LB_LMaxCurrent.AccessibleDescription"), String)
        Me.LB_LMaxCurrent.AccessibleName = CType(resources.GetObject("LB_LMaxCurrent.AccessibleName"), String)
        Me.LB_LMaxCurrent.Anchor = CType(resources.GetObject("LB_LMaxCurrent.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LMaxCurrent.AutoSize = CType(resources.GetObject("LB_LMaxCurrent.AutoSize"), Boolean)
        Me.LB_LMaxCurrent.Dock = CType(resources.GetObject("LB_LMaxCurrent.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LMaxCurrent.Enabled = CType(resources.GetObject("LB_LMaxCurrent.Enabled"), Boolean)
        Me.LB_LMaxCurrent.Font = CType(resources.GetObject("LB_LMaxCurrent.Font"), System.Drawing.Font)
        Me.LB_LMaxCurrent.Image = CType(resources.GetObject("LB_LMaxCurrent.Image"), System.Drawing.Image)
        Me.LB_LMaxCurrent.ImageAlign = CType(resources.GetObject("LB_LMaxCurrent.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LMaxCurrent.ImageIndex = CType(resources.GetObject("LB_LMaxCurrent.ImageIndex"), Integer)
        Me.LB_LMaxCurrent.ImeMode = CType(resources.GetObject("LB_LMaxCurrent.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LMaxCurrent.Location = CType(resources.GetObject("LB_LMaxCurrent.Location"), System.Drawing.Point)
        Me.LB_LMaxCurrent.Name = "LB_LMaxCurrent"
        Me.LB_LMaxCurrent.RightToLeft = CType(resources.GetObject("LB_LMaxCurrent.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LMaxCurrent.Size = CType(resources.GetObject("LB_LMaxCurrent.Size"), System.Drawing.Size)
        Me.LB_LMaxCurrent.TabIndex = CType(resources.GetObject("LB_LMaxCurrent.TabIndex"), Integer)
        Me.LB_LMaxCurrent.Text = resources.GetString("LB_LMaxCurrent.Text")
        Me.LB_LMaxCurrent.TextAlign = CType(resources.GetObject("LB_LMaxCurrent.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LMaxCurrent.Visible = CType(resources.GetObject("LB_LMaxCurrent.Visible"), Boolean)
        '
        'LB_LAsic
        '
        Me.LB_LAsic.AccessibleDescription = CType(resources.GetObject("LB_LAsic.AccessibleDescription"), String)
        Me.LB_LAsic.AccessibleName = CType(resources.GetObject("LB_LAsic.AccessibleName"), String)
        Me.LB_LAsic.Anchor = CType(resources.GetObject("LB_LAsic.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LAsic.AutoSize = CType(resources.GetObject("LB_LAsic.AutoSize"), Boolean)
        Me.LB_LAsic.Dock = CType(resources.GetObject("LB_LAsic.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LAsic.Enabled = CType(resources.GetObject("LB_LAsic.Enabled"), Boolean)
        Me.LB_LAsic.Font = CType(resources.GetObject("LB_LAsic.Font"), System.Drawing.Font)
        Me.LB_LAsic.Image = CType(resources.GetObject("LB_LAsic.Image"), System.Drawing.Image)
        Me.LB_LAsic.ImageAlign = CType(resources.GetObject("LB_LAsic.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LAsic.ImageIndex = CType(resources.GetObject("LB_LAsic.ImageIndex"), Integer)
        Me.LB_LAsic.ImeMode = CType(resources.GetObject("LB_LAsic.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LAsic.Location = CType(resources.GetObject("LB_LAsic.Location"), System.Drawing.Point)
        Me.LB_LAsic.Name = "LB_LAsic"
        Me.LB_LAsic.RightToLeft = CType(resources.GetObject("LB_LAsic.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LAsic.Size = CType(resources.GetObject("LB_LAsic.Size"), System.Drawing.Size)
        Me.LB_LAsic.TabIndex = CType(resources.GetObject("LB_LAsic.TabIndex"), Integer)
        Me.LB_LAsic.Text = resources.GetString("LB_LAsic.Text")
        Me.LB_LAsic.TextAlign = CType(resources.GetObject("LB_LAsic.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LAsic.Visible = CType(resources.GetObject("LB_LAsic.Visible"), Boolean)
        '
        'LB_AsicVer
        '
        Me.LB_AsicVer.AccessibleDescription = CType(resources.GetObject("LB_AsicVer.AccessibleDescription"), String)
        Me.LB_AsicVer.AccessibleName = CType(resources.GetObject("LB_AsicVer.AccessibleName"), String)
        Me.LB_AsicVer.Anchor = CType(resources.GetObject("LB_AsicVer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AsicVer.AutoSize = CType(resources.GetObject("LB_AsicVer.AutoSize"), Boolean)
        Me.LB_AsicVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AsicVer.Dock = CType(resources.GetObject("LB_AsicVer.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AsicVer.Enabled = CType(resources.GetObject("LB_AsicVer.Enabled"), Boolean)
        Me.LB_AsicVer.Font = CType(resources.GetObject("LB_AsicVer.Font"), System.Drawing.Font)
        Me.LB_AsicVer.Image = CType(resources.GetObject("LB_AsicVer.Image"), System.Drawing.Image)
        Me.LB_AsicVer.ImageAlign = CType(resources.GetObject("LB_AsicVer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AsicVer.ImageIndex = CType(resources.GetObject("LB_AsicVer.ImageIndex"), Integer)
        Me.LB_AsicVer.ImeMode = CType(resources.GetObject("LB_AsicVer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AsicVer.Location = CType(resources.GetObject("LB_AsicVer.Location"), System.Drawing.Point)
        Me.LB_AsicVer.Name = "LB_AsicVer"
        Me.LB_AsicVer.RightToLeft = CType(resources.GetObject("LB_AsicVer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AsicVer.Size = CType(resources.GetObject("LB_AsicVer.Size"), System.Drawing.Size)
        Me.LB_AsicVer.TabIndex = CType(resources.GetObject("LB_AsicVer.TabIndex"), Integer)
        Me.LB_AsicVer.Text = resources.GetString("LB_AsicVer.Text")
        Me.LB_AsicVer.TextAlign = CType(resources.GetObject("LB_AsicVer.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AsicVer.Visible = CType(resources.GetObject("LB_AsicVer.Visible"), Boolean)
        '
        'LB_EncoderEmulation
        '
        Me.LB_EncoderEmulation.AccessibleDescription = CType(resources.GetObject("LB_EncoderEmulation.AccessibleDescription"), String)
        Me.LB_EncoderEmulation.AccessibleName = CType(resources.GetObject("LB_EncoderEmulation.AccessibleName"), String)
        Me.LB_EncoderEmulation.Anchor = CType(resources.GetObject("LB_EncoderEmulation.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_EncoderEmulation.AutoSize = CType(resources.GetObject("LB_EncoderEmulation.AutoSize"), Boolean)
        Me.LB_EncoderEmulation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_EncoderEmulation.Dock = CType(resources.GetObject("LB_EncoderEmulation.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_EncoderEmulation.Enabled = CType(resources.GetObject("LB_EncoderEmulation.Enabled"), Boolean)
        Me.LB_EncoderEmulation.Font = CType(resources.GetObject("LB_EncoderEmulation.Font"), System.Drawing.Font)
        Me.LB_EncoderEmulation.Image = CType(resources.GetObject("LB_EncoderEmulation.Image"), System.Drawing.Image)
        Me.LB_EncoderEmulation.ImageAlign = CType(resources.GetObject("LB_EncoderEmulation.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_EncoderEmulation.ImageIndex = CType(resources.GetObject("LB_EncoderEmulation.ImageIndex"), Integer)
        Me.LB_EncoderEmulation.ImeMode = CType(resources.GetObject("LB_EncoderEmulation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_EncoderEmulation.Location = CType(resources.GetObject("LB_EncoderEmulation.Location"), System.Drawing.Point)
        Me.LB_EncoderEmulation.Name = "LB_EncoderEmulation"
        Me.LB_EncoderEmulation.RightToLeft = CType(resources.GetObject("LB_EncoderEmulation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_EncoderEmulation.Size = CType(resources.GetObject("LB_EncoderEmulation.Size"), System.Drawing.Size)
        Me.LB_EncoderEmulation.TabIndex = CType(resources.GetObject("LB_EncoderEmulation.TabIndex"), Integer)
        Me.LB_EncoderEmulation.Text = resources.GetString("LB_EncoderEmulation.Text")
        Me.LB_EncoderEmulation.TextAlign = CType(resources.GetObject("LB_EncoderEmulation.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_EncoderEmulation.Visible = CType(resources.GetObject("LB_EncoderEmulation.Visible"), Boolean)
        '
        'LB_LEncoder
        '
        Me.LB_LEncoder.AccessibleDescription = CType(resources.GetObject("LB_LEncoder.AccessibleDescription"), String)
        Me.LB_LEncoder.AccessibleName = CType(resources.GetObject("LB_LEncoder.AccessibleName"), String)
        Me.LB_LEncoder.Anchor = CType(resources.GetObject("LB_LEncoder.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LEncoder.AutoSize = CType(resources.GetObject("LB_LEncoder.AutoSize"), Boolean)
        Me.LB_LEncoder.Dock = CType(resources.GetObject("LB_LEncoder.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LEncoder.Enabled = CType(resources.GetObject("LB_LEncoder.Enabled"), Boolean)
        Me.LB_LEncoder.Font = CType(resources.GetObject("LB_LEncoder.Font"), System.Drawing.Font)
        Me.LB_LEncoder.Image = CType(resources.GetObject("LB_LEncoder.Image"), System.Drawing.Image)
        Me.LB_LEncoder.ImageAlign = CType(resources.GetObject("LB_LEncoder.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LEncoder.ImageIndex = CType(resources.GetObject("LB_LEncoder.ImageIndex"), Integer)
        Me.LB_LEncoder.ImeMode = CType(resources.GetObject("LB_LEncoder.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LEncoder.Location = CType(resources.GetObject("LB_LEncoder.Location"), System.Drawing.Point)
        Me.LB_LEncoder.Name = "LB_LEncoder"
        Me.LB_LEncoder.RightToLeft = CType(resources.GetObject("LB_LEncoder.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LEncoder.Size = CType(resources.GetObject("LB_LEncoder.Size"), System.Drawing.Size)
        Me.LB_LEncoder.TabIndex = CType(resources.GetObject("LB_LEncoder.TabIndex"), Integer)
        Me.LB_LEncoder.Text = resources.GetString("LB_LEncoder.Text")
        Me.LB_LEncoder.TextAlign = CType(resources.GetObject("LB_LEncoder.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LEncoder.Visible = CType(resources.GetObject("LB_LEncoder.Visible"), Boolean)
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
        'ParamInfo
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Info, Me.BN_Refresh, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamInfo"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Info.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LB_EncoderEmulation As System.Windows.Forms.Label
    Friend WithEvents LB_Typ As System.Windows.Forms.Label
    Friend WithEvents LB_Seriennummer As System.Windows.Forms.Label
    Friend WithEvents LB_BS_passiv As System.Windows.Forms.Label
    Friend WithEvents LB_LPositioniersteurung As System.Windows.Forms.Label
    Friend WithEvents LB_BS_aktiv As System.Windows.Forms.Label
    Friend WithEvents LB_LEncoder As System.Windows.Forms.Label
    Friend WithEvents LB_Positionier As System.Windows.Forms.Label
    Friend WithEvents BN_Refresh As System.Windows.Forms.Button
    Friend WithEvents LB_EEPDate As System.Windows.Forms.Label
    Friend WithEvents LB_LSeriennummer As System.Windows.Forms.Label
    Friend WithEvents LB_LEEPDate As System.Windows.Forms.Label
    Friend WithEvents LB_LBetriebstunden As System.Windows.Forms.Label
    Friend WithEvents GB_Info As System.Windows.Forms.GroupBox
    Friend WithEvents LB_LCurrent As System.Windows.Forms.Label
    Friend WithEvents LB_AsicVer As System.Windows.Forms.Label
    Friend WithEvents LB_NominalCurrent As System.Windows.Forms.Label
    Friend WithEvents LB_MaxCurrent As System.Windows.Forms.Label
    Friend WithEvents LB_LMaxCurrent As System.Windows.Forms.Label
    Friend WithEvents LB_LAsic As System.Windows.Forms.Label
    Friend WithEvents LB_LGeraettyp As System.Windows.Forms.Label

End Class
