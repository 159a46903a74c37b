''' <summary>
''' The calendar that the date buttons open. The picked date goes into frmMain.SelectedCombo:
''' tbFrom2 and tbTo2 take it as yyyy/MM/dd (SetGrid parses it), every other box as yyyyMMdd.
''' </summary>
Public Class frmCalendar1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar

    Public Sub New()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar1.MaxSelectionCount = 1
        Me.MonthCalendar1.Location = New System.Drawing.Point(0, 0)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.ClientSize = Me.MonthCalendar1.Size
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.Name = "frmCalendar1"
    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        PickDate(e.Start)
    End Sub

    Public Sub PickDate(ByVal day As Date)
        Dim box As TextBox = frmMain.SelectedCombo
        If box Is frmMain.tbFrom2 Or box Is frmMain.tbTo2 Then
            box.Text = day.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture)
        Else
            box.Text = day.ToString("yyyyMMdd")
        End If
        ' btnBirth shows the calendar modally; Mono ends ShowDialog only on a DialogResult, not on Hide.
        If Me.Modal Then
            Me.DialogResult = DialogResult.OK
        Else
            Me.Hide()
        End If
    End Sub
End Class
