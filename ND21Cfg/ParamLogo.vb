' Startseite: wird beim Start und bei Auswahl eines Ordners im Baum angezeigt
Public Class ParamLogo
    Inherits C_ParamPage

    Friend WithEvents LB_Logo As System.Windows.Forms.Label

    ''' <summary>
    ''' Dictionary and map only go to the base; this page reads neither.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.LB_Logo = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LB_Logo
        '
        Me.LB_Logo.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Logo.Location = New System.Drawing.Point(0, 160)
        Me.LB_Logo.Name = "LB_Logo"
        Me.LB_Logo.Size = New System.Drawing.Size(320, 60)
        Me.LB_Logo.Text = "ND21Cfg"
        Me.LB_Logo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ParamLogo
        '
        Me.Controls.Add(Me.LB_Logo)
        Me.Name = "ParamLogo"
        Me.Size = New System.Drawing.Size(320, 420)
        Me.ResumeLayout(False)
    End Sub
End Class
