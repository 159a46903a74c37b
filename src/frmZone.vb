''' <summary>
''' What the two memory-zone windows share: the readings of one zone from the monitor, the
''' patient to store them under (cboID, by Patient_ID) and the count of readings (lblCount).
''' Save copies every reading into the BP table under that patient.
''' </summary>
Public Class frmZone
    Inherits System.Windows.Forms.Form

    Friend WithEvents PatientDataSet1 As galdavio.PatientDataSet1
    Friend WithEvents cboID As System.Windows.Forms.ComboBox
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents lblSave As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Protected Grid As System.Windows.Forms.DataGridView
    Protected Readings As System.Data.DataTable

    Public Sub New()
        Me.PatientDataSet1 = New galdavio.PatientDataSet1()
        Me.cboID = New System.Windows.Forms.ComboBox()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblCount.SetBounds(10, 10, 300, 20)
        Me.lblSave.SetBounds(10, 38, 200, 20)
        Me.cboID.SetBounds(215, 35, 150, 21)
        ' What Save stores as Patient_ID is cboID.Text, so with this style it is the text of a
        ' listed item, or empty while nothing is selected.
        Me.cboID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.btnSave.SetBounds(375, 33, 90, 25)
        Me.btnExit.SetBounds(475, 33, 90, 25)
        Me.ClientSize = New System.Drawing.Size(580, 400)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblCount, Me.lblSave, Me.cboID, Me.btnSave, Me.btnExit})
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' Subclass constructors call AddGrid after the base constructor has built the controls, so the
    ''' grid is added last, below the patient row.
    ''' </summary>
    Protected Sub AddGrid(ByVal grid As System.Windows.Forms.DataGridView, ByVal source As System.Windows.Forms.BindingSource, ByVal table As System.Data.DataTable)
        Me.Grid = grid
        Me.Readings = table
        source.DataSource = Me.PatientDataSet1
        ' The table is found by name, so it must belong to this window's own PatientDataSet1, made
        ' in New, as Temp1 and Temp2 do.
        source.DataMember = table.TableName
        ' The columns DoTransfer titles (0 to 4) exist before the window first shows.
        grid.AutoGenerateColumns = False
        For Each name As String In New String() {"DATE", "TIME", "SYS", "DIA", "PULSE"}
            grid.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.Name = name, .DataPropertyName = name, .HeaderText = name})
        Next
        grid.DataSource = source
        grid.SetBounds(10, 70, 560, 320)
        ' With no new-row line, each grid row is a row of Readings.
        grid.AllowUserToAddRows = False
        Me.Controls.Add(grid)
    End Sub

    Private Sub frmZone_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption is the one Form1_Load reads from the Language table for the main window.
        Me.Text = frmMain.Text
        lblSave.Text = frmMain.DisplayName("MZ_SaveTheDataID")
        btnSave.Text = frmMain.DisplayName("Btn_save")
        btnExit.Text = frmMain.DisplayName("Btn_Exit")
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Validate commits the focused cell's edit into Readings before the rows are copied.
        Me.Validate()
        Dim bp As PatientDataSet1.BPDataTable = frmMain.PatientDataSet1.BP
        For Each reading As DataRow In Readings.Rows
            Dim row As DataRow = bp.NewRow()
            ' Columns are copied by name, and a reading column that BP lacks is skipped. Thus
            ' DATE, TIME, SYS, DIA and PULSE reach BP only if BP has columns of the same names.
            For Each column As DataColumn In Readings.Columns
                If bp.Columns.Contains(column.ColumnName) Then row(column.ColumnName) = reading(column)
            Next
            ' Every reading of this zone goes under the one patient chosen in cboID.
            row("Patient_ID") = cboID.Text
            ' The table page shows PC, TACH and BRAD from the BP columns PS, DATE1 and check.
            row("PS") = reading("PC") : row("DATE1") = reading("TACH") : row("check") = reading("BRAD")
            bp.Rows.Add(row)
        Next
        ' Update sends the added rows to the database. Fill then reloads BP, so frmMain's grid and
        ' graph see the rows as stored.
        frmMain.BPTableAdapter.Update(bp)
        frmMain.BPTableAdapter.Fill(bp)
        ' Emptying the zone table keeps a later Save from adding the same readings twice.
        Readings.Clear()
        Me.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class

''' <summary>The readings of memory zone 1.</summary>
Public Class frmZone1
    Inherits frmZone

    Friend WithEvents Temp1BindingSource As New System.Windows.Forms.BindingSource()
    Friend WithEvents Temp1DataGridView As New System.Windows.Forms.DataGridView()
    Friend WithEvents Temp1TableAdapter As New galdavio.PatientDataSet1TableAdapters.Temp1TableAdapter()

    Public Sub New()
        ' The base constructor has already run, so PatientDataSet1 and its Temp1 table exist here.
        AddGrid(Temp1DataGridView, Temp1BindingSource, PatientDataSet1.Temp1)
        Me.Name = "frmZone1"
    End Sub
End Class

''' <summary>The readings of memory zone 2.</summary>
Public Class frmZone2
    Inherits frmZone

    Friend WithEvents Temp2BindingSource As New System.Windows.Forms.BindingSource()
    Friend WithEvents Temp2DataGridView As New System.Windows.Forms.DataGridView()
    Friend WithEvents Temp2TableAdapter As New galdavio.PatientDataSet1TableAdapters.Temp2TableAdapter()

    Public Sub New()
        ' Same as frmZone1, but bound to the Temp2 table.
        AddGrid(Temp2DataGridView, Temp2BindingSource, PatientDataSet1.Temp2)
        Me.Name = "frmZone2"
    End Sub
End Class
