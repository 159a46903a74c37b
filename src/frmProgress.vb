''' <summary>
''' Shows a progress window whose label text comes from frmMain.DisplayName("ProgressBar") each time
''' the form becomes visible, while its Load and Shown handlers do nothing.
''' </summary>
Public Class frmProgress

    Private Sub frmProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub frmProgress_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
    End Sub

    Private Sub frmProgress_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            Label1.Text = frmMain.DisplayName("ProgressBar")
        End If
    End Sub

End Class
