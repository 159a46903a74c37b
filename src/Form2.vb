''' <summary>
''' Settings: the language (a row of the Language table), the date format (cboDateFormat, the
''' format string FormatDate uses, and frmMain.FDateFormat), the time format (frmMain.FTimeFormat)
''' and the classification (rdoWHO or RadioButton5 for JNC7). They are kept in My.Settings, and
''' Form2_Load puts them into effect on the main window.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblLanguage As New System.Windows.Forms.Label()
    Friend WithEvents cboLanguage As New System.Windows.Forms.ComboBox()
    Friend WithEvents lblDateFormat As New System.Windows.Forms.Label()
    Friend WithEvents cboDateFormat As New System.Windows.Forms.ComboBox()
    Friend WithEvents lblTimeFormat As New System.Windows.Forms.Label()
    Friend WithEvents rdo12 As New System.Windows.Forms.RadioButton()
    Friend WithEvents rdo24 As New System.Windows.Forms.RadioButton()
    Friend WithEvents Panel1 As New System.Windows.Forms.Panel()
    Friend WithEvents Panel2 As New System.Windows.Forms.Panel()
    Friend WithEvents rdoWHO As New System.Windows.Forms.RadioButton()
    Friend WithEvents RadioButton5 As New System.Windows.Forms.RadioButton()
    Friend WithEvents btnOK As New System.Windows.Forms.Button()
    Friend WithEvents btnCancel As New System.Windows.Forms.Button()

    ''' <summary>
    ''' Each radio pair is added to its own panel, so rdo12 and rdo24 form one exclusive group and
    ''' rdoWHO and RadioButton5 another; checking a time format never clears the classification
    ''' choice.
    ''' </summary>
    Public Sub New()
        lblLanguage.SetBounds(12, 15, 120, 20)
        cboLanguage.SetBounds(140, 12, 160, 21)
        lblDateFormat.SetBounds(12, 47, 120, 20)
        cboDateFormat.SetBounds(140, 44, 160, 21)
        lblTimeFormat.SetBounds(12, 79, 120, 20)
        Panel1.SetBounds(140, 74, 170, 26)
        rdo12.SetBounds(0, 2, 70, 22)
        rdo12.Text = "12h"
        rdo24.SetBounds(80, 2, 70, 22)
        rdo24.Text = "24h"
        Panel1.Controls.AddRange(New Control() {rdo12, rdo24})
        Panel2.SetBounds(12, 108, 300, 26)
        rdoWHO.SetBounds(0, 2, 140, 22)
        RadioButton5.SetBounds(150, 2, 140, 22)
        Panel2.Controls.AddRange(New Control() {rdoWHO, RadioButton5})
        btnOK.SetBounds(130, 145, 80, 25)
        btnCancel.SetBounds(220, 145, 80, 25)
        ' DropDownList allows only listed items, so SelectedIndex is the only value btnOK_Click
        ' has to read back.
        cboLanguage.DropDownStyle = ComboBoxStyle.DropDownList
        cboDateFormat.DropDownStyle = ComboBoxStyle.DropDownList
        ' The index is frmMain.FDateFormat: 0 day/month/year, 1 month/day/year, 2 year/month/day.
        cboDateFormat.Items.AddRange(New Object() {"dd/MM/yyyy", "MM/dd/yyyy", "yyyy/MM/dd"})
        Me.ClientSize = New Size(320, 180)
        Me.Controls.AddRange(New Control() {lblLanguage, cboLanguage, lblDateFormat, cboDateFormat, lblTimeFormat, Panel1, Panel2, btnOK, btnCancel})
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        ' Enter runs btnOK_Click, which saves the choices, and Esc runs btnCancel_Click, which
        ' restores the kept ones.
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.Name = "Form2"
    End Sub

    ''' <summary>
    ''' Reads the kept choices into the controls and puts them into effect on the main window.
    ''' </summary>
    Public Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim position As Integer = My.Settings.Language
        ' A kept index outside the Language table falls back to row 0. For example, a saved 12
        ' with 10 rows shows the first language.
        If position < 0 Or position >= frmMain.PatientDataSet2.Language.Rows.Count Then position = 0
        ' This is set before ShowTexts and the caption below, so those texts follow the new
        ' position.
        frmMain.LanguageBindingSource.Position = position
        frmMain.FDateFormat = My.Settings.DateFormat
        frmMain.FTimeFormat = My.Settings.TimeFormat
        ' The kept format must be 0 to 2, the indexes of the three items. btnOK_Click stores only
        ' SelectedIndex raised to at least 0, which stays in that range.
        cboDateFormat.SelectedIndex = frmMain.FDateFormat
        ' 0 means 12h and 1 means 24h. Any other value leaves both buttons unchecked.
        rdo12.Checked = (frmMain.FTimeFormat = 0)
        rdo24.Checked = (frmMain.FTimeFormat = 1)
        rdoWHO.Checked = My.Settings.WHO
        RadioButton5.Checked = Not My.Settings.WHO
        ShowTexts()
        frmMain.Text = frmMain.DisplayName("form_Caption")
        ' The birth date and the grid are redrawn so that they show the format just put into
        ' effect.
        frmMain.txtBirthShow.Text = frmMain.FormatDate(frmMain.txtBirth.Text, "")
        frmMain.BPDataGridView.Refresh()
    End Sub

    ''' <summary>
    ''' Takes every caption through DisplayName keys and rebuilds the language list in the current
    ''' language.
    ''' </summary>
    Private Sub ShowTexts()
        Me.Text = frmMain.DisplayName("Btn_setings")
        lblLanguage.Text = frmMain.DisplayName("P2_LanguageSelect")
        lblDateFormat.Text = frmMain.DisplayName("P2_Dataformat")
        lblTimeFormat.Text = frmMain.DisplayName("P2_Timefromat")
        rdoWHO.Text = frmMain.DisplayName("P2_General")
        RadioButton5.Text = frmMain.DisplayName("P2_JNC7standard")
        btnOK.Text = frmMain.DisplayName("P2_ok")
        btnCancel.Text = frmMain.DisplayName("P2_Cancel")
        cboLanguage.Items.Clear()
        ' The list has at most 9 entries, keyed P2_Language_1 to P2_Language_9, so item i - 1
        ' stands for Language row i - 1. With 3 rows it holds 3 items.
        For i As Integer = 1 To Math.Min(frmMain.PatientDataSet2.Language.Rows.Count, 9)
            cboLanguage.Items.Add(frmMain.DisplayName("P2_Language_" & i))
        Next
        ' A position past the list, such as 10 when only 9 items exist, leaves the cleared list
        ' with no selection, because setting that SelectedIndex would throw.
        If frmMain.LanguageBindingSource.Position < cboLanguage.Items.Count Then cboLanguage.SelectedIndex = frmMain.LanguageBindingSource.Position
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' With no selection, SelectedIndex is -1 and 0 is saved, which is the first language and
        ' the first date format.
        My.Settings.Language = Math.Max(cboLanguage.SelectedIndex, 0)
        My.Settings.DateFormat = Math.Max(cboDateFormat.SelectedIndex, 0)
        ' Anything but rdo24 saves 12h, including when neither button is checked.
        My.Settings.TimeFormat = If(rdo24.Checked, 1, 0)
        My.Settings.WHO = rdoWHO.Checked
        My.Settings.Save()
        ' Runs after Save because Form2_Load reads My.Settings, so the main window takes the new
        ' values before this dialog closes.
        Form2_Load(sender, e)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The graphs and FormatDate read these controls, so they go back to the kept choices.
        Form2_Load(sender, e)
        Me.Close()
    End Sub
End Class
