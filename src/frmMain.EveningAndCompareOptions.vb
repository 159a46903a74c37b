' Two radio-button handlers reset a first-value box according to the active graph, then, when
' their button becomes checked, select rdoNone2 and redraw through ShowGraph.
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Data.SqlClient
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Private Sub rdoEvening_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoEvening.CheckedChanged


        ' CheckedChanged fires on unchecking too, so this reset runs even when the button is being
        ' cleared.
        If FActivegraph = 1 Then txtfirst1.Text = 1


        If rdoEvening.Checked = True Then
            rdoNone2.Checked = True
            ShowGraph()
        End If

    End Sub

    Private Sub rdoCompare_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCompare.CheckedChanged

        If FActivegraph = 1 Then
            txtfirst1.Text = 1
        ElseIf FActivegraph = 3 Then
            txtFirst.Text = 1
        End If


        If rdoCompare.Checked = True Then
            rdoNone2.Checked = True
            ShowGraph()
        End If

    End Sub
End Class
