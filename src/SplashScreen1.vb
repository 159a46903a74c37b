''' <summary>
''' The start-up picture, shown by frmMain's Load while the main window waits.
''' </summary>
Public Class SplashScreen1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    Public Sub New()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.galdaviologo
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ClientSize = New System.Drawing.Size(400, 240)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "SplashScreen1"
    End Sub

    ' frmMain's Load shows the splash and then sleeps, so no message comes to paint it: it is
    ' shown and painted at once, by handling its messages when it shows.
    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        MyBase.OnShown(e)
        Application.DoEvents()
    End Sub
End Class
