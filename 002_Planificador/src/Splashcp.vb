''' <summary>
''' Splash screen that My.Application shows while the planner loads (MyApplication.Designer.vb),
''' at least two seconds (MyApplication.vb): the logo with the program's title and version.
''' </summary>
Public Class Splashcp
    Inherits System.Windows.Forms.Form

    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents titulo As System.Windows.Forms.Label
    Friend WithEvents al_frente As System.Windows.Forms.Timer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.logo = New System.Windows.Forms.PictureBox
        Me.titulo = New System.Windows.Forms.Label
        Me.al_frente = New System.Windows.Forms.Timer
        Me.SuspendLayout()
        Me.logo.Image = My.Resources.Resources.LOGUITO_para_c_p
        Me.logo.Location = New System.Drawing.Point(0, 0)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(498, 197)
        Me.titulo.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.titulo.Location = New System.Drawing.Point(0, 197)
        Me.titulo.Name = "titulo"
        Me.titulo.Size = New System.Drawing.Size(498, 30)
        Me.titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.al_frente.Enabled = True
        Me.al_frente.Interval = 100
        Me.ClientSize = New System.Drawing.Size(498, 227)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.titulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Splashcp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

    Private Sub Splashcp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        titulo.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString
    End Sub

    ' Mono maps the main window while it loads, over this one: keep raising the splash until
    ' My.Application closes it.
    Private Sub al_frente_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles al_frente.Tick
        Me.BringToFront()
    End Sub
End Class
