Partial Class ParamMonitor
    Inherits C_ParamPage
    Friend WithEvents LName As System.Windows.Forms.Label
    Friend WithEvents LAddr As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents LType As System.Windows.Forms.Label
    Friend WithEvents LValue As System.Windows.Forms.Label
    '# System generated objects ###########################################################################################################################################################################################
    '   Do not delete or modify following lines, this is needed for Windows Form designer!
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.LName = New System.Windows.Forms.Label
        Me.LAddr = New System.Windows.Forms.Label
        Me.LType = New System.Windows.Forms.Label
        Me.LValue = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LName
        '
        Me.LName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LName.Location = New System.Drawing.Point(2, 34)
        Me.LName.Name = "LName"
        Me.LName.Size = New System.Drawing.Size(110, 20)
        Me.LName.TabIndex = 0
        Me.LName.Text = "Name"
        Me.LName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LAddr
        '
        Me.LAddr.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LAddr.Location = New System.Drawing.Point(120, 34)
        Me.LAddr.Name = "LAddr"
        Me.LAddr.Size = New System.Drawing.Size(36, 20)
        Me.LAddr.TabIndex = 0
        Me.LAddr.Text = "Addr"
        Me.LAddr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LType
        '
        Me.LType.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LType.Location = New System.Drawing.Point(162, 34)
        Me.LType.Name = "LType"
        Me.LType.Size = New System.Drawing.Size(30, 20)
        Me.LType.TabIndex = 0
        Me.LType.Text = "Type"
        Me.LType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LValue
        '
        Me.LValue.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LValue.Location = New System.Drawing.Point(200, 34)
        Me.LValue.Name = "LValue"
        Me.LValue.Size = New System.Drawing.Size(110, 20)
        Me.LValue.TabIndex = 0
        Me.LValue.Text = "Value"
        Me.LValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_PageName
        '
        Me.LB_PageName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LB_PageName.Location = New System.Drawing.Point(0, 8)
        Me.LB_PageName.Name = "LB_PageName"
        Me.LB_PageName.Size = New System.Drawing.Size(320, 16)
        Me.LB_PageName.TabIndex = 549
        Me.LB_PageName.Text = "Monitor / Register"
        Me.LB_PageName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ParamMonitor
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.LName, Me.LAddr, Me.LType, Me.LValue})
        Me.Name = "ParamMonitor"
        Me.Size = New System.Drawing.Size(320, 420)
        Me.ResumeLayout(False)

    End Sub
End Class
