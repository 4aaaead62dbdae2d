Partial Public Class DialogFileTransfer
    Inherits System.Windows.Forms.Form

    Friend WithEvents LB_Status As System.Windows.Forms.Label
    Friend WithEvents BN_Close As System.Windows.Forms.Button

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
        Me.LB_Status = New System.Windows.Forms.Label
        Me.BN_Close = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LB_Status
        '
        Me.LB_Status.Location = New System.Drawing.Point(12, 12)
        Me.LB_Status.Name = "LB_Status"
        Me.LB_Status.Size = New System.Drawing.Size(376, 60)
        Me.LB_Status.TabIndex = 0
        '
        'BN_Close
        '
        Me.BN_Close.Location = New System.Drawing.Point(156, 80)
        Me.BN_Close.Name = "BN_Close"
        Me.BN_Close.Size = New System.Drawing.Size(88, 24)
        Me.BN_Close.TabIndex = 1
        Me.BN_Close.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BN_Close.Text = "Close"
        '
        'DialogFileTransfer
        '
        Me.AcceptButton = Me.BN_Close
        Me.ClientSize = New System.Drawing.Size(400, 116)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_Status, Me.BN_Close})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogFileTransfer"
        Me.ShowInTaskbar = False
        Me.Text = "Parameter file"
        Me.ResumeLayout(False)
    End Sub
End Class
