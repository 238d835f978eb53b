''' <summary>
''' The splash screen shown while the program starts: the product's name and version.
''' </summary>
Public NotInheritable Class Splash
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The labels are created here rather than by the designer, so the constructor places them
    ''' itself.
    ''' </summary>
    Friend WithEvents lblName As New Label
    Friend WithEvents lblVersion As New Label

    ''' <summary>
    ''' A borderless 360 by 160 window; both labels span the full width and centre their text.
    ''' </summary>
    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(360, 160)
        Me.BackColor = Color.DodgerBlue
        Me.ShowInTaskbar = False
        lblName.Font = New Font("Arial", 20.0!, FontStyle.Bold)
        lblName.ForeColor = Color.White
        lblName.SetBounds(0, 40, 360, 40)
        lblName.TextAlign = ContentAlignment.MiddleCenter
        lblVersion.ForeColor = Color.White
        lblVersion.SetBounds(0, 90, 360, 24)
        lblVersion.TextAlign = ContentAlignment.MiddleCenter
        Me.Controls.Add(lblName)
        Me.Controls.Add(lblVersion)
    End Sub

    Private Sub Splash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The title and version come from the assembly's information, read when the form loads.
        lblName.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

End Class
