Partial Class ParamServerInfo
    Inherits C_ParamPage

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

    Friend WithEvents L_NumOfClient As System.Windows.Forms.Label
    Friend WithEvents L_NumOfDevice As System.Windows.Forms.Label
    Friend WithEvents L_COMPerf As System.Windows.Forms.Label
    Friend WithEvents L_COMTransfer As System.Windows.Forms.Label
    Friend WithEvents L_TCOMErr As System.Windows.Forms.Label
    Friend WithEvents L_COMState As System.Windows.Forms.Label
    Friend WithEvents GB_ServerInfo As System.Windows.Forms.GroupBox
    Friend WithEvents L_InQueue As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents L_SentQueue As System.Windows.Forms.Label
    Friend WithEvents L_OutQueue As System.Windows.Forms.Label
    Friend WithEvents LB_L1 As System.Windows.Forms.Label
    Friend WithEvents LB_L2 As System.Windows.Forms.Label
    Friend WithEvents L_Schnittstelle As System.Windows.Forms.Label
    Friend WithEvents LB_L4 As System.Windows.Forms.Label
    Friend WithEvents LB_L10 As System.Windows.Forms.Label
    Friend WithEvents LB_L5 As System.Windows.Forms.Label
    Friend WithEvents LB_L6 As System.Windows.Forms.Label
    Friend WithEvents LB_L7 As System.Windows.Forms.Label
    Friend WithEvents LB_L3 As System.Windows.Forms.Label
    Friend WithEvents LB_L9 As System.Windows.Forms.Label
    Friend WithEvents LB_L8 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamServerInfo))
        Me.LB_L2 = New System.Windows.Forms.Label()
        Me.L_NumOfClient = New System.Windows.Forms.Label()
        Me.L_NumOfDevice = New System.Windows.Forms.Label()
        Me.LB_L4 = New System.Windows.Forms.Label()
        Me.L_COMPerf = New System.Windows.Forms.Label()
        Me.LB_L5 = New System.Windows.Forms.Label()
        Me.LB_L6 = New System.Windows.Forms.Label()
        Me.L_COMTransfer = New System.Windows.Forms.Label()
        Me.LB_L7 = New System.Windows.Forms.Label()
        Me.L_TCOMErr = New System.Windows.Forms.Label()
        Me.L_COMState = New System.Windows.Forms.Label()
        Me.LB_L3 = New System.Windows.Forms.Label()
        Me.L_InQueue = New System.Windows.Forms.Label()
        Me.LB_L8 = New System.Windows.Forms.Label()
        Me.LB_L9 = New System.Windows.Forms.Label()
        Me.L_SentQueue = New System.Windows.Forms.Label()
        Me.L_OutQueue = New System.Windows.Forms.Label()
        Me.LB_L10 = New System.Windows.Forms.Label()
        Me.GB_ServerInfo = New System.Windows.Forms.GroupBox()
        Me.LB_L1 = New System.Windows.Forms.Label()
        Me.L_Schnittstelle = New System.Windows.Forms.Label()
        Me.LB_PageName = New System.Windows.Forms.Label()
        Me.GB_ServerInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_L2
        '
        Me.LB_L2.AccessibleDescription = CType(resources.GetObject("LB_L2.AccessibleDescription"), String)
        Me.LB_L2.AccessibleName = CType(resources.GetObject("LB_L2.AccessibleName"), String)
        Me.LB_L2.Anchor = CType(resources.GetObject("LB_L2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_L2.AutoSize = CType(resources.GetObject("LB_L2.AutoSize"), Boolean)
        Me.LB_L2.Dock = CType(resources.GetObject("LB_L2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_L2.Enabled = CType(resources.GetObject("LB_L2.Enabled"), Boolean)
        Me.LB_L2.Font = CType(resources.GetObject("LB_L2.Font"), System.Drawing.Font)
        Me.LB_L2.Image = CType(resources.GetObject("LB_L2.Image"), System.Drawing.Image)
        Me.LB_L2.ImageAlign = CType(resources.GetObject("LB_L2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_L2.ImageIndex = CType(resources.GetObject("LB_L2.ImageIndex"), Integer)
        Me.LB_L2.ImeMode = CType(resources.GetObject("LB_L2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_L2.Location = CType(resources.GetObject("LB_L2.Location"), System.Drawing.Point)
        Me.LB_L2.Name = "LB_L2"
        Me.LB_L2.RightToLeft = CType(resources.GetObject("LB_L2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_L2.Size = CType(resources.GetObject("LB_L2.Size"), System.Drawing.Size)
        Me.LB_L2.TabIndex = CType(resources.GetObject("LB_L2.TabIndex"), Integer)
        Me.LB_L2.Text = resources.GetString("LB_L2.Text")
        Me.LB_L2.TextAlign = CType(resources.GetObject("LB_L2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_L2.Visible = CType(resources.GetObject("LB_L2.Visible"), Boolean)
        '
        'L_NumOfClient
        '
        Me.L_NumOfClient.AccessibleDescription = CType(resources.GetObject("L_NumOfClient.AccessibleDescription"), String)
        Me.L_NumOfClient.AccessibleName = CType(resources.GetObject("L_NumOfClient.AccessibleName"), String)
        Me.L_NumOfClient.Anchor = CType(resources.GetObject("L_NumOfClient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_NumOfClient.AutoSize = CType(resources.GetObject("L_NumOfClient.AutoSize"), Boolean)
        Me.L_NumOfClient.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_NumOfClient.Dock = CType(resources.GetObject("L_NumOfClient.Dock"), System.Windows.Forms.DockStyle)
        Me.L_NumOfClient.Enabled = CType(resources.GetObject("L_NumOfClient.Enabled"), Boolean)
        Me.L_NumOfClient.Font = CType(resources.GetObject("L_NumOfClient.Font"), System.Drawing.Font)
        Me.L_NumOfClient.Image = CType(resources.GetObject("L_NumOfClient.Image"), System.Drawing.Image)
        Me.L_NumOfClient.ImageAlign = CType(resources.GetObject("L_NumOfClient.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_NumOfClient.ImageIndex = CType(resources.GetObject("L_NumOfClient.ImageIndex"), Integer)
        Me.L_NumOfClient.ImeMode = CType(resources.GetObject("L_NumOfClient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_NumOfClient.Location = CType(resources.GetObject("L_NumOfClient.Location"), System.Drawing.Point)
        Me.L_NumOfClient.Name = "L_NumOfClient"
        Me.L_NumOfClient.RightToLeft = CType(resources.GetObject("L_NumOfClient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_NumOfClient.Size = CType(resources.GetObject("L_NumOfClient.Size"), System.Drawing.Size)
        Me.L_NumOfClient.TabIndex = CType(resources.GetObject("L_NumOfClient.TabIndex"), Integer)
        Me.L_NumOfClient.Text = resources.GetString("L_NumOfClient.Text")
        Me.L_NumOfClient.TextAlign = CType(resources.GetObject("L_NumOfClient.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_NumOfClient.Visible = CType(resources.GetObject("L_NumOfClient.Visible"), Boolean)
        '
        'L_NumOfDevice
        '
        Me.L_NumOfDevice.AccessibleDescription = CType(resources.GetObject("L_NumOfDevice.AccessibleDescription"), String)
        Me.L_NumOfDevice.AccessibleName = CType(resources.GetObject("L_NumOfDevice.AccessibleName"), String)
        Me.L_NumOfDevice.Anchor = CType(resources.GetObject("L_NumOfDevice.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_NumOfDevice.AutoSize = CType(resources.GetObject("L_NumOfDevice.AutoSize"), Boolean)
        Me.L_NumOfDevice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_NumOfDevice.Dock = CType(resources.GetObject("L_NumOfDevice.Dock"), System.Windows.Forms.DockStyle)
        Me.L_NumOfDevice.Enabled = CType(resources.GetObject("L_NumOfDevice.Enabled"), Boolean)
        Me.L_NumOfDevice.Font = CType(resources.GetObject("L_NumOfDevice.Font"), System.Drawing.Font)
        Me.L_NumOfDevice.Image = CType(resources.GetObject("L_NumOfDevice.Image"), System.Drawing.Image)
        Me.L_NumOfDevice.ImageAlign = CType(resources.GetObject("L_NumOfDevice.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_NumOfDevice.ImageIndex = CType(resources.GetObject("L_NumOfDevice.ImageIndex"), Integer)
        Me.L_NumOfDevice.ImeMode = CType(resources.GetObject("L_NumOfDevice.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_NumOfDevice.Location = CType(resources.GetObject("L_NumOfDevice.Location"), System.Drawing.Point)
        Me.L_NumOfDevice.Name = "L_NumOfDevice"
        Me.L_NumOfDevice.RightToLeft = CType(resources.GetObject("L_NumOfDevice.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_NumOfDevice.Size = CType(resources.GetObject("L_NumOfDevice.Size"), System.Drawing.Size)
        Me.L_NumOfDevice.TabIndex = CType(resources.GetObject("L_NumOfDevice.TabIndex"), Integer)
        Me.L_NumOfDevice.Text = resources.GetString("L_NumOfDevice.Text")
        Me.L_NumOfDevice.TextAlign = CType(resources.GetObject("L_NumOfDevice.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_NumOfDevice.Visible = CType(resources.GetObject("L_NumOfDevice.Visible"), Boolean)
        '
        'LB_L4
        '
        Me.LB_L4.AccessibleDescription = CType(resources.GetObject("LB_L4.AccessibleDescription"), String)
        Me.LB_L4.AccessibleName = CType(resources.GetObject("LB_L4.AccessibleName"), String)
        Me.LB_L4.Anchor = CType(resources.GetObject("LB_L4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_L4.AutoSize = CType(resources.GetObject("LB_L4.AutoSize"), Boolean)
        Me.LB_L4.Dock = CType(resources.GetObject("LB_L4.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_L4.Enabled = CType(resources.GetObject("LB_L4.Enabled"), Boolean)
        Me.LB_L4.Font = CType(resources.GetObject("LB_L4.Font"), System.Drawing.Font)
        Me.LB_L4.Image = CType(resources.GetObject("LB_L4.Image"), System.Drawing.Image)
        Me.LB_L4.ImageAlign = CType(resources.GetObject("LB_L4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_L4.ImageIndex = CType(resources.GetObject("LB_L4.ImageIndex"), Integer)
        Me.LB_L4.ImeMode = CType(resources.GetObject("LB_L4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_L4.Location = CType(resources.GetObject("LB_L4.Location"), System.Drawing.Point)
        Me.LB_L4.Name = "LB_L4"
        Me.LB_L4.RightToLeft = CType(resources.GetObject("LB_L4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_L4.Size = CType(resources.GetObject("LB_L4.Size"), System.Drawing.Size)
        Me.LB_L4.TabIndex = CType(resources.GetObject("LB_L4.TabIndex"), Integer)
        Me.LB_L4.Text = resources.GetString("LB_L4.Text")
        Me.LB_L4.TextAlign = CType(resources.GetObject("LB_L4.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_L4.Visible = CType(resources.GetObject("LB_L4.Visible"), Boolean)
        '
        'L_COMPerf
        '
        Me.L_COMPerf.AccessibleDescription = CType(resources.GetObject("L_COMPerf.AccessibleDescription"), String)
        Me.L_COMPerf.AccessibleName = CType(resources.GetObject("L_COMPerf.AccessibleName"), String)
        Me.L_COMPerf.Anchor = CType(resources.GetObject("L_COMPerf.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_COMPerf.AutoSize = CType(resources.GetObject("L_COMPerf.AutoSize"), Boolean)
        Me.L_COMPerf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_COMPerf.Dock = CType(resources.GetObject("L_COMPerf.Dock"), System.Windows.Forms.DockStyle)
        Me.L_COMPerf.Enabled = CType(resources.GetObject("L_COMPerf.Enabled"), Boolean)
        Me.L_COMPerf.Font = CType(resources.GetObject("L_COMPerf.Font"), System.Drawing.Font)
        Me.L_COMPerf.Image = CType(resources.GetObject("L_COMPerf.Image"), System.Drawing.Image)
        Me.L_COMPerf.ImageAlign = CType(resources.GetObject("L_COMPerf.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_COMPerf.ImageIndex = CType(resources.GetObject("L_COMPerf.ImageIndex"), Integer)
        Me.L_COMPerf.ImeMode = CType(resources.GetObject("L_COMPerf.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_COMPerf.Location = CType(resources.GetObject("L_COMPerf.Location"), System.Drawing.Point)
        Me.L_COMPerf.Name = "L_COMPerf"
        Me.L_COMPerf.RightToLeft = CType(resources.GetObject("L_COMPerf.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_COMPerf.Size = CType(resources.GetObject("L_COMPerf.Size"), System.Drawing.Size)
        Me.L_COMPerf.TabIndex = CType(resources.GetObject("L_COMPerf.TabIndex"), Integer)
        Me.L_COMPerf.Text = resources.GetString("L_COMPerf.Text")
        Me.L_COMPerf.TextAlign = CType(resources.GetObject("L_COMPerf.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_COMPerf.Visible = CType(resources.GetObject("L_COMPerf.Visible"), Boolean)
        '
        'LB_L5
        '
        Me.LB_L5.AccessibleDescription = CType(resources.GetObject("LB_L5.AccessibleDescription"), String)
        Me.LB_L5.AccessibleName = CType(resources.GetObject("LB_L5.AccessibleName"), String)
        Me.LB_L5.Anchor = CType(resources.GetObject("LB_L5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_L5.AutoSize = CType(resources.GetObject("LB_L5.AutoSize"), Boolean)
        Me.LB_L5.Dock = CType(resources.GetObject("LB_L5.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_L5.Enabled = CType(resources.GetObject("LB_L5.Enabled"), Boolean)
        Me.LB_L5.Font = CType(resources.GetObject("LB_L5.Font"), System.Drawing.Font)
        Me.LB_L5.Image = CType(resources.GetObject("LB_L5.Image"), System.Drawing.Image)
        Me.LB_L5.ImageAlign = CType(resources.GetObject("LB_L5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_L5.ImageIndex = CType(resources.GetObject("LB_L5.ImageIndex"), Integer)
        Me.LB_L5.ImeMode = CType(resources.GetObject("LB_L5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_L5.Location = CType(resources.GetObject("LB_L5.Location"), System.Drawing.Point)
        Me.LB_L5.Name = "LB_L5"
        Me.LB_L5.RightToLeft = CType(resources.GetObject("LB_L5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_L5.Size = CType(resources.GetObject("LB_L5.Size"), System.Drawing.Size)
        Me.LB_L5.TabIndex = CType(resources.GetObject("LB_L5.TabIndex"), Integer)
        Me.LB_L5.Text = resources.GetString("LB_L5.Text")
        Me.LB_L5.TextAlign = CType(resources.GetObject("LB_L5.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_L5.Visible = CType(resources.GetObject("LB_L5.Visible"), Boolean)
        '
        'LB_L6
        '
        Me.LB_L6.AccessibleDescription = CType(resources.GetObject("LB_L6.AccessibleDescription"), String)
        Me.LB_L6.AccessibleName = CType(resources.GetObject("LB_L6.AccessibleName"), String)
        Me.LB_L6.Anchor = CType(resources.GetObject("LB_L6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_L6.AutoSize = CType(resources.GetObject("LB_L6.AutoSize"), Boolean)
        Me.LB_L6.Dock = CType(resources.GetObject("LB_L6.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_L6.Enabled = CType(resources.GetObject("LB_L6.Enabled"), Boolean)
        Me.LB_L6.Font = CType(resources.GetObject("LB_L6.Font"), System.Drawing.Font)
        Me.LB_L6.Image = CType(resources.GetObject("LB_L6.Image"), System.Drawing.Image)
        Me.LB_L6.ImageAlign = CType(resources.GetObject("LB_L6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_L6.ImageIndex = CType(resources.GetObject("LB_L6.ImageIndex"), Integer)
        Me.LB_L6.ImeMode = CType(resources.GetObject("LB_L6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_L6.Location = CType(resources.GetObject("LB_L6.Location"), System.Drawing.Point)
        Me.LB_L6.Name = "LB_L6"
        Me.LB_L6.RightToLeft = CType(resources.GetObject("LB_L6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_L6.Size = CType(resources.GetObject("LB_L6.Size"), System.Drawing.Size)
        Me.LB_L6.TabIndex = CType(resources.GetObject("LB_L6.TabIndex"), Integer)
        Me.LB_L6.Text = resources.GetString("LB_L6.Text")
        Me.LB_L6.TextAlign = CType(resources.GetObject("LB_L6.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_L6.Visible = CType(resources.GetObject("LB_L6.Visible"), Boolean)
        '
        'L_COMTransfer
        '
        Me.L_COMTransfer.AccessibleDescription = CType(resources.GetObject("L_COMTransfer.AccessibleDescription"), String)
        Me.L_COMTransfer.AccessibleName = CType(resources.GetObject("L_COMTransfer.AccessibleName"), String)
        Me.L_COMTransfer.Anchor = CType(resources.GetObject("L_COMTransfer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_COMTransfer.AutoSize = CType(resources.GetObject("L_COMTransfer.AutoSize"), Boolean)
        Me.L_COMTransfer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_COMTransfer.Dock = CType(resources.GetObject("L_COMTransfer.Dock"), System.Windows.Forms.DockStyle)
        Me.L_COMTransfer.Enabled = CType(resources.GetObject("L_COMTransfer.Enabled"), Boolean)
        Me.L_COMTransfer.Font = CType(resources.GetObject("L_COMTransfer.Font"), System.Drawing.Font)
        Me.L_COMTransfer.Image = CType(resources.GetObject("L_COMTransfer.Image"), System.Drawing.Image)
        Me.L_COMTransfer.ImageAlign = CType(resources.GetObject("L_COMTransfer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_COMTransfer.ImageIndex = CType(resources.GetObject("L_COMTransfer.ImageIndex"), Integer)
        Me.L_COMTransfer.ImeMode = CType(resources.GetObject("L_COMTransfer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_COMTransfer.Location = CType(resources.GetObject("L_COMTransfer.Location"), System.Drawing.Point)
        Me.L_COMTransfer.Name = "L_COMTransfer"
        Me.L_COMTransfer.RightToLeft = CType(resources.GetObject("L_COMTransfer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_COMTransfer.Size = CType(resources.GetObject("L_COMTransfer.Size"), System.Drawing.Size)
        Me.L_COMTransfer.TabIndex = CType(resources.GetObject("L_COMTransfer.TabIndex"), Integer)
        Me.L_COMTransfer.Text = resources.GetString("L_COMTransfer.Text")
        Me.L_COMTransfer.TextAlign = CType(resources.GetObject("L_COMTransfer.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_COMTransfer.Visible = CType(resources.GetObject("L_COMTransfer.Visible"), Boolean)
        '
        'LB_L7
        '
        Me.LB_L7.AccessibleDescription = CType(resources.GetObject("LB_L7.AccessibleDescription"), String)
        Me.LB_L7.AccessibleName = CType(resources.GetObject("LB_L7.AccessibleName"), String)
        Me.LB_L7.Anchor = CType(resources.GetObject("LB_L7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_L7.AutoSize = CType(resources.GetObject("LB_L7.AutoSize"), Boolean)
        Me.LB_L7.Dock = CType(resources.GetObject("LB_L7.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_L7.Enabled = CType(resources.GetObject("LB_L7.Enabled"), Boolean)
        Me.LB_L7.Font = CType(resources.GetObject("LB_L7.Font"), System.Drawing.Font)
        Me.LB_L7.Image = CType(resources.GetObject("LB_L7.Image"), System.Drawing.Image)
        Me.LB_L7.ImageAlign = CType(resources.GetObject("LB_L7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_L7.ImageIndex = CType(resources.GetObject("LB_L7.ImageIndex"), Integer)
        Me.LB_L7.ImeMode = CType(resources.GetObject("LB_L7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_L7.Location = CType(resources.GetObject("LB_L7.Location"), System.Drawing.Point)
        Me.LB_L7.Name = "LB_L7"
        Me.LB_L7.RightToLeft = CType(resources.GetObject("LB_L7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_L7.Size = CType(resources.GetObject("LB_L7.Size"), System.Drawing.Size)
        Me.LB_L7.TabIndex = CType(resources.GetObject("LB_L7.TabIndex"), Integer)
        Me.LB_L7.Text = resources.GetString("LB_L7.Text")
        Me.LB_L7.TextAlign = CType(resources.GetObject("LB_L7.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_L7.Visible = CType(resources.GetObject("LB_L7.Visible"), Boolean)
        '
        'L_TCOMErr
        '
        Me.L_TCOMErr.AccessibleDescription = CType(resources.GetObject("L_TCOMErr.AccessibleDescription"), String)
        Me.L_TCOMErr.AccessibleName = CType(resources.GetObject("L_TCOMErr.AccessibleName"), String)
        Me.L_TCOMErr.Anchor = CType(resources.GetObject("L_TCOMErr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_TCOMErr.AutoSize = CType(resources.GetObject("L_TCOMErr.AutoSize"), Boolean)
        Me.L_TCOMErr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_TCOMErr.Dock = CType(resources.GetObject("L_TCOMErr.Dock"), System.Windows.Forms.DockStyle)
        Me.L_TCOMErr.Enabled = CType(resources.GetObject("L_TCOMErr.Enabled"), Boolean)
        Me.L_TCOMErr.Font = CType(resources.GetObject("L_TCOMErr.Font"), System.Drawing.Font)
        Me.L_TCOMErr.Image = CType(resources.GetObject("L_TCOMErr.Image"), System.Drawing.Image)
        Me.L_TCOMErr.ImageAlign = CType(resources.GetObject("L_TCOMErr.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_TCOMErr.ImageIndex = CType(resources.GetObject("L_TCOMErr.ImageIndex"), Integer)
        Me.L_TCOMErr.ImeMode = CType(resources.GetObject("L_TCOMErr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_TCOMErr.Location = CType(resources.GetObject("L_TCOMErr.Location"), System.Drawing.Point)
        Me.L_TCOMErr.Name = "L_TCOMErr"
        Me.L_TCOMErr.RightToLeft = CType(resources.GetObject("L_TCOMErr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_TCOMErr.Size = CType(resources.GetObject("L_TCOMErr.Size"), System.Drawing.Size)
        Me.L_TCOMErr.TabIndex = CType(resources.GetObject("L_TCOMErr.TabIndex"), Integer)
        Me.L_TCOMErr.Text = resources.GetString("L_TCOMErr.Text")
        Me.L_TCOMErr.TextAlign = CType(resources.GetObject("L_TCOMErr.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_TCOMErr.Visible = CType(resources.GetObject("L_TCOMErr.Visible"), Boolean)
        '
        'L_COMState
        '
        Me.L_COMState.AccessibleDescription = CType(resources.GetObject("L_COMState.AccessibleDescription"), String)
        Me.L_COMState.AccessibleName = CType(resources.GetObject("L_COMState.AccessibleName"), String)
        Me.L_COMState.Anchor = CType(resources.GetObject("L_COMState.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_COMState.AutoSize = CType(resources.GetObject("L_COMState.AutoSize"), Boolean)
        Me.L_COMState.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_COMState.Dock = CType(resources.GetObject("L_COMState.Dock"), System.Windows.Forms.DockStyle)
        Me.L_COMState.Enabled = CType(resources.GetObject("L_COMState.Enabled"), Boolean)
        Me.L_COMState.Font = CType(resources.GetObject("L_COMState.Font"), System.Drawing.Font)
        Me.L_COMState.Image = CType(resources.GetObject("L_COMState.Image"), System.Drawing.Image)
        Me.L_COMState.ImageAlign = CType(resources.GetObject("L_COMState.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_COMState.ImageIndex = CType(resources.GetObject("L_COMState.ImageIndex"), Integer)
        Me.L_COMState.ImeMode = CType(resources.GetObject("L_COMState.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_COMState.Location = CType(resources.GetObject("L_COMState.Location"), System.Drawing.Point)
        Me.L_COMState.Name = "L_COMState"
        Me.L_COMState.RightToLeft = CType(resources.GetObject("L_COMState.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_COMState.Size = CType(resources.GetObject("L_COMState.Size"), System.Drawing.Size)
        Me.L_COMState.TabIndex = CType(resources.GetObject("L_COMState.TabIndex"), Integer)
        Me.L_COMState.Text = resources.GetString("L_COMState.Text")
        Me.L_COMState.TextAlign = CType(resources.GetObject("L_COMState.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_COMState.Visible = CType(resources.GetObject("L_COMState.Visible"), Boolean)
        '
        'LB_L3
        '
        Me.LB_L3.AccessibleDescription = CType(resources.GetObject("LB_L3.AccessibleDescription"), String)
        Me.LB_L3.AccessibleName = CType(resources.GetObject("LB_L3.AccessibleName"), String)
        Me.LB_L3.Anchor = CType(resources.GetObject("LB_L3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_L3.AutoSize = CType(resources.GetObject("LB_L3.AutoSize"), Boolean)
        Me.LB_L3.Dock = CType(resources.GetObject("LB_L3.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_L3.Enabled = CType(resources.GetObject("LB_L3.Enabled"), Boolean)
        Me.LB_L3.Font = CType(resources.GetObject("LB_L3.Font"), System.Drawing.Font)
        Me.LB_L3.Image = CType(resources.GetObject("LB_L3.Image"), System.Drawing.Image)
        Me.LB_L3.ImageAlign = CType(resources.GetObject("LB_L3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_L3.ImageIndex = CType(resources.GetObject("LB_L3.ImageIndex"), Integer)
        Me.LB_L3.ImeMode = CType(resources.GetObject("LB_L3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_L3.Location = CType(resources.GetObject("LB_L3.Location"), System.Drawing.Point)
        Me.LB_L3.Name = "LB_L3"
        Me.LB_L3.RightToLeft = CType(resources.GetObject("LB_L3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_L3.Size = CType(resources.GetObject("LB_L3.Size"), System.Drawing.Size)
        Me.LB_L3.TabIndex = CType(resources.GetObject("LB_L3.TabIndex"), Integer)
        Me.LB_L3.Text = resources.GetString("LB_L3.Text")
        Me.LB_L3.TextAlign = CType(resources.GetObject("LB_L3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_L3.Visible = CType(resources.GetObject("LB_L3.Visible"), Boolean)
        '
        'L_InQueue
        '
        Me.L_InQueue.AccessibleDescription = CType(resources.GetObject("L_InQueue.AccessibleDescription"), String)
        Me.L_InQueue.AccessibleName = CType(resources.GetObject("L_InQueue.AccessibleName"), String)
        Me.L_InQueue.Anchor = CType(resources.GetObject("L_InQueue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_InQueue.AutoSize = CType(resources.GetObject("L_InQueue.AutoSize"), Boolean)
        Me.L_InQueue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_InQueue.Dock = CType(resources.GetObject("L_InQueue.Dock"), System.Windows.Forms.DockStyle)
        Me.L_InQueue.Enabled = CType(resources.GetObject("L_InQueue.Enabled"), Boolean)
        Me.L_InQueue.Font = CType(resources.GetObject("L_InQueue.Font"), System.Drawing.Font)
        Me.L_InQueue.Image = CType(resources.GetObject("L_InQueue.Image"), System.Drawing.Image)
        Me.L_InQueue.ImageAlign = CType(resources.GetObject("L_InQueue.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_InQueue.ImageIndex = CType(resources.GetObject("L_InQueue.ImageIndex"), Integer)
        Me.L_InQueue.ImeMode = CType(resources.GetObject("L_InQueue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_InQueue.Location = CType(resources.GetObject("L_InQueue.Location"), System.Drawing.Point)
        Me.L_InQueue.Name = "L_InQueue"
        Me.L_InQueue.RightToLeft = CType(resources.GetObject("L_InQueue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_InQueue.Size = CType(resources.GetObject("L_InQueue.Size"), System.Drawing.Size)
        Me.L_InQueue.TabIndex = CType(resources.GetObject("L_InQueue.TabIndex"), Integer)
        Me.L_InQueue.Text = resources.GetString("L_InQueue.Text")
        Me.L_InQueue.TextAlign = CType(resources.GetObject("L_InQueue.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_InQueue.Visible = CType(resources.GetObject("L_InQueue.Visible"), Boolean)
        '
        'LB_L8
        '
        Me.LB_L8.AccessibleDescription = CType(resources.GetObject("LB_L8.AccessibleDescription"), String)
        Me.LB_L8.AccessibleName = CType(resources.GetObject("LB_L8.AccessibleName"), String)
        Me.LB_L8.Anchor = CType(resources.GetObject("LB_L8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_L8.AutoSize = CType(resources.GetObject("LB_L8.AutoSize"), Boolean)
        Me.LB_L8.Dock = CType(resources.GetObject("LB_L8.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_L8.Enabled = CType(resources.GetObject("LB_L8.Enabled"), Boolean)
        Me.LB_L8.Font = CType(resources.GetObject("LB_L8.Font"), System.Drawing.Font)
        Me.LB_L8.Image = CType(resources.GetObject("LB_L8.Image"), System.Drawing.Image)
        Me.LB_L8.ImageAlign = CType(resources.GetObject("LB_L8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_L8.ImageIndex = CType(resources.GetObject("LB_L8.ImageIndex"), Integer)
        Me.LB_L8.ImeMode = CType(resources.GetObject("LB_L8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_L8.Location = CType(resources.GetObject("LB_L8.Location"), System.Drawing.Point)
        Me.LB_L8.Name = "LB_L8"
        Me.LB_L8.RightToLeft = CType(resources.GetObject("LB_L8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_L8.Size = CType(resources.GetObject("LB_L8.Size"), System.Drawing.Size)
        Me.LB_L8.TabIndex = CType(resources.GetObject("LB_L8.TabIndex"), Integer)
        Me.LB_L8.Text = resources.GetString("LB_L8.Text")
        Me.LB_L8.TextAlign = CType(resources.GetObject("LB_L8.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_L8.Visible = CType(resources.GetObject("LB_L8.Visible"), Boolean)
        '
        'LB_L9
        '
        Me.LB_L9.AccessibleDescription = CType(resources.GetObject("LB_L9.AccessibleDescription"), String)
        Me.LB_L9.AccessibleName = CType(resources.GetObject("LB_L9.AccessibleName"), String)
        Me.LB_L9.Anchor = CType(resources.GetObject("LB_L9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_L9.AutoSize = CType(resources.GetObject("LB_L9.AutoSize"), Boolean)
        Me.LB_L9.Dock = CType(resources.GetObject("LB_L9.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_L9.Enabled = CType(resources.GetObject("LB_L9.Enabled"), Boolean)
        Me.LB_L9.Font = CType(resources.GetObject("LB_L9.Font"), System.Drawing.Font)
        Me.LB_L9.Image = CType(resources.GetObject("LB_L9.Image"), System.Drawing.Image)
        Me.LB_L9.ImageAlign = CType(resources.GetObject("LB_L9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_L9.ImageIndex = CType(resources.GetObject("LB_L9.ImageIndex"), Integer)
        Me.LB_L9.ImeMode = CType(resources.GetObject("LB_L9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_L9.Location = CType(resources.GetObject("LB_L9.Location"), System.Drawing.Point)
        Me.LB_L9.Name = "LB_L9"
        Me.LB_L9.RightToLeft = CType(resources.GetObject("LB_L9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_L9.Size = CType(resources.GetObject("LB_L9.Size"), System.Drawing.Size)
        Me.LB_L9.TabIndex = CType(resources.GetObject("LB_L9.TabIndex"), Integer)
        Me.LB_L9.Text = resources.GetString("LB_L9.Text")
        Me.LB_L9.TextAlign = CType(resources.GetObject("LB_L9.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_L9.Visible = CType(resources.GetObject("LB_L9.Visible"), Boolean)
        '
        'L_SentQueue
        '
        Me.L_SentQueue.AccessibleDescription = CType(resources.GetObject("L_SentQueue.AccessibleDescription"), String)
        Me.L_SentQueue.AccessibleName = CType(resources.GetObject("L_SentQueue.AccessibleName"), String)
        Me.L_SentQueue.Anchor = CType(resources.GetObject("L_SentQueue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_SentQueue.AutoSize = CType(resources.GetObject("L_SentQueue.AutoSize"), Boolean)
        Me.L_SentQueue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_SentQueue.Dock = CType(resources.GetObject("L_SentQueue.Dock"), System.Windows.Forms.DockStyle)
        Me.L_SentQueue.Enabled = CType(resources.GetObject("L_SentQueue.Enabled"), Boolean)
        Me.L_SentQueue.Font = CType(resources.GetObject("L_SentQueue.Font"), System.Drawing.Font)
        Me.L_SentQueue.Image = CType(resources.GetObject("L_SentQueue.Image"), System.Drawing.Image)
        Me.L_SentQueue.ImageAlign = CType(resources.GetObject("L_SentQueue.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_SentQueue.ImageIndex = CType(resources.GetObject("L_SentQueue.ImageIndex"), Integer)
        Me.L_SentQueue.ImeMode = CType(resources.GetObject("L_SentQueue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_SentQueue.Location = CType(resources.GetObject("L_SentQueue.Location"), System.Drawing.Point)
        Me.L_SentQueue.Name = "L_SentQueue"
        Me.L_SentQueue.RightToLeft = CType(resources.GetObject("L_SentQueue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_SentQueue.Size = CType(resources.GetObject("L_SentQueue.Size"), System.Drawing.Size)
        Me.L_SentQueue.TabIndex = CType(resources.GetObject("L_SentQueue.TabIndex"), Integer)
        Me.L_SentQueue.Text = resources.GetString("L_SentQueue.Text")
        Me.L_SentQueue.TextAlign = CType(resources.GetObject("L_SentQueue.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_SentQueue.Visible = CType(resources.GetObject("L_SentQueue.Visible"), Boolean)
        '
        'L_OutQueue
        '
        Me.L_OutQueue.AccessibleDescription = CType(resources.GetObject("L_OutQueue.AccessibleDescription"), String)
        Me.L_OutQueue.AccessibleName = CType(resources.GetObject("L_OutQueue.AccessibleName"), String)
        Me.L_OutQueue.Anchor = CType(resources.GetObject("L_OutQueue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_OutQueue.AutoSize = CType(resources.GetObject("L_OutQueue.AutoSize"), Boolean)
        Me.L_OutQueue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_OutQueue.Dock = CType(resources.GetObject("L_OutQueue.Dock"), System.Windows.Forms.DockStyle)
        Me.L_OutQueue.Enabled = CType(resources.GetObject("L_OutQueue.Enabled"), Boolean)
        Me.L_OutQueue.Font = CType(resources.GetObject("L_OutQueue.Font"), System.Drawing.Font)
        Me.L_OutQueue.Image = CType(resources.GetObject("L_OutQueue.Image"), System.Drawing.Image)
        Me.L_OutQueue.ImageAlign = CType(resources.GetObject("L_OutQueue.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_OutQueue.ImageIndex = CType(resources.GetObject("L_OutQueue.ImageIndex"), Integer)
        Me.L_OutQueue.ImeMode = CType(resources.GetObject("L_OutQueue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_OutQueue.Location = CType(resources.GetObject("L_OutQueue.Location"), System.Drawing.Point)
        Me.L_OutQueue.Name = "L_OutQueue"
        Me.L_OutQueue.RightToLeft = CType(resources.GetObject("L_OutQueue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_OutQueue.Size = CType(resources.GetObject("L_OutQueue.Size"), System.Drawing.Size)
        Me.L_OutQueue.TabIndex = CType(resources.GetObject("L_OutQueue.TabIndex"), Integer)
        Me.L_OutQueue.Text = resources.GetString("L_OutQueue.Text")
        Me.L_OutQueue.TextAlign = CType(resources.GetObject("L_OutQueue.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_OutQueue.Visible = CType(resources.GetObject("L_OutQueue.Visible"), Boolean)
        '
        'LB_L10
        '
        Me.LB_L10.AccessibleDescription = CType(resources.GetObject("LB_L10.AccessibleDescription"), String)
        Me.LB_L10.AccessibleName = CType(resources.GetObject("LB_L10.AccessibleName"), String)
        Me.LB_L10.Anchor = CType(resources.GetObject("LB_L10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_L10.AutoSize = CType(resources.GetObject("LB_L10.AutoSize"), Boolean)
        Me.LB_L10.Dock = CType(resources.GetObject("LB_L10.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_L10.Enabled = CType(resources.GetObject("LB_L10.Enabled"), Boolean)
        Me.LB_L10.Font = CType(resources.GetObject("LB_L10.Font"), System.Drawing.Font)
        Me.LB_L10.Image = CType(resources.GetObject("LB_L10.Image"), System.Drawing.Image)
        Me.LB_L10.ImageAlign = CType(resources.GetObject("LB_L10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_L10.ImageIndex = CType(resources.GetObject("LB_L10.ImageIndex"), Integer)
        Me.LB_L10.ImeMode = CType(resources.GetObject("LB_L10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_L10.Location = CType(resources.GetObject("LB_L10.Location"), System.Drawing.Point)
        Me.LB_L10.Name = "LB_L10"
        Me.LB_L10.RightToLeft = CType(resources.GetObject("LB_L10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_L10.Size = CType(resources.GetObject("LB_L10.Size"), System.Drawing.Size)
        Me.LB_L10.TabIndex = CType(resources.GetObject("LB_L10.TabIndex"), Integer)
        Me.LB_L10.Text = resources.GetString("LB_L10.Text")
        Me.LB_L10.TextAlign = CType(resources.GetObject("LB_L10.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_L10.Visible = CType(resources.GetObject("LB_L10.Visible"), Boolean)
        '
        'GB_ServerInfo
        '
        Me.GB_ServerInfo.AccessibleDescription = CType(resources.GetObject("GB_ServerInfo.AccessibleDescription"), String)
        Me.GB_ServerInfo.AccessibleName = CType(resources.GetObject("GB_ServerInfo.AccessibleName"), String)
        Me.GB_ServerInfo.Anchor = CType(resources.GetObject("GB_ServerInfo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_ServerInfo.BackgroundImage = CType(resources.GetObject("GB_ServerInfo.BackgroundImage"), System.Drawing.Image)
        Me.GB_ServerInfo.Controls.AddRange(New System.Windows.Forms.Control() {Me.L_TCOMErr, Me.L_COMTransfer, Me.LB_L5, Me.LB_L9, Me.L_COMState, Me.LB_L3, Me.L_SentQueue, Me.LB_L6, Me.L_NumOfDevice, Me.LB_L4, Me.LB_L10, Me.LB_L2, Me.L_InQueue, Me.L_NumOfClient, Me.LB_L8, Me.LB_L7, Me.L_OutQueue, Me.L_COMPerf, Me.LB_L1, Me.L_Schnittstelle})
        Me.GB_ServerInfo.Dock = CType(resources.GetObject("GB_ServerInfo.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_ServerInfo.Enabled = CType(resources.GetObject("GB_ServerInfo.Enabled"), Boolean)
        Me.GB_ServerInfo.Font = CType(resources.GetObject("GB_ServerInfo.Font"), System.Drawing.Font)
        Me.GB_ServerInfo.ImeMode = CType(resources.GetObject("GB_ServerInfo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_ServerInfo.Location = CType(resources.GetObject("GB_ServerInfo.Location"), System.Drawing.Point)
        Me.GB_ServerInfo.Name = "GB_ServerInfo"
        Me.GB_ServerInfo.RightToLeft = CType(resources.GetObject("GB_ServerInfo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_ServerInfo.Size = CType(resources.GetObject("GB_ServerInfo.Size"), System.Drawing.Size)
        Me.GB_ServerInfo.TabIndex = CType(resources.GetObject("GB_ServerInfo.TabIndex"), Integer)
        Me.GB_ServerInfo.TabStop = False
        Me.GB_ServerInfo.Text = resources.GetString("GB_ServerInfo.Text")
        Me.GB_ServerInfo.Visible = CType(resources.GetObject("GB_ServerInfo.Visible"), Boolean)
        '
        'LB_L1
        '
        Me.LB_L1.AccessibleDescription = CType(resources.GetObject("LB_L1.AccessibleDescription"), String)
        Me.LB_L1.AccessibleName = CType(resources.GetObject("LB_L1.AccessibleName"), String)
        Me.LB_L1.Anchor = CType(resources.GetObject("LB_L1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_L1.AutoSize = CType(resources.GetObject("LB_L1.AutoSize"), Boolean)
        Me.LB_L1.Dock = CType(resources.GetObject("LB_L1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_L1.Enabled = CType(resources.GetObject("LB_L1.Enabled"), Boolean)
        Me.LB_L1.Font = CType(resources.GetObject("LB_L1.Font"), System.Drawing.Font)
        Me.LB_L1.Image = CType(resources.GetObject("LB_L1.Image"), System.Drawing.Image)
        Me.LB_L1.ImageAlign = CType(resources.GetObject("LB_L1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_L1.ImageIndex = CType(resources.GetObject("LB_L1.ImageIndex"), Integer)
        Me.LB_L1.ImeMode = CType(resources.GetObject("LB_L1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_L1.Location = CType(resources.GetObject("LB_L1.Location"), System.Drawing.Point)
        Me.LB_L1.Name = "LB_L1"
        Me.LB_L1.RightToLeft = CType(resources.GetObject("LB_L1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_L1.Size = CType(resources.GetObject("LB_L1.Size"), System.Drawing.Size)
        Me.LB_L1.TabIndex = CType(resources.GetObject("LB_L1.TabIndex"), Integer)
        Me.LB_L1.Text = resources.GetString("LB_L1.Text")
        Me.LB_L1.TextAlign = CType(resources.GetObject("LB_L1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_L1.Visible = CType(resources.GetObject("LB_L1.Visible"), Boolean)
        '
        'L_Schnittstelle
        '
        Me.L_Schnittstelle.AccessibleDescription = CType(resources.GetObject("L_Schnittstelle.AccessibleDescription"), String)
        Me.L_Schnittstelle.AccessibleName = CType(resources.GetObject("L_Schnittstelle.AccessibleName"), String)
        Me.L_Schnittstelle.Anchor = CType(resources.GetObject("L_Schnittstelle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Schnittstelle.AutoSize = CType(resources.GetObject("L_Schnittstelle.AutoSize"), Boolean)
        Me.L_Schnittstelle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Schnittstelle.Dock = CType(resources.GetObject("L_Schnittstelle.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Schnittstelle.Enabled = CType(resources.GetObject("L_Schnittstelle.Enabled"), Boolean)
        Me.L_Schnittstelle.Font = CType(resources.GetObject("L_Schnittstelle.Font"), System.Drawing.Font)
        Me.L_Schnittstelle.Image = CType(resources.GetObject("L_Schnittstelle.Image"), System.Drawing.Image)
        Me.L_Schnittstelle.ImageAlign = CType(resources.GetObject("L_Schnittstelle.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Schnittstelle.ImageIndex = CType(resources.GetObject("L_Schnittstelle.ImageIndex"), Integer)
        Me.L_Schnittstelle.ImeMode = CType(resources.GetObject("L_Schnittstelle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Schnittstelle.Location = CType(resources.GetObject("L_Schnittstelle.Location"), System.Drawing.Point)
        Me.L_Schnittstelle.Name = "L_Schnittstelle"
        Me.L_Schnittstelle.RightToLeft = CType(resources.GetObject("L_Schnittstelle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Schnittstelle.Size = CType(resources.GetObject("L_Schnittstelle.Size"), System.Drawing.Size)
        Me.L_Schnittstelle.TabIndex = CType(resources.GetObject("L_Schnittstelle.TabIndex"), Integer)
        Me.L_Schnittstelle.Text = resources.GetString("L_Schnittstelle.Text")
        Me.L_Schnittstelle.TextAlign = CType(resources.GetObject("L_Schnittstelle.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Schnittstelle.Visible = CType(resources.GetObject("L_Schnittstelle.Visible"), Boolean)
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
        'ParamServerInfo
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_ServerInfo})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamServerInfo"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_ServerInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
