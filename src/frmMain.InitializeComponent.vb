Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.LanguageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PatientDataSet2 = New Global.galdavio.PatientDataSet2()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblCancel = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnDoc = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.PatientDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PatientDataSet1 = New Global.galdavio.PatientDataSet1()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtBirthShow = New System.Windows.Forms.TextBox()
        Me.btnBirth = New System.Windows.Forms.Button()
        Me.lblAge = New System.Windows.Forms.Label()
        Me.TextBox_Age = New System.Windows.Forms.TextBox()
        Me.lblSex = New System.Windows.Forms.Label()
        Me.lblFamily = New System.Windows.Forms.Label()
        Me.lblDiabetic = New System.Windows.Forms.Label()
        Me.lblHeight = New System.Windows.Forms.Label()
        Me.lblCholesterol = New System.Windows.Forms.Label()
        Me.lblSmoker = New System.Windows.Forms.Label()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.lblWeigh = New System.Windows.Forms.Label()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.lblRisk = New System.Windows.Forms.Label()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblPersonal = New System.Windows.Forms.Label()
        Me.lblDay_of_birth = New System.Windows.Forms.Label()
        Me.lblTelephone = New System.Windows.Forms.Label()
        Me.lblPatientID = New System.Windows.Forms.Label()
        Me.lblLastName = New System.Windows.Forms.Label()
        Me.lblFamilyName = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.RemarkTextBox = New System.Windows.Forms.TextBox()
        Me.FamilyHistoryTextBox = New System.Windows.Forms.TextBox()
        Me.CholesterolTextBox = New System.Windows.Forms.TextBox()
        Me.DiabeticTextBox = New System.Windows.Forms.TextBox()
        Me.SmokerTextBox = New System.Windows.Forms.TextBox()
        Me.HeightTextBox = New System.Windows.Forms.TextBox()
        Me.WeighTextBox = New System.Windows.Forms.TextBox()
        Me.TelephoneTextBox = New System.Windows.Forms.TextBox()
        Me.AddrTextBox = New System.Windows.Forms.TextBox()
        Me.Patient_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Last_nameTextBox = New System.Windows.Forms.TextBox()
        Me.First_nameTextBox = New System.Windows.Forms.TextBox()
        Me.txtSex = New System.Windows.Forms.TextBox()
        Me.txtBirth = New System.Windows.Forms.TextBox()
        Me.ListUserTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.pnlNextData = New System.Windows.Forms.Panel()
        Me.txtlast1 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtfirst1 = New System.Windows.Forms.TextBox()
        Me.btnLast20 = New System.Windows.Forms.Button()
        Me.txtLast = New System.Windows.Forms.TextBox()
        Me.btnNext20 = New System.Windows.Forms.Button()
        Me.txtFirst = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.labTo = New System.Windows.Forms.Label()
        Me.labFrom = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.rdoNone2 = New System.Windows.Forms.RadioButton()
        Me.rdoWeekly = New System.Windows.Forms.RadioButton()
        Me.rdoMonthly = New System.Windows.Forms.RadioButton()
        Me.rdoYearly = New System.Windows.Forms.RadioButton()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.rdoNone1 = New System.Windows.Forms.RadioButton()
        Me.rdoEvening = New System.Windows.Forms.RadioButton()
        Me.rdoCompare = New System.Windows.Forms.RadioButton()
        Me.rdoMorning = New System.Windows.Forms.RadioButton()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtToShow = New System.Windows.Forms.TextBox()
        Me.rdoAll = New System.Windows.Forms.RadioButton()
        Me.txtFromShow = New System.Windows.Forms.TextBox()
        Me.btnFrom = New System.Windows.Forms.Button()
        Me.rdoTime = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tbTo = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tbFrom = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.labMAPmax = New System.Windows.Forms.Label()
        Me.labPULmax = New System.Windows.Forms.Label()
        Me.labDIAmax = New System.Windows.Forms.Label()
        Me.labSYSmax = New System.Windows.Forms.Label()
        Me.labMAPmin = New System.Windows.Forms.Label()
        Me.labPULmin = New System.Windows.Forms.Label()
        Me.labDIAmin = New System.Windows.Forms.Label()
        Me.labSYSmin = New System.Windows.Forms.Label()
        Me.labMAPaver = New System.Windows.Forms.Label()
        Me.labPULaver = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.labDiaAver = New System.Windows.Forms.Label()
        Me.labSYSaver = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnStatistic = New System.Windows.Forms.Button()
        Me.btnComment = New System.Windows.Forms.Button()
        Me.btnP2Doc = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnGraph2 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnCorrelation = New System.Windows.Forms.Button()
        Me.btnPie = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.btnHistogram = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rdoNone4 = New System.Windows.Forms.RadioButton()
        Me.rdoTime3 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdoEvening2 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.rdoMorning2 = New System.Windows.Forms.RadioButton()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtTo2Show = New System.Windows.Forms.TextBox()
        Me.txtFrom2Show = New System.Windows.Forms.TextBox()
        Me.rdoTime2 = New System.Windows.Forms.RadioButton()
        Me.btnFrom2 = New System.Windows.Forms.Button()
        Me.rdoAll2 = New System.Windows.Forms.RadioButton()
        Me.tbTo2 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tbFrom2 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.labPULmax2 = New System.Windows.Forms.Label()
        Me.labDIAmax2 = New System.Windows.Forms.Label()
        Me.labSYSmax2 = New System.Windows.Forms.Label()
        Me.labPULmin2 = New System.Windows.Forms.Label()
        Me.labDIAmin2 = New System.Windows.Forms.Label()
        Me.labSYSmin2 = New System.Windows.Forms.Label()
        Me.labPULaver2 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.labDiaaver2 = New System.Windows.Forms.Label()
        Me.labSYSaver2 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.rdoNone3 = New System.Windows.Forms.RadioButton()
        Me.rdoAvgAll = New System.Windows.Forms.RadioButton()
        Me.cboTo = New System.Windows.Forms.ComboBox()
        Me.cboFrom = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.btnAvg = New System.Windows.Forms.Button()
        Me.rdoAvg = New System.Windows.Forms.RadioButton()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.labTo2 = New System.Windows.Forms.Label()
        Me.labFrom2 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.BPDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.map = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IHB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BBP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATE1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.check = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MOVEMENT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label58 = New System.Windows.Forms.Label()
        Me.pbxCorrelationhint = New System.Windows.Forms.PictureBox()
        Me.PatientBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PatientBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.txtCharset = New System.Windows.Forms.TextBox()
        Me.txtSize = New System.Windows.Forms.TextBox()
        Me.btnSize = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.btnTable = New System.Windows.Forms.Button()
        Me.btnGraph = New System.Windows.Forms.Button()
        Me.btnPatient = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.pnlSelect = New System.Windows.Forms.Panel()
        Me.btnSelAll = New System.Windows.Forms.Button()
        Me.btnSelNothing = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.btnQuit = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnTransfer = New System.Windows.Forms.Button()
        Me.PatientMerge = New Global.galdavio.PatientMerge()
        Me.PatientTempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PatientTempTableAdapter = New Global.galdavio.PatientMergeTableAdapters.PatientTempTableAdapter()
        Me.BPTempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BPTempTableAdapter = New Global.galdavio.PatientMergeTableAdapters.BPTempTableAdapter()
        Me.PatientMerge1 = New Global.galdavio.PatientMerge()
        Me.PatientMerge1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LanguageTableAdapter = New Global.galdavio.PatientDataSet2TableAdapters.LanguageTableAdapter()
        Me.PatientTableAdapter = New Global.galdavio.PatientDataSet1TableAdapters.PatientTableAdapter()
        Me.BPTableAdapter = New Global.galdavio.PatientDataSet1TableAdapters.BPTableAdapter()
        Me.Temp1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Temp1TableAdapter = New Global.galdavio.PatientDataSet1TableAdapters.Temp1TableAdapter()
        Me.BPYEARTableAdapter1 = New Global.galdavio.PatientDataSet1TableAdapters.BPYEARTableAdapter()
        Me.BPYEARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.LanguageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pnlNextData.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.BPDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxCorrelationhint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PatientBindingNavigator.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSelect.SuspendLayout()
        CType(Me.PatientMerge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientTempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BPTempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientMerge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientMerge1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BPYEARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Right
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(-3, 100)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1069, 761)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.Silver
        Me.TabPage1.Controls.Add(Me.Panel6)
        Me.TabPage1.Controls.Add(Me.PatientDataGridView)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.ListUserTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1042, 753)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.AutoScroll = True
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Controls.Add(Me.lblSearch)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Controls.Add(Me.lblCancel)
        Me.Panel6.Controls.Add(Me.btnCancel)
        Me.Panel6.Controls.Add(Me.txtSearch)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.btnEdit)
        Me.Panel6.Controls.Add(Me.btnDoc)
        Me.Panel6.Controls.Add(Me.btnSave)
        Me.Panel6.Controls.Add(Me.btnDel)
        Me.Panel6.Controls.Add(Me.btnNew)
        Me.Panel6.ForeColor = System.Drawing.Color.DarkRed
        Me.Panel6.Location = New System.Drawing.Point(3, 552)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1031, 77)
        Me.Panel6.TabIndex = 116
        '
        'lblSearch
        '
        Me.lblSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblSearch.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Search", True))
        Me.lblSearch.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearch.Image = My.Resources.Resources.silk26x80
        Me.lblSearch.Location = New System.Drawing.Point(5, 8)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(100, 26)
        Me.lblSearch.TabIndex = 132
        Me.lblSearch.Text = "Search"
        Me.lblSearch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LanguageBindingSource
        '
        Me.LanguageBindingSource.DataMember = "Language"
        Me.LanguageBindingSource.DataSource = Me.PatientDataSet2
        '
        'PatientDataSet2
        '
        Me.PatientDataSet2.DataSetName = "PatientDataSet2"
        Me.PatientDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.brow_01
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(111, 29)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 35)
        Me.Button1.TabIndex = 131
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'lblCancel
        '
        Me.lblCancel.BackColor = System.Drawing.Color.Transparent
        Me.lblCancel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "P2_Cancel", True))
        Me.lblCancel.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCancel.Location = New System.Drawing.Point(473, 45)
        Me.lblCancel.Name = "lblCancel"
        Me.lblCancel.Size = New System.Drawing.Size(100, 25)
        Me.lblCancel.TabIndex = 130
        Me.lblCancel.Text = "Cancel"
        Me.lblCancel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnCancel
        '
        Me.btnCancel.BackgroundImage = My.Resources.Resources.cancel_01
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(500, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(45, 35)
        Me.btnCancel.TabIndex = 129
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtSearch
        '
        Me.txtSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearch.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(5, 40)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(100, 26)
        Me.txtSearch.TabIndex = 128
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_save", True))
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(363, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 25)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Save"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_new", True))
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(253, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 25)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "New"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_Edit", True))
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(583, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 25)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Edit"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_savetodoc", True))
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(790, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(190, 25)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Save to doc"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_delete", True))
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(710, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 25)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Delete"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnEdit
        '
        Me.btnEdit.BackgroundImage = My.Resources.Resources.edit_01
        Me.btnEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEdit.Location = New System.Drawing.Point(610, 6)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(45, 35)
        Me.btnEdit.TabIndex = 14
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnDoc
        '
        Me.btnDoc.BackgroundImage = My.Resources.Resources.convert_to_word_01
        Me.btnDoc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDoc.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDoc.Location = New System.Drawing.Point(860, 6)
        Me.btnDoc.Name = "btnDoc"
        Me.btnDoc.Size = New System.Drawing.Size(45, 35)
        Me.btnDoc.TabIndex = 10
        Me.btnDoc.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.BackgroundImage = My.Resources.Resources.save_01
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.Location = New System.Drawing.Point(390, 6)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(45, 35)
        Me.btnSave.TabIndex = 17
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDel
        '
        Me.btnDel.BackgroundImage = My.Resources.Resources.delete_01
        Me.btnDel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDel.Location = New System.Drawing.Point(730, 6)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(45, 35)
        Me.btnDel.TabIndex = 8
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.BackgroundImage = My.Resources.Resources.new_01
        Me.btnNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNew.Location = New System.Drawing.Point(280, 6)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(45, 35)
        Me.btnNew.TabIndex = 4
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'PatientDataGridView
        '
        Me.PatientDataGridView.AllowUserToAddRows = False
        Me.PatientDataGridView.AllowUserToDeleteRows = False
        Me.PatientDataGridView.AllowUserToResizeColumns = False
        Me.PatientDataGridView.AllowUserToResizeRows = False
        Me.PatientDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PatientDataGridView.AutoGenerateColumns = False
        Me.PatientDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.PatientDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PatientDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PatientDataGridView.ColumnHeadersVisible = False
        Me.PatientDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.PatientDataGridView.DataSource = Me.PatientBindingSource
        Me.PatientDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.PatientDataGridView.Location = New System.Drawing.Point(5, 5)
        Me.PatientDataGridView.MultiSelect = False
        Me.PatientDataGridView.Name = "PatientDataGridView"
        Me.PatientDataGridView.ReadOnly = True
        Me.PatientDataGridView.RowHeadersVisible = False
        Me.PatientDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.PatientDataGridView.RowTemplate.Height = 24
        Me.PatientDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PatientDataGridView.Size = New System.Drawing.Size(101, 546)
        Me.PatientDataGridView.TabIndex = 117
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ListUser"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ListUser"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'PatientBindingSource
        '
        Me.PatientBindingSource.DataMember = "Patient"
        Me.PatientBindingSource.DataSource = Me.PatientDataSet1
        '
        'PatientDataSet1
        '
        Me.PatientDataSet1.DataSetName = "PatientDataSet1"
        Me.PatientDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.txtBirthShow)
        Me.Panel1.Controls.Add(Me.btnBirth)
        Me.Panel1.Controls.Add(Me.lblAge)
        Me.Panel1.Controls.Add(Me.TextBox_Age)
        Me.Panel1.Controls.Add(Me.lblSex)
        Me.Panel1.Controls.Add(Me.lblFamily)
        Me.Panel1.Controls.Add(Me.lblDiabetic)
        Me.Panel1.Controls.Add(Me.lblHeight)
        Me.Panel1.Controls.Add(Me.lblCholesterol)
        Me.Panel1.Controls.Add(Me.lblSmoker)
        Me.Panel1.Controls.Add(Me.lblEmail)
        Me.Panel1.Controls.Add(Me.lblWeigh)
        Me.Panel1.Controls.Add(Me.lblNotes)
        Me.Panel1.Controls.Add(Me.lblRisk)
        Me.Panel1.Controls.Add(Me.lblAddress)
        Me.Panel1.Controls.Add(Me.lblPersonal)
        Me.Panel1.Controls.Add(Me.lblDay_of_birth)
        Me.Panel1.Controls.Add(Me.lblTelephone)
        Me.Panel1.Controls.Add(Me.lblPatientID)
        Me.Panel1.Controls.Add(Me.lblLastName)
        Me.Panel1.Controls.Add(Me.lblFamilyName)
        Me.Panel1.Controls.Add(Me.txtEmail)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.RemarkTextBox)
        Me.Panel1.Controls.Add(Me.FamilyHistoryTextBox)
        Me.Panel1.Controls.Add(Me.CholesterolTextBox)
        Me.Panel1.Controls.Add(Me.DiabeticTextBox)
        Me.Panel1.Controls.Add(Me.SmokerTextBox)
        Me.Panel1.Controls.Add(Me.HeightTextBox)
        Me.Panel1.Controls.Add(Me.WeighTextBox)
        Me.Panel1.Controls.Add(Me.TelephoneTextBox)
        Me.Panel1.Controls.Add(Me.AddrTextBox)
        Me.Panel1.Controls.Add(Me.Patient_IDTextBox)
        Me.Panel1.Controls.Add(Me.Last_nameTextBox)
        Me.Panel1.Controls.Add(Me.First_nameTextBox)
        Me.Panel1.Controls.Add(Me.txtSex)
        Me.Panel1.Controls.Add(Me.txtBirth)
        Me.Panel1.ForeColor = System.Drawing.Color.DimGray
        Me.Panel1.Location = New System.Drawing.Point(110, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(912, 546)
        Me.Panel1.TabIndex = 116
        '
        'txtBirthShow
        '
        Me.txtBirthShow.BackColor = System.Drawing.SystemColors.Window
        Me.txtBirthShow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBirthShow.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBirthShow.Location = New System.Drawing.Point(165, 203)
        Me.txtBirthShow.Name = "txtBirthShow"
        Me.txtBirthShow.ReadOnly = True
        Me.txtBirthShow.Size = New System.Drawing.Size(220, 19)
        Me.txtBirthShow.TabIndex = 7
        '
        'btnBirth
        '
        Me.btnBirth.Location = New System.Drawing.Point(389, 203)
        Me.btnBirth.Name = "btnBirth"
        Me.btnBirth.Size = New System.Drawing.Size(25, 20)
        Me.btnBirth.TabIndex = 173
        Me.btnBirth.Text = "..."
        Me.btnBirth.UseVisualStyleBackColor = True
        '
        'lblAge
        '
        Me.lblAge.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "age", True))
        Me.lblAge.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge.Location = New System.Drawing.Point(461, 196)
        Me.lblAge.Name = "lblAge"
        Me.lblAge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAge.Size = New System.Drawing.Size(125, 32)
        Me.lblAge.TabIndex = 171
        Me.lblAge.Text = "Age"
        Me.lblAge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Age
        '
        Me.TextBox_Age.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Age.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Age.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Age.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Age.Location = New System.Drawing.Point(590, 204)
        Me.TextBox_Age.Name = "TextBox_Age"
        Me.TextBox_Age.ReadOnly = True
        Me.TextBox_Age.Size = New System.Drawing.Size(342, 19)
        Me.TextBox_Age.TabIndex = 8
        '
        'lblSex
        '
        Me.lblSex.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Sex", True))
        Me.lblSex.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSex.Location = New System.Drawing.Point(693, 234)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(95, 32)
        Me.lblSex.TabIndex = 170
        Me.lblSex.Text = "Sex"
        Me.lblSex.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFamily
        '
        Me.lblFamily.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "FamilyHistory", True))
        Me.lblFamily.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFamily.Location = New System.Drawing.Point(386, 307)
        Me.lblFamily.Name = "lblFamily"
        Me.lblFamily.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFamily.Size = New System.Drawing.Size(200, 32)
        Me.lblFamily.TabIndex = 168
        Me.lblFamily.Text = "Family History"
        Me.lblFamily.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDiabetic
        '
        Me.lblDiabetic.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Diabetic", True))
        Me.lblDiabetic.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiabetic.Location = New System.Drawing.Point(436, 273)
        Me.lblDiabetic.Name = "lblDiabetic"
        Me.lblDiabetic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDiabetic.Size = New System.Drawing.Size(150, 32)
        Me.lblDiabetic.TabIndex = 167
        Me.lblDiabetic.Text = "Diabetic"
        Me.lblDiabetic.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHeight
        '
        Me.lblHeight.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeight.Location = New System.Drawing.Point(436, 234)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeight.Size = New System.Drawing.Size(150, 32)
        Me.lblHeight.TabIndex = 166
        Me.lblHeight.Text = "Height(cm)"
        Me.lblHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCholesterol
        '
        Me.lblCholesterol.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Cholesterol", True))
        Me.lblCholesterol.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCholesterol.Location = New System.Drawing.Point(80, 309)
        Me.lblCholesterol.Name = "lblCholesterol"
        Me.lblCholesterol.Size = New System.Drawing.Size(195, 32)
        Me.lblCholesterol.TabIndex = 164
        Me.lblCholesterol.Text = "Cholesterol"
        Me.lblCholesterol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSmoker
        '
        Me.lblSmoker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Smoker", True))
        Me.lblSmoker.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmoker.Location = New System.Drawing.Point(175, 273)
        Me.lblSmoker.Name = "lblSmoker"
        Me.lblSmoker.Size = New System.Drawing.Size(100, 32)
        Me.lblSmoker.TabIndex = 163
        Me.lblSmoker.Text = "Smoker"
        Me.lblSmoker.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmail
        '
        Me.lblEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Email", True))
        Me.lblEmail.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.Location = New System.Drawing.Point(436, 157)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEmail.Size = New System.Drawing.Size(150, 32)
        Me.lblEmail.TabIndex = 162
        Me.lblEmail.Text = "Email"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWeigh
        '
        Me.lblWeigh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeigh.Location = New System.Drawing.Point(175, 234)
        Me.lblWeigh.Name = "lblWeigh"
        Me.lblWeigh.Size = New System.Drawing.Size(100, 32)
        Me.lblWeigh.TabIndex = 161
        Me.lblWeigh.Text = "Weigh(kg)"
        Me.lblWeigh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNotes
        '
        Me.lblNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Remoark", True))
        Me.lblNotes.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes.Location = New System.Drawing.Point(9, 347)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(153, 32)
        Me.lblNotes.TabIndex = 159
        Me.lblNotes.Text = "Notes"
        Me.lblNotes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRisk
        '
        Me.lblRisk.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "RiskFactor", True))
        Me.lblRisk.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRisk.Location = New System.Drawing.Point(9, 272)
        Me.lblRisk.Name = "lblRisk"
        Me.lblRisk.Size = New System.Drawing.Size(153, 32)
        Me.lblRisk.TabIndex = 158
        Me.lblRisk.Text = "Risk Factor"
        Me.lblRisk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAddress
        '
        Me.lblAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Address", True))
        Me.lblAddress.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(6, 121)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(156, 32)
        Me.lblAddress.TabIndex = 157
        Me.lblAddress.Text = "Address"
        Me.lblAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPersonal
        '
        Me.lblPersonal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "PersonalDate", True))
        Me.lblPersonal.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPersonal.Location = New System.Drawing.Point(6, 232)
        Me.lblPersonal.Name = "lblPersonal"
        Me.lblPersonal.Size = New System.Drawing.Size(156, 32)
        Me.lblPersonal.TabIndex = 156
        Me.lblPersonal.Text = "Personal Data"
        Me.lblPersonal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDay_of_birth
        '
        Me.lblDay_of_birth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "DateOfBirth", True))
        Me.lblDay_of_birth.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay_of_birth.Location = New System.Drawing.Point(6, 196)
        Me.lblDay_of_birth.Name = "lblDay_of_birth"
        Me.lblDay_of_birth.Size = New System.Drawing.Size(156, 32)
        Me.lblDay_of_birth.TabIndex = 155
        Me.lblDay_of_birth.Text = "Date of Birth"
        Me.lblDay_of_birth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTelephone
        '
        Me.lblTelephone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "PhoneEmail", True))
        Me.lblTelephone.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTelephone.Location = New System.Drawing.Point(9, 157)
        Me.lblTelephone.Name = "lblTelephone"
        Me.lblTelephone.Size = New System.Drawing.Size(153, 32)
        Me.lblTelephone.TabIndex = 154
        Me.lblTelephone.Text = "TelePhone"
        Me.lblTelephone.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPatientID
        '
        Me.lblPatientID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "user_ID", True))
        Me.lblPatientID.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPatientID.Location = New System.Drawing.Point(12, 77)
        Me.lblPatientID.Name = "lblPatientID"
        Me.lblPatientID.Size = New System.Drawing.Size(150, 32)
        Me.lblPatientID.TabIndex = 153
        Me.lblPatientID.Text = "Patient ID"
        Me.lblPatientID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLastName
        '
        Me.lblLastName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "GivenName", True))
        Me.lblLastName.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastName.Location = New System.Drawing.Point(6, 43)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(156, 32)
        Me.lblLastName.TabIndex = 152
        Me.lblLastName.Text = "Last Name"
        Me.lblLastName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFamilyName
        '
        Me.lblFamilyName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "FamilyName", True))
        Me.lblFamilyName.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFamilyName.Location = New System.Drawing.Point(6, 7)
        Me.lblFamilyName.Name = "lblFamilyName"
        Me.lblFamilyName.Size = New System.Drawing.Size(156, 32)
        Me.lblFamilyName.TabIndex = 151
        Me.lblFamilyName.Text = "First Name"
        Me.lblFamilyName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Email", True))
        Me.txtEmail.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(590, 165)
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(342, 19)
        Me.txtEmail.TabIndex = 6
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"", "Male", "Female"})
        Me.ComboBox4.Location = New System.Drawing.Point(790, 240)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(100, 25)
        Me.ComboBox4.TabIndex = 11
        '
        'RemarkTextBox
        '
        Me.RemarkTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RemarkTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RemarkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Remark", True))
        Me.RemarkTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarkTextBox.Location = New System.Drawing.Point(165, 347)
        Me.RemarkTextBox.MaxLength = 2000
        Me.RemarkTextBox.Multiline = True
        Me.RemarkTextBox.Name = "RemarkTextBox"
        Me.RemarkTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.RemarkTextBox.Size = New System.Drawing.Size(767, 177)
        Me.RemarkTextBox.TabIndex = 17
        '
        'FamilyHistoryTextBox
        '
        Me.FamilyHistoryTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FamilyHistoryTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FamilyHistoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "FamilyHistory", True))
        Me.FamilyHistoryTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyHistoryTextBox.Location = New System.Drawing.Point(590, 315)
        Me.FamilyHistoryTextBox.MaxLength = 50
        Me.FamilyHistoryTextBox.Name = "FamilyHistoryTextBox"
        Me.FamilyHistoryTextBox.Size = New System.Drawing.Size(342, 19)
        Me.FamilyHistoryTextBox.TabIndex = 16
        '
        'CholesterolTextBox
        '
        Me.CholesterolTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CholesterolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Cholesterol", True))
        Me.CholesterolTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CholesterolTextBox.Location = New System.Drawing.Point(285, 315)
        Me.CholesterolTextBox.MaxLength = 12
        Me.CholesterolTextBox.Name = "CholesterolTextBox"
        Me.CholesterolTextBox.Size = New System.Drawing.Size(100, 19)
        Me.CholesterolTextBox.TabIndex = 15
        '
        'DiabeticTextBox
        '
        Me.DiabeticTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DiabeticTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DiabeticTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Diabetic", True))
        Me.DiabeticTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiabeticTextBox.Location = New System.Drawing.Point(590, 280)
        Me.DiabeticTextBox.MaxLength = 12
        Me.DiabeticTextBox.Name = "DiabeticTextBox"
        Me.DiabeticTextBox.Size = New System.Drawing.Size(342, 19)
        Me.DiabeticTextBox.TabIndex = 14
        '
        'SmokerTextBox
        '
        Me.SmokerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SmokerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Smoker", True))
        Me.SmokerTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmokerTextBox.Location = New System.Drawing.Point(285, 280)
        Me.SmokerTextBox.MaxLength = 12
        Me.SmokerTextBox.Name = "SmokerTextBox"
        Me.SmokerTextBox.Size = New System.Drawing.Size(100, 19)
        Me.SmokerTextBox.TabIndex = 13
        '
        'HeightTextBox
        '
        Me.HeightTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HeightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Height", True))
        Me.HeightTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightTextBox.Location = New System.Drawing.Point(590, 242)
        Me.HeightTextBox.MaxLength = 5
        Me.HeightTextBox.Name = "HeightTextBox"
        Me.HeightTextBox.Size = New System.Drawing.Size(100, 19)
        Me.HeightTextBox.TabIndex = 10
        '
        'WeighTextBox
        '
        Me.WeighTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeighTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Weigh", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "###.#"))
        Me.WeighTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeighTextBox.Location = New System.Drawing.Point(285, 240)
        Me.WeighTextBox.MaxLength = 5
        Me.WeighTextBox.Name = "WeighTextBox"
        Me.WeighTextBox.Size = New System.Drawing.Size(100, 19)
        Me.WeighTextBox.TabIndex = 9
        '
        'TelephoneTextBox
        '
        Me.TelephoneTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TelephoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Telephone", True))
        Me.TelephoneTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelephoneTextBox.Location = New System.Drawing.Point(165, 165)
        Me.TelephoneTextBox.MaxLength = 24
        Me.TelephoneTextBox.Name = "TelephoneTextBox"
        Me.TelephoneTextBox.Size = New System.Drawing.Size(220, 19)
        Me.TelephoneTextBox.TabIndex = 5
        '
        'AddrTextBox
        '
        Me.AddrTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddrTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AddrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Addr", True))
        Me.AddrTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddrTextBox.Location = New System.Drawing.Point(165, 129)
        Me.AddrTextBox.MaxLength = 150
        Me.AddrTextBox.Name = "AddrTextBox"
        Me.AddrTextBox.Size = New System.Drawing.Size(767, 19)
        Me.AddrTextBox.TabIndex = 4
        '
        'Patient_IDTextBox
        '
        Me.Patient_IDTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Patient_IDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Patient_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Patient_ID", True))
        Me.Patient_IDTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Patient_IDTextBox.Location = New System.Drawing.Point(165, 84)
        Me.Patient_IDTextBox.MaxLength = 20
        Me.Patient_IDTextBox.Name = "Patient_IDTextBox"
        Me.Patient_IDTextBox.Size = New System.Drawing.Size(767, 19)
        Me.Patient_IDTextBox.TabIndex = 3
        '
        'Last_nameTextBox
        '
        Me.Last_nameTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Last_nameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Last_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Last_name", True))
        Me.Last_nameTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Last_nameTextBox.Location = New System.Drawing.Point(165, 50)
        Me.Last_nameTextBox.MaxLength = 35
        Me.Last_nameTextBox.Name = "Last_nameTextBox"
        Me.Last_nameTextBox.Size = New System.Drawing.Size(767, 19)
        Me.Last_nameTextBox.TabIndex = 2
        '
        'First_nameTextBox
        '
        Me.First_nameTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.First_nameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.First_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "First_name", True))
        Me.First_nameTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.First_nameTextBox.Location = New System.Drawing.Point(165, 15)
        Me.First_nameTextBox.MaxLength = 35
        Me.First_nameTextBox.Name = "First_nameTextBox"
        Me.First_nameTextBox.Size = New System.Drawing.Size(767, 19)
        Me.First_nameTextBox.TabIndex = 1
        '
        'txtSex
        '
        Me.txtSex.BackColor = System.Drawing.Color.Silver
        Me.txtSex.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSex.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Sex", True))
        Me.txtSex.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtSex.ForeColor = System.Drawing.Color.Silver
        Me.txtSex.Location = New System.Drawing.Point(80, 452)
        Me.txtSex.MaxLength = 5
        Me.txtSex.Name = "txtSex"
        Me.txtSex.Size = New System.Drawing.Size(20, 20)
        Me.txtSex.TabIndex = 174
        Me.txtSex.TabStop = False
        '
        'txtBirth
        '
        Me.txtBirth.BackColor = System.Drawing.Color.Silver
        Me.txtBirth.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBirth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Day of birth", True))
        Me.txtBirth.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtBirth.ForeColor = System.Drawing.Color.Silver
        Me.txtBirth.Location = New System.Drawing.Point(39, 452)
        Me.txtBirth.Name = "txtBirth"
        Me.txtBirth.ReadOnly = True
        Me.txtBirth.Size = New System.Drawing.Size(17, 20)
        Me.txtBirth.TabIndex = 172
        Me.txtBirth.TabStop = False
        '
        'ListUserTextBox
        '
        Me.ListUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "ListUser", True))
        Me.ListUserTextBox.Location = New System.Drawing.Point(33, 428)
        Me.ListUserTextBox.Name = "ListUserTextBox"
        Me.ListUserTextBox.Size = New System.Drawing.Size(17, 21)
        Me.ListUserTextBox.TabIndex = 47
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.pnlNextData)
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1042, 753)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackgroundImage = My.Resources.Resources.barview2
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Location = New System.Drawing.Point(949, 399)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(45, 35)
        Me.Button3.TabIndex = 60
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackgroundImage = My.Resources.Resources.barview1
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(949, 399)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 35)
        Me.Button2.TabIndex = 59
        Me.Button2.UseVisualStyleBackColor = True
        '
        'pnlNextData
        '
        Me.pnlNextData.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnlNextData.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlNextData.Controls.Add(Me.txtlast1)
        Me.pnlNextData.Controls.Add(Me.Label51)
        Me.pnlNextData.Controls.Add(Me.txtfirst1)
        Me.pnlNextData.Controls.Add(Me.btnLast20)
        Me.pnlNextData.Controls.Add(Me.txtLast)
        Me.pnlNextData.Controls.Add(Me.btnNext20)
        Me.pnlNextData.Controls.Add(Me.txtFirst)
        Me.pnlNextData.Location = New System.Drawing.Point(140, 11)
        Me.pnlNextData.Name = "pnlNextData"
        Me.pnlNextData.Size = New System.Drawing.Size(522, 32)
        Me.pnlNextData.TabIndex = 118
        Me.pnlNextData.Visible = False
        '
        'txtlast1
        '
        Me.txtlast1.Enabled = False
        Me.txtlast1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlast1.Location = New System.Drawing.Point(460, 3)
        Me.txtlast1.Name = "txtlast1"
        Me.txtlast1.Size = New System.Drawing.Size(48, 24)
        Me.txtlast1.TabIndex = 38
        Me.txtlast1.Text = "20"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label51.Location = New System.Drawing.Point(438, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(15, 15)
        Me.Label51.TabIndex = 30
        Me.Label51.Text = "~"
        '
        'txtfirst1
        '
        Me.txtfirst1.Enabled = False
        Me.txtfirst1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfirst1.Location = New System.Drawing.Point(384, 3)
        Me.txtfirst1.Name = "txtfirst1"
        Me.txtfirst1.Size = New System.Drawing.Size(48, 24)
        Me.txtfirst1.TabIndex = 37
        Me.txtfirst1.Text = "1"
        '
        'btnLast20
        '
        Me.btnLast20.Enabled = False
        Me.btnLast20.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLast20.Location = New System.Drawing.Point(5, 3)
        Me.btnLast20.Name = "btnLast20"
        Me.btnLast20.Size = New System.Drawing.Size(180, 25)
        Me.btnLast20.TabIndex = 26
        Me.btnLast20.Text = "Last 20 Data"
        Me.btnLast20.UseVisualStyleBackColor = True
        '
        'txtLast
        '
        Me.txtLast.Enabled = False
        Me.txtLast.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLast.Location = New System.Drawing.Point(460, 3)
        Me.txtLast.Name = "txtLast"
        Me.txtLast.Size = New System.Drawing.Size(48, 24)
        Me.txtLast.TabIndex = 29
        Me.txtLast.Text = "20"
        '
        'btnNext20
        '
        Me.btnNext20.Enabled = False
        Me.btnNext20.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext20.Location = New System.Drawing.Point(195, 3)
        Me.btnNext20.Name = "btnNext20"
        Me.btnNext20.Size = New System.Drawing.Size(180, 25)
        Me.btnNext20.TabIndex = 27
        Me.btnNext20.Text = "Next 20 Data"
        Me.btnNext20.UseVisualStyleBackColor = True
        '
        'txtFirst
        '
        Me.txtFirst.Enabled = False
        Me.txtFirst.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirst.Location = New System.Drawing.Point(384, 3)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(48, 24)
        Me.txtFirst.TabIndex = 28
        Me.txtFirst.Text = "1"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.labTo)
        Me.Panel5.Controls.Add(Me.labFrom)
        Me.Panel5.Controls.Add(Me.Label52)
        Me.Panel5.Controls.Add(Me.Label53)
        Me.Panel5.Location = New System.Drawing.Point(542, 91)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(179, 289)
        Me.Panel5.TabIndex = 51
        Me.Panel5.Visible = False
        '
        'labTo
        '
        Me.labTo.AutoSize = True
        Me.labTo.Location = New System.Drawing.Point(120, 54)
        Me.labTo.Name = "labTo"
        Me.labTo.Size = New System.Drawing.Size(21, 15)
        Me.labTo.TabIndex = 16
        Me.labTo.Text = "To"
        '
        'labFrom
        '
        Me.labFrom.AutoSize = True
        Me.labFrom.Location = New System.Drawing.Point(120, 32)
        Me.labFrom.Name = "labFrom"
        Me.labFrom.Size = New System.Drawing.Size(33, 15)
        Me.labFrom.TabIndex = 15
        Me.labFrom.Text = "From"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_to", True))
        Me.Label52.Location = New System.Drawing.Point(35, 54)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(21, 15)
        Me.Label52.TabIndex = 14
        Me.Label52.Text = "To"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_from", True))
        Me.Label53.Location = New System.Drawing.Point(35, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(33, 15)
        Me.Label53.TabIndex = 13
        Me.Label53.Text = "From"
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.Panel13)
        Me.Panel8.Controls.Add(Me.Panel10)
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Controls.Add(Me.GroupBox3)
        Me.Panel8.Controls.Add(Me.Panel15)
        Me.Panel8.Controls.Add(Me.GroupBox2)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Location = New System.Drawing.Point(0, 425)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1037, 122)
        Me.Panel8.TabIndex = 48
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.rdoNone2)
        Me.Panel13.Controls.Add(Me.rdoWeekly)
        Me.Panel13.Controls.Add(Me.rdoMonthly)
        Me.Panel13.Controls.Add(Me.rdoYearly)
        Me.Panel13.Location = New System.Drawing.Point(841, 2)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(162, 118)
        Me.Panel13.TabIndex = 62
        '
        'rdoNone2
        '
        Me.rdoNone2.Checked = True
        Me.rdoNone2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "None", True))
        Me.rdoNone2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoNone2.Location = New System.Drawing.Point(8, 5)
        Me.rdoNone2.Name = "rdoNone2"
        Me.rdoNone2.Size = New System.Drawing.Size(148, 25)
        Me.rdoNone2.TabIndex = 22
        Me.rdoNone2.TabStop = True
        Me.rdoNone2.Text = "None"
        Me.rdoNone2.UseVisualStyleBackColor = True
        '
        'rdoWeekly
        '
        Me.rdoWeekly.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_Weekly", True))
        Me.rdoWeekly.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoWeekly.Location = New System.Drawing.Point(8, 33)
        Me.rdoWeekly.Name = "rdoWeekly"
        Me.rdoWeekly.Size = New System.Drawing.Size(148, 25)
        Me.rdoWeekly.TabIndex = 19
        Me.rdoWeekly.Text = "Weekly"
        Me.rdoWeekly.UseVisualStyleBackColor = True
        '
        'rdoMonthly
        '
        Me.rdoMonthly.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_Monthly", True))
        Me.rdoMonthly.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoMonthly.Location = New System.Drawing.Point(8, 61)
        Me.rdoMonthly.Name = "rdoMonthly"
        Me.rdoMonthly.Size = New System.Drawing.Size(148, 25)
        Me.rdoMonthly.TabIndex = 20
        Me.rdoMonthly.Text = "Monthly"
        Me.rdoMonthly.UseVisualStyleBackColor = True
        '
        'rdoYearly
        '
        Me.rdoYearly.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_Yearly", True))
        Me.rdoYearly.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoYearly.Location = New System.Drawing.Point(8, 89)
        Me.rdoYearly.Name = "rdoYearly"
        Me.rdoYearly.Size = New System.Drawing.Size(148, 25)
        Me.rdoYearly.TabIndex = 21
        Me.rdoYearly.Text = "Yearly"
        Me.rdoYearly.UseVisualStyleBackColor = True
        Me.rdoYearly.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.rdoNone1)
        Me.Panel10.Controls.Add(Me.rdoEvening)
        Me.Panel10.Controls.Add(Me.rdoCompare)
        Me.Panel10.Controls.Add(Me.rdoMorning)
        Me.Panel10.Location = New System.Drawing.Point(449, 2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(395, 118)
        Me.Panel10.TabIndex = 61
        '
        'rdoNone1
        '
        Me.rdoNone1.Checked = True
        Me.rdoNone1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "None", True))
        Me.rdoNone1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoNone1.Location = New System.Drawing.Point(8, 5)
        Me.rdoNone1.Name = "rdoNone1"
        Me.rdoNone1.Size = New System.Drawing.Size(380, 25)
        Me.rdoNone1.TabIndex = 19
        Me.rdoNone1.TabStop = True
        Me.rdoNone1.Text = "None"
        Me.rdoNone1.UseVisualStyleBackColor = True
        '
        'rdoEvening
        '
        Me.rdoEvening.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_Only evening readings", True))
        Me.rdoEvening.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoEvening.Location = New System.Drawing.Point(8, 61)
        Me.rdoEvening.Name = "rdoEvening"
        Me.rdoEvening.Size = New System.Drawing.Size(380, 25)
        Me.rdoEvening.TabIndex = 17
        Me.rdoEvening.Text = "Only evening readings"
        Me.rdoEvening.UseVisualStyleBackColor = True
        '
        'rdoCompare
        '
        Me.rdoCompare.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_Compare", True))
        Me.rdoCompare.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoCompare.Location = New System.Drawing.Point(8, 89)
        Me.rdoCompare.Name = "rdoCompare"
        Me.rdoCompare.Size = New System.Drawing.Size(380, 25)
        Me.rdoCompare.TabIndex = 18
        Me.rdoCompare.Text = "Compare morning readings " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the evening readin" & _
            "gs"
        Me.rdoCompare.UseVisualStyleBackColor = True
        '
        'rdoMorning
        '
        Me.rdoMorning.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_Only morning readings", True))
        Me.rdoMorning.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoMorning.Location = New System.Drawing.Point(8, 33)
        Me.rdoMorning.Name = "rdoMorning"
        Me.rdoMorning.Size = New System.Drawing.Size(380, 25)
        Me.rdoMorning.TabIndex = 16
        Me.rdoMorning.Text = "Only morning readings"
        Me.rdoMorning.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.txtToShow)
        Me.Panel9.Controls.Add(Me.rdoAll)
        Me.Panel9.Controls.Add(Me.txtFromShow)
        Me.Panel9.Controls.Add(Me.btnFrom)
        Me.Panel9.Controls.Add(Me.rdoTime)
        Me.Panel9.Controls.Add(Me.Label19)
        Me.Panel9.Controls.Add(Me.Button28)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Controls.Add(Me.tbTo)
        Me.Panel9.Controls.Add(Me.Label17)
        Me.Panel9.Controls.Add(Me.tbFrom)
        Me.Panel9.Location = New System.Drawing.Point(180, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(270, 118)
        Me.Panel9.TabIndex = 60
        '
        'txtToShow
        '
        Me.txtToShow.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtToShow.Location = New System.Drawing.Point(83, 88)
        Me.txtToShow.Name = "txtToShow"
        Me.txtToShow.ReadOnly = True
        Me.txtToShow.Size = New System.Drawing.Size(95, 24)
        Me.txtToShow.TabIndex = 59
        Me.txtToShow.TabStop = False
        '
        'rdoAll
        '
        Me.rdoAll.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_View all readings", True))
        Me.rdoAll.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAll.Location = New System.Drawing.Point(8, 5)
        Me.rdoAll.Name = "rdoAll"
        Me.rdoAll.Size = New System.Drawing.Size(255, 25)
        Me.rdoAll.TabIndex = 15
        Me.rdoAll.Text = "View all readings"
        Me.rdoAll.UseVisualStyleBackColor = True
        '
        'txtFromShow
        '
        Me.txtFromShow.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFromShow.Location = New System.Drawing.Point(83, 62)
        Me.txtFromShow.Name = "txtFromShow"
        Me.txtFromShow.ReadOnly = True
        Me.txtFromShow.Size = New System.Drawing.Size(95, 24)
        Me.txtFromShow.TabIndex = 58
        Me.txtFromShow.TabStop = False
        '
        'btnFrom
        '
        Me.btnFrom.Location = New System.Drawing.Point(186, 65)
        Me.btnFrom.Name = "btnFrom"
        Me.btnFrom.Size = New System.Drawing.Size(25, 20)
        Me.btnFrom.TabIndex = 54
        Me.btnFrom.TabStop = False
        Me.btnFrom.Text = "..."
        Me.btnFrom.UseVisualStyleBackColor = True
        '
        'rdoTime
        '
        Me.rdoTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Date_period", True))
        Me.rdoTime.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoTime.Location = New System.Drawing.Point(8, 33)
        Me.rdoTime.Name = "rdoTime"
        Me.rdoTime.Size = New System.Drawing.Size(255, 25)
        Me.rdoTime.TabIndex = 57
        Me.rdoTime.Text = "Date period"
        Me.rdoTime.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_to", True))
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 93)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 20)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "To"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(186, 91)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(25, 20)
        Me.Button28.TabIndex = 55
        Me.Button28.TabStop = False
        Me.Button28.Text = "..."
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_from", True))
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 67)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(70, 20)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "From"
        '
        'tbTo
        '
        Me.tbTo.Location = New System.Drawing.Point(85, 89)
        Me.tbTo.Name = "tbTo"
        Me.tbTo.ReadOnly = True
        Me.tbTo.Size = New System.Drawing.Size(91, 21)
        Me.tbTo.TabIndex = 56
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_time period", True))
        Me.Label17.Location = New System.Drawing.Point(6, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(66, 15)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Time period"
        Me.Label17.Visible = False
        '
        'tbFrom
        '
        Me.tbFrom.Location = New System.Drawing.Point(85, 63)
        Me.tbFrom.Name = "tbFrom"
        Me.tbFrom.ReadOnly = True
        Me.tbFrom.Size = New System.Drawing.Size(91, 21)
        Me.tbFrom.TabIndex = 53
        '
        'GroupBox3
        '
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(799, 1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(192, 118)
        Me.GroupBox3.TabIndex = 59
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.labMAPmax)
        Me.Panel15.Controls.Add(Me.labPULmax)
        Me.Panel15.Controls.Add(Me.labDIAmax)
        Me.Panel15.Controls.Add(Me.labSYSmax)
        Me.Panel15.Controls.Add(Me.labMAPmin)
        Me.Panel15.Controls.Add(Me.labPULmin)
        Me.Panel15.Controls.Add(Me.labDIAmin)
        Me.Panel15.Controls.Add(Me.labSYSmin)
        Me.Panel15.Controls.Add(Me.labMAPaver)
        Me.Panel15.Controls.Add(Me.labPULaver)
        Me.Panel15.Controls.Add(Me.Label68)
        Me.Panel15.Controls.Add(Me.Label67)
        Me.Panel15.Controls.Add(Me.Label66)
        Me.Panel15.Controls.Add(Me.Label65)
        Me.Panel15.Controls.Add(Me.Label64)
        Me.Panel15.Controls.Add(Me.labDiaAver)
        Me.Panel15.Controls.Add(Me.labSYSaver)
        Me.Panel15.Controls.Add(Me.Label62)
        Me.Panel15.Controls.Add(Me.Label63)
        Me.Panel15.Location = New System.Drawing.Point(690, 86)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(179, 20)
        Me.Panel15.TabIndex = 52
        Me.Panel15.Visible = False
        '
        'labMAPmax
        '
        Me.labMAPmax.AutoSize = True
        Me.labMAPmax.Location = New System.Drawing.Point(143, 104)
        Me.labMAPmax.Name = "labMAPmax"
        Me.labMAPmax.Size = New System.Drawing.Size(25, 15)
        Me.labMAPmax.TabIndex = 31
        Me.labMAPmax.Text = "150"
        '
        'labPULmax
        '
        Me.labPULmax.AutoSize = True
        Me.labPULmax.Location = New System.Drawing.Point(143, 79)
        Me.labPULmax.Name = "labPULmax"
        Me.labPULmax.Size = New System.Drawing.Size(25, 15)
        Me.labPULmax.TabIndex = 30
        Me.labPULmax.Text = "150"
        '
        'labDIAmax
        '
        Me.labDIAmax.AutoSize = True
        Me.labDIAmax.Location = New System.Drawing.Point(143, 54)
        Me.labDIAmax.Name = "labDIAmax"
        Me.labDIAmax.Size = New System.Drawing.Size(25, 15)
        Me.labDIAmax.TabIndex = 29
        Me.labDIAmax.Text = "150"
        '
        'labSYSmax
        '
        Me.labSYSmax.AutoSize = True
        Me.labSYSmax.Location = New System.Drawing.Point(143, 32)
        Me.labSYSmax.Name = "labSYSmax"
        Me.labSYSmax.Size = New System.Drawing.Size(25, 15)
        Me.labSYSmax.TabIndex = 28
        Me.labSYSmax.Text = "150"
        '
        'labMAPmin
        '
        Me.labMAPmin.AutoSize = True
        Me.labMAPmin.Location = New System.Drawing.Point(102, 104)
        Me.labMAPmin.Name = "labMAPmin"
        Me.labMAPmin.Size = New System.Drawing.Size(25, 15)
        Me.labMAPmin.TabIndex = 27
        Me.labMAPmin.Text = "150"
        '
        'labPULmin
        '
        Me.labPULmin.AutoSize = True
        Me.labPULmin.Location = New System.Drawing.Point(102, 79)
        Me.labPULmin.Name = "labPULmin"
        Me.labPULmin.Size = New System.Drawing.Size(25, 15)
        Me.labPULmin.TabIndex = 26
        Me.labPULmin.Text = "150"
        '
        'labDIAmin
        '
        Me.labDIAmin.AutoSize = True
        Me.labDIAmin.Location = New System.Drawing.Point(102, 54)
        Me.labDIAmin.Name = "labDIAmin"
        Me.labDIAmin.Size = New System.Drawing.Size(25, 15)
        Me.labDIAmin.TabIndex = 25
        Me.labDIAmin.Text = "150"
        '
        'labSYSmin
        '
        Me.labSYSmin.AutoSize = True
        Me.labSYSmin.Location = New System.Drawing.Point(102, 32)
        Me.labSYSmin.Name = "labSYSmin"
        Me.labSYSmin.Size = New System.Drawing.Size(25, 15)
        Me.labSYSmin.TabIndex = 24
        Me.labSYSmin.Text = "150"
        '
        'labMAPaver
        '
        Me.labMAPaver.AutoSize = True
        Me.labMAPaver.Location = New System.Drawing.Point(62, 104)
        Me.labMAPaver.Name = "labMAPaver"
        Me.labMAPaver.Size = New System.Drawing.Size(25, 15)
        Me.labMAPaver.TabIndex = 23
        Me.labMAPaver.Text = "150"
        '
        'labPULaver
        '
        Me.labPULaver.AutoSize = True
        Me.labPULaver.Location = New System.Drawing.Point(62, 79)
        Me.labPULaver.Name = "labPULaver"
        Me.labPULaver.Size = New System.Drawing.Size(25, 15)
        Me.labPULaver.TabIndex = 22
        Me.labPULaver.Text = "150"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Grid_MAP", True))
        Me.Label68.Location = New System.Drawing.Point(3, 104)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(31, 15)
        Me.Label68.TabIndex = 21
        Me.Label68.Text = "Map"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Grid_PULSE", True))
        Me.Label67.Location = New System.Drawing.Point(3, 79)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(33, 15)
        Me.Label67.TabIndex = 20
        Me.Label67.Text = "Pulse"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Grid_DIA", True))
        Me.Label66.Location = New System.Drawing.Point(3, 54)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(32, 15)
        Me.Label66.TabIndex = 19
        Me.Label66.Text = "DIA."
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Grid_SYS", True))
        Me.Label65.Location = New System.Drawing.Point(3, 32)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(30, 15)
        Me.Label65.TabIndex = 18
        Me.Label65.Text = "SYS."
        '
        'Label64
        '
        Me.Label64.AutoEllipsis = True
        Me.Label64.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "ST_max", True))
        Me.Label64.Location = New System.Drawing.Point(135, 4)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(41, 25)
        Me.Label64.TabIndex = 17
        Me.Label64.Text = "Max"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labDiaAver
        '
        Me.labDiaAver.AutoSize = True
        Me.labDiaAver.Location = New System.Drawing.Point(62, 54)
        Me.labDiaAver.Name = "labDiaAver"
        Me.labDiaAver.Size = New System.Drawing.Size(25, 15)
        Me.labDiaAver.TabIndex = 16
        Me.labDiaAver.Text = "150"
        '
        'labSYSaver
        '
        Me.labSYSaver.AutoSize = True
        Me.labSYSaver.Location = New System.Drawing.Point(62, 32)
        Me.labSYSaver.Name = "labSYSaver"
        Me.labSYSaver.Size = New System.Drawing.Size(25, 15)
        Me.labSYSaver.TabIndex = 15
        Me.labSYSaver.Text = "150"
        '
        'Label62
        '
        Me.Label62.AutoEllipsis = True
        Me.Label62.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "ST_min", True))
        Me.Label62.Location = New System.Drawing.Point(93, 4)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(41, 25)
        Me.Label62.TabIndex = 14
        Me.Label62.Text = "Min"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoEllipsis = True
        Me.Label63.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "ST_average", True))
        Me.Label63.Location = New System.Drawing.Point(40, 4)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(48, 25)
        Me.Label63.TabIndex = 13
        Me.Label63.Text = "Average"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(481, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(191, 118)
        Me.GroupBox2.TabIndex = 58
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'Label28
        '
        Me.Label28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Patient_ID", True))
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(15, 63)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(160, 25)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "A123456789"
        '
        'Label27
        '
        Me.Label27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "ListUser", True))
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(15, 28)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 25)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Patient Sample"
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.AutoScroll = True
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Panel7.BackgroundImage = My.Resources.Resources.silk1024x80
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.btnStatistic)
        Me.Panel7.Controls.Add(Me.btnComment)
        Me.Panel7.Controls.Add(Me.btnP2Doc)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.btnGraph2)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.btnCorrelation)
        Me.Panel7.Controls.Add(Me.btnPie)
        Me.Panel7.Controls.Add(Me.Button15)
        Me.Panel7.Controls.Add(Me.btnHistogram)
        Me.Panel7.Location = New System.Drawing.Point(0, 550)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1041, 80)
        Me.Panel7.TabIndex = 47
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_savetodoc", True))
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Image = My.Resources.Resources.silk120x26
        Me.Label16.Location = New System.Drawing.Point(775, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(190, 25)
        Me.Label16.TabIndex = 118
        Me.Label16.Text = "Save to doc"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoEllipsis = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_statistic", True))
        Me.Label21.Location = New System.Drawing.Point(20, 50)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 26)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "Statistic"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label21.Visible = False
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoEllipsis = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_comment", True))
        Me.Label20.Location = New System.Drawing.Point(103, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 26)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "Comment"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label20.Visible = False
        '
        'btnStatistic
        '
        Me.btnStatistic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnStatistic.BackgroundImage = My.Resources.Resources.statistics_01
        Me.btnStatistic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnStatistic.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStatistic.Location = New System.Drawing.Point(40, 16)
        Me.btnStatistic.Name = "btnStatistic"
        Me.btnStatistic.Size = New System.Drawing.Size(40, 35)
        Me.btnStatistic.TabIndex = 28
        Me.btnStatistic.UseVisualStyleBackColor = True
        Me.btnStatistic.Visible = False
        '
        'btnComment
        '
        Me.btnComment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnComment.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnComment.Image = CType(resources.GetObject("btnComment.Image"), System.Drawing.Image)
        Me.btnComment.Location = New System.Drawing.Point(120, 16)
        Me.btnComment.Name = "btnComment"
        Me.btnComment.Size = New System.Drawing.Size(40, 35)
        Me.btnComment.TabIndex = 27
        Me.btnComment.UseVisualStyleBackColor = True
        Me.btnComment.Visible = False
        '
        'btnP2Doc
        '
        Me.btnP2Doc.BackgroundImage = My.Resources.Resources.convert_to_word_01
        Me.btnP2Doc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnP2Doc.Location = New System.Drawing.Point(845, 14)
        Me.btnP2Doc.Name = "btnP2Doc"
        Me.btnP2Doc.Size = New System.Drawing.Size(45, 35)
        Me.btnP2Doc.TabIndex = 16
        Me.btnP2Doc.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_Pie", True))
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Image = My.Resources.Resources.silk120x26
        Me.Label23.Location = New System.Drawing.Point(602, 51)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(190, 25)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "Pie"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_Correlation", True))
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Image = My.Resources.Resources.silk120x26
        Me.Label22.Location = New System.Drawing.Point(493, 51)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 25)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "Correlation"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_histogram", True))
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Image = My.Resources.Resources.silk120x26
        Me.Label15.Location = New System.Drawing.Point(342, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 25)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Histogram"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnGraph2
        '
        Me.btnGraph2.BackgroundImage = My.Resources.Resources.wave_graph_01
        Me.btnGraph2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnGraph2.Location = New System.Drawing.Point(230, 14)
        Me.btnGraph2.Name = "btnGraph2"
        Me.btnGraph2.Size = New System.Drawing.Size(45, 35)
        Me.btnGraph2.TabIndex = 12
        Me.btnGraph2.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_graph", True))
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Image = My.Resources.Resources.silk120x26
        Me.Label14.Location = New System.Drawing.Point(193, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 25)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Graph"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnCorrelation
        '
        Me.btnCorrelation.BackgroundImage = My.Resources.Resources.correlation_01
        Me.btnCorrelation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCorrelation.Location = New System.Drawing.Point(530, 14)
        Me.btnCorrelation.Name = "btnCorrelation"
        Me.btnCorrelation.Size = New System.Drawing.Size(45, 35)
        Me.btnCorrelation.TabIndex = 6
        Me.btnCorrelation.UseVisualStyleBackColor = True
        '
        'btnPie
        '
        Me.btnPie.BackgroundImage = My.Resources.Resources.pie_01
        Me.btnPie.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPie.Location = New System.Drawing.Point(675, 14)
        Me.btnPie.Name = "btnPie"
        Me.btnPie.Size = New System.Drawing.Size(45, 35)
        Me.btnPie.TabIndex = 7
        Me.btnPie.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.Location = New System.Drawing.Point(990, 29)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(27, 22)
        Me.Button15.TabIndex = 8
        Me.Button15.UseVisualStyleBackColor = True
        Me.Button15.Visible = False
        '
        'btnHistogram
        '
        Me.btnHistogram.BackgroundImage = My.Resources.Resources.histogram_03
        Me.btnHistogram.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnHistogram.Location = New System.Drawing.Point(380, 14)
        Me.btnHistogram.Name = "btnHistogram"
        Me.btnHistogram.Size = New System.Drawing.Size(45, 35)
        Me.btnHistogram.TabIndex = 10
        Me.btnHistogram.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Controls.Add(Me.PictureBox2)
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(0, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1037, 413)
        Me.Panel4.TabIndex = 9
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(7, 147)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(280, 130)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(321, 11)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(280, 130)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(7, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(280, 130)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Panel11)
        Me.TabPage3.Controls.Add(Me.Panel12)
        Me.TabPage3.Controls.Add(Me.Panel17)
        Me.TabPage3.Controls.Add(Me.BPDataGridView)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1042, 753)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.AutoScroll = True
        Me.Panel11.Controls.Add(Me.Panel3)
        Me.Panel11.Controls.Add(Me.Panel2)
        Me.Panel11.Controls.Add(Me.Panel21)
        Me.Panel11.Controls.Add(Me.Label29)
        Me.Panel11.Controls.Add(Me.Label30)
        Me.Panel11.Location = New System.Drawing.Point(0, 361)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1034, 183)
        Me.Panel11.TabIndex = 50
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.rdoNone4)
        Me.Panel3.Controls.Add(Me.rdoTime3)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.rdoEvening2)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.rdoMorning2)
        Me.Panel3.Controls.Add(Me.ComboBox9)
        Me.Panel3.Controls.Add(Me.ComboBox11)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.ComboBox10)
        Me.Panel3.Controls.Add(Me.ComboBox12)
        Me.Panel3.Location = New System.Drawing.Point(357, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(257, 176)
        Me.Panel3.TabIndex = 134
        '
        'rdoNone4
        '
        Me.rdoNone4.Checked = True
        Me.rdoNone4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "None", True))
        Me.rdoNone4.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoNone4.Location = New System.Drawing.Point(6, 12)
        Me.rdoNone4.Name = "rdoNone4"
        Me.rdoNone4.Size = New System.Drawing.Size(205, 20)
        Me.rdoNone4.TabIndex = 200
        Me.rdoNone4.TabStop = True
        Me.rdoNone4.Text = "None"
        Me.rdoNone4.UseVisualStyleBackColor = True
        '
        'rdoTime3
        '
        Me.rdoTime3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_time period", True))
        Me.rdoTime3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoTime3.Location = New System.Drawing.Point(6, 97)
        Me.rdoTime3.Name = "rdoTime3"
        Me.rdoTime3.Size = New System.Drawing.Size(205, 20)
        Me.rdoTime3.TabIndex = 203
        Me.rdoTime3.Text = "Time period"
        Me.rdoTime3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_from", True))
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(68, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 20)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "From"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdoEvening2
        '
        Me.rdoEvening2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_Only evening readings", True))
        Me.rdoEvening2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoEvening2.Location = New System.Drawing.Point(6, 68)
        Me.rdoEvening2.Name = "rdoEvening2"
        Me.rdoEvening2.Size = New System.Drawing.Size(248, 22)
        Me.rdoEvening2.TabIndex = 202
        Me.rdoEvening2.Text = "Only evening readings"
        Me.rdoEvening2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rdoEvening2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_to", True))
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(68, 145)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 20)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "To"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "hh", True))
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(139, 145)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 20)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "hh"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdoMorning2
        '
        Me.rdoMorning2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_Only morning readings", True))
        Me.rdoMorning2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoMorning2.Location = New System.Drawing.Point(6, 38)
        Me.rdoMorning2.Name = "rdoMorning2"
        Me.rdoMorning2.Size = New System.Drawing.Size(248, 23)
        Me.rdoMorning2.TabIndex = 201
        Me.rdoMorning2.Text = "Only morning readings"
        Me.rdoMorning2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rdoMorning2.UseVisualStyleBackColor = True
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.ComboBox9.Location = New System.Drawing.Point(185, 119)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(52, 25)
        Me.ComboBox9.TabIndex = 22
        Me.ComboBox9.TabStop = False
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.ComboBox11.Location = New System.Drawing.Point(185, 143)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(52, 25)
        Me.ComboBox11.TabIndex = 26
        Me.ComboBox11.TabStop = False
        '
        'Label36
        '
        Me.Label36.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "hh", True))
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(139, 122)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 20)
        Me.Label36.TabIndex = 24
        Me.Label36.Text = "hh"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.ComboBox10.Location = New System.Drawing.Point(209, 26)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(38, 23)
        Me.ComboBox10.TabIndex = 23
        Me.ComboBox10.Visible = False
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.ComboBox12.Location = New System.Drawing.Point(209, 3)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(38, 23)
        Me.ComboBox12.TabIndex = 27
        Me.ComboBox12.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtTo2Show)
        Me.Panel2.Controls.Add(Me.txtFrom2Show)
        Me.Panel2.Controls.Add(Me.rdoTime2)
        Me.Panel2.Controls.Add(Me.btnFrom2)
        Me.Panel2.Controls.Add(Me.rdoAll2)
        Me.Panel2.Controls.Add(Me.tbTo2)
        Me.Panel2.Controls.Add(Me.Button29)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.tbFrom2)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Location = New System.Drawing.Point(139, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(219, 176)
        Me.Panel2.TabIndex = 133
        '
        'txtTo2Show
        '
        Me.txtTo2Show.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTo2Show.Location = New System.Drawing.Point(85, 128)
        Me.txtTo2Show.Name = "txtTo2Show"
        Me.txtTo2Show.ReadOnly = True
        Me.txtTo2Show.Size = New System.Drawing.Size(91, 24)
        Me.txtTo2Show.TabIndex = 126
        Me.txtTo2Show.TabStop = False
        '
        'txtFrom2Show
        '
        Me.txtFrom2Show.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrom2Show.Location = New System.Drawing.Point(85, 98)
        Me.txtFrom2Show.Name = "txtFrom2Show"
        Me.txtFrom2Show.ReadOnly = True
        Me.txtFrom2Show.Size = New System.Drawing.Size(91, 24)
        Me.txtFrom2Show.TabIndex = 125
        Me.txtFrom2Show.TabStop = False
        '
        'rdoTime2
        '
        Me.rdoTime2.AutoEllipsis = True
        Me.rdoTime2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Date_period", True))
        Me.rdoTime2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoTime2.Location = New System.Drawing.Point(6, 60)
        Me.rdoTime2.Name = "rdoTime2"
        Me.rdoTime2.Size = New System.Drawing.Size(170, 25)
        Me.rdoTime2.TabIndex = 124
        Me.rdoTime2.Text = "Date period"
        Me.rdoTime2.UseVisualStyleBackColor = True
        '
        'btnFrom2
        '
        Me.btnFrom2.Location = New System.Drawing.Point(185, 102)
        Me.btnFrom2.Name = "btnFrom2"
        Me.btnFrom2.Size = New System.Drawing.Size(25, 20)
        Me.btnFrom2.TabIndex = 121
        Me.btnFrom2.TabStop = False
        Me.btnFrom2.Text = "..."
        Me.btnFrom2.UseVisualStyleBackColor = True
        '
        'rdoAll2
        '
        Me.rdoAll2.AutoEllipsis = True
        Me.rdoAll2.Checked = True
        Me.rdoAll2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_View all readings", True))
        Me.rdoAll2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAll2.Location = New System.Drawing.Point(6, 12)
        Me.rdoAll2.Name = "rdoAll2"
        Me.rdoAll2.Size = New System.Drawing.Size(217, 25)
        Me.rdoAll2.TabIndex = 15
        Me.rdoAll2.TabStop = True
        Me.rdoAll2.Text = "View all readings"
        Me.rdoAll2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rdoAll2.UseVisualStyleBackColor = True
        '
        'tbTo2
        '
        Me.tbTo2.Location = New System.Drawing.Point(85, 129)
        Me.tbTo2.Name = "tbTo2"
        Me.tbTo2.ReadOnly = True
        Me.tbTo2.Size = New System.Drawing.Size(91, 21)
        Me.tbTo2.TabIndex = 123
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(185, 132)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(25, 20)
        Me.Button29.TabIndex = 122
        Me.Button29.TabStop = False
        Me.Button29.Text = "..."
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_from", True))
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(31, 96)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 25)
        Me.Label32.TabIndex = 13
        Me.Label32.Text = "From"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbFrom2
        '
        Me.tbFrom2.Location = New System.Drawing.Point(85, 99)
        Me.tbFrom2.Name = "tbFrom2"
        Me.tbFrom2.ReadOnly = True
        Me.tbFrom2.Size = New System.Drawing.Size(91, 21)
        Me.tbFrom2.TabIndex = 120
        '
        'Label31
        '
        Me.Label31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_to", True))
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(31, 126)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 25)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "To"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label78)
        Me.Panel21.Controls.Add(Me.labPULmax2)
        Me.Panel21.Controls.Add(Me.labDIAmax2)
        Me.Panel21.Controls.Add(Me.labSYSmax2)
        Me.Panel21.Controls.Add(Me.labPULmin2)
        Me.Panel21.Controls.Add(Me.labDIAmin2)
        Me.Panel21.Controls.Add(Me.labSYSmin2)
        Me.Panel21.Controls.Add(Me.labPULaver2)
        Me.Panel21.Controls.Add(Me.Label79)
        Me.Panel21.Controls.Add(Me.Label80)
        Me.Panel21.Controls.Add(Me.Label81)
        Me.Panel21.Controls.Add(Me.labDiaaver2)
        Me.Panel21.Controls.Add(Me.labSYSaver2)
        Me.Panel21.Controls.Add(Me.Label84)
        Me.Panel21.Controls.Add(Me.Label85)
        Me.Panel21.Controls.Add(Me.rdoNone3)
        Me.Panel21.Controls.Add(Me.rdoAvgAll)
        Me.Panel21.Controls.Add(Me.cboTo)
        Me.Panel21.Controls.Add(Me.cboFrom)
        Me.Panel21.Controls.Add(Me.Label48)
        Me.Panel21.Controls.Add(Me.Label46)
        Me.Panel21.Controls.Add(Me.btnAvg)
        Me.Panel21.Controls.Add(Me.rdoAvg)
        Me.Panel21.Location = New System.Drawing.Point(613, 3)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(419, 176)
        Me.Panel21.TabIndex = 127
        '
        'Label78
        '
        Me.Label78.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Grid_PULSE", True))
        Me.Label78.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(217, 90)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(50, 20)
        Me.Label78.TabIndex = 137
        Me.Label78.Text = "Pulse"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPULmax2
        '
        Me.labPULmax2.AutoEllipsis = True
        Me.labPULmax2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPULmax2.Location = New System.Drawing.Point(374, 92)
        Me.labPULmax2.Name = "labPULmax2"
        Me.labPULmax2.Size = New System.Drawing.Size(30, 17)
        Me.labPULmax2.TabIndex = 144
        Me.labPULmax2.Text = "0"
        Me.labPULmax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labDIAmax2
        '
        Me.labDIAmax2.AutoEllipsis = True
        Me.labDIAmax2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDIAmax2.Location = New System.Drawing.Point(374, 64)
        Me.labDIAmax2.Name = "labDIAmax2"
        Me.labDIAmax2.Size = New System.Drawing.Size(30, 17)
        Me.labDIAmax2.TabIndex = 143
        Me.labDIAmax2.Text = "0"
        Me.labDIAmax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labSYSmax2
        '
        Me.labSYSmax2.AutoEllipsis = True
        Me.labSYSmax2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSYSmax2.Location = New System.Drawing.Point(374, 37)
        Me.labSYSmax2.Name = "labSYSmax2"
        Me.labSYSmax2.Size = New System.Drawing.Size(30, 17)
        Me.labSYSmax2.TabIndex = 142
        Me.labSYSmax2.Text = "0"
        Me.labSYSmax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labPULmin2
        '
        Me.labPULmin2.AutoEllipsis = True
        Me.labPULmin2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPULmin2.Location = New System.Drawing.Point(323, 92)
        Me.labPULmin2.Name = "labPULmin2"
        Me.labPULmin2.Size = New System.Drawing.Size(30, 17)
        Me.labPULmin2.TabIndex = 141
        Me.labPULmin2.Text = "0"
        Me.labPULmin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labDIAmin2
        '
        Me.labDIAmin2.AutoEllipsis = True
        Me.labDIAmin2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDIAmin2.Location = New System.Drawing.Point(323, 64)
        Me.labDIAmin2.Name = "labDIAmin2"
        Me.labDIAmin2.Size = New System.Drawing.Size(30, 17)
        Me.labDIAmin2.TabIndex = 140
        Me.labDIAmin2.Text = "0"
        Me.labDIAmin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labSYSmin2
        '
        Me.labSYSmin2.AutoEllipsis = True
        Me.labSYSmin2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSYSmin2.Location = New System.Drawing.Point(323, 37)
        Me.labSYSmin2.Name = "labSYSmin2"
        Me.labSYSmin2.Size = New System.Drawing.Size(30, 17)
        Me.labSYSmin2.TabIndex = 139
        Me.labSYSmin2.Text = "0"
        Me.labSYSmin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labPULaver2
        '
        Me.labPULaver2.AutoEllipsis = True
        Me.labPULaver2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPULaver2.Location = New System.Drawing.Point(272, 92)
        Me.labPULaver2.Name = "labPULaver2"
        Me.labPULaver2.Size = New System.Drawing.Size(30, 17)
        Me.labPULaver2.TabIndex = 138
        Me.labPULaver2.Text = "0"
        Me.labPULaver2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Grid_DIA", True))
        Me.Label79.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(217, 62)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(50, 20)
        Me.Label79.TabIndex = 136
        Me.Label79.Text = "DIA."
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Grid_SYS", True))
        Me.Label80.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(217, 36)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(50, 20)
        Me.Label80.TabIndex = 135
        Me.Label80.Text = "SYS."
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "ST_max", True))
        Me.Label81.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(362, 12)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(52, 20)
        Me.Label81.TabIndex = 134
        Me.Label81.Text = "Max"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labDiaaver2
        '
        Me.labDiaaver2.AutoEllipsis = True
        Me.labDiaaver2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDiaaver2.Location = New System.Drawing.Point(272, 64)
        Me.labDiaaver2.Name = "labDiaaver2"
        Me.labDiaaver2.Size = New System.Drawing.Size(30, 17)
        Me.labDiaaver2.TabIndex = 133
        Me.labDiaaver2.Text = "0"
        Me.labDiaaver2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labSYSaver2
        '
        Me.labSYSaver2.AutoEllipsis = True
        Me.labSYSaver2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSYSaver2.Location = New System.Drawing.Point(272, 37)
        Me.labSYSaver2.Name = "labSYSaver2"
        Me.labSYSaver2.Size = New System.Drawing.Size(30, 17)
        Me.labSYSaver2.TabIndex = 132
        Me.labSYSaver2.Text = "0"
        Me.labSYSaver2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "ST_min", True))
        Me.Label84.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(309, 12)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(52, 20)
        Me.Label84.TabIndex = 131
        Me.Label84.Text = "Min"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "ST_average", True))
        Me.Label85.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(236, 12)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(70, 20)
        Me.Label85.TabIndex = 130
        Me.Label85.Text = "Average"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdoNone3
        '
        Me.rdoNone3.Checked = True
        Me.rdoNone3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "None", True))
        Me.rdoNone3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoNone3.Location = New System.Drawing.Point(6, 10)
        Me.rdoNone3.Name = "rdoNone3"
        Me.rdoNone3.Size = New System.Drawing.Size(140, 25)
        Me.rdoNone3.TabIndex = 24
        Me.rdoNone3.TabStop = True
        Me.rdoNone3.Text = "None"
        Me.rdoNone3.UseVisualStyleBackColor = True
        '
        'rdoAvgAll
        '
        Me.rdoAvgAll.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "P3_AVGAlldata", True))
        Me.rdoAvgAll.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAvgAll.Location = New System.Drawing.Point(6, 52)
        Me.rdoAvgAll.Name = "rdoAvgAll"
        Me.rdoAvgAll.Size = New System.Drawing.Size(215, 21)
        Me.rdoAvgAll.TabIndex = 23
        Me.rdoAvgAll.Text = "Average all data"
        Me.rdoAvgAll.UseVisualStyleBackColor = True
        '
        'cboTo
        '
        Me.cboTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTo.Enabled = False
        Me.cboTo.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTo.FormattingEnabled = True
        Me.cboTo.Location = New System.Drawing.Point(207, 143)
        Me.cboTo.Name = "cboTo"
        Me.cboTo.Size = New System.Drawing.Size(52, 23)
        Me.cboTo.TabIndex = 22
        Me.cboTo.TabStop = False
        '
        'cboFrom
        '
        Me.cboFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFrom.Enabled = False
        Me.cboFrom.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFrom.FormattingEnabled = True
        Me.cboFrom.Location = New System.Drawing.Point(93, 143)
        Me.cboFrom.Name = "cboFrom"
        Me.cboFrom.Size = New System.Drawing.Size(52, 23)
        Me.cboFrom.TabIndex = 21
        Me.cboFrom.TabStop = False
        '
        'Label48
        '
        Me.Label48.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_to", True))
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(151, 145)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(50, 20)
        Me.Label48.TabIndex = 15
        Me.Label48.Text = "To"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label46
        '
        Me.Label46.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_from", True))
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(37, 145)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(50, 20)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "From"
        '
        'btnAvg
        '
        Me.btnAvg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "ST_average", True))
        Me.btnAvg.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAvg.Location = New System.Drawing.Point(281, 141)
        Me.btnAvg.Name = "btnAvg"
        Me.btnAvg.Size = New System.Drawing.Size(111, 24)
        Me.btnAvg.TabIndex = 129
        Me.btnAvg.TabStop = False
        Me.btnAvg.Text = "Averaging"
        Me.btnAvg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAvg.UseVisualStyleBackColor = True
        '
        'rdoAvg
        '
        Me.rdoAvg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "P3_AVGdata", True))
        Me.rdoAvg.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAvg.Location = New System.Drawing.Point(6, 95)
        Me.rdoAvg.Name = "rdoAvg"
        Me.rdoAvg.Size = New System.Drawing.Size(215, 22)
        Me.rdoAvg.TabIndex = 0
        Me.rdoAvg.Text = "Average data"
        Me.rdoAvg.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "Patient_ID", True))
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(3, 46)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(136, 25)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "A123456789"
        '
        'Label30
        '
        Me.Label30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientBindingSource, "ListUser", True))
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 14)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(136, 25)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Patient Sample"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Silver
        Me.Panel12.Controls.Add(Me.labTo2)
        Me.Panel12.Controls.Add(Me.labFrom2)
        Me.Panel12.Controls.Add(Me.Label56)
        Me.Panel12.Controls.Add(Me.Label57)
        Me.Panel12.Location = New System.Drawing.Point(418, 91)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(179, 244)
        Me.Panel12.TabIndex = 118
        Me.Panel12.Visible = False
        '
        'labTo2
        '
        Me.labTo2.AutoSize = True
        Me.labTo2.Location = New System.Drawing.Point(120, 54)
        Me.labTo2.Name = "labTo2"
        Me.labTo2.Size = New System.Drawing.Size(21, 15)
        Me.labTo2.TabIndex = 16
        Me.labTo2.Text = "To"
        '
        'labFrom2
        '
        Me.labFrom2.AutoSize = True
        Me.labFrom2.Location = New System.Drawing.Point(120, 33)
        Me.labFrom2.Name = "labFrom2"
        Me.labFrom2.Size = New System.Drawing.Size(33, 15)
        Me.labFrom2.TabIndex = 15
        Me.labFrom2.Text = "From"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_to", True))
        Me.Label56.Location = New System.Drawing.Point(33, 54)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(21, 15)
        Me.Label56.TabIndex = 14
        Me.Label56.Text = "To"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_from", True))
        Me.Label57.Location = New System.Drawing.Point(33, 33)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(33, 15)
        Me.Label57.TabIndex = 13
        Me.Label57.Text = "From"
        '
        'Panel17
        '
        Me.Panel17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel17.AutoScroll = True
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Panel17.BackgroundImage = My.Resources.Resources.silk1024x80
        Me.Panel17.Controls.Add(Me.Label47)
        Me.Panel17.Controls.Add(Me.Button26)
        Me.Panel17.Controls.Add(Me.Label60)
        Me.Panel17.Controls.Add(Me.Label44)
        Me.Panel17.Controls.Add(Me.Label45)
        Me.Panel17.Controls.Add(Me.Button13)
        Me.Panel17.Controls.Add(Me.Button18)
        Me.Panel17.Controls.Add(Me.Button19)
        Me.Panel17.Controls.Add(Me.Button21)
        Me.Panel17.Location = New System.Drawing.Point(0, 550)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1040, 80)
        Me.Panel17.TabIndex = 117
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_savetodoc", True))
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Image = My.Resources.Resources.silk120x26
        Me.Label47.Location = New System.Drawing.Point(780, 50)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(190, 25)
        Me.Label47.TabIndex = 117
        Me.Label47.Text = "Save to doc"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button26
        '
        Me.Button26.BackgroundImage = My.Resources.Resources.delete_01
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.Location = New System.Drawing.Point(710, 10)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(45, 35)
        Me.Button26.TabIndex = 123
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_delete", True))
        Me.Label60.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Image = My.Resources.Resources.silk120x26
        Me.Label60.Location = New System.Drawing.Point(687, 50)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(90, 25)
        Me.Label60.TabIndex = 122
        Me.Label60.Text = "Del"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoEllipsis = True
        Me.Label44.BackColor = System.Drawing.Color.LightGray
        Me.Label44.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_statistic", True))
        Me.Label44.Location = New System.Drawing.Point(20, 49)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 26)
        Me.Label44.TabIndex = 30
        Me.Label44.Text = "Statistic"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label44.Visible = False
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoEllipsis = True
        Me.Label45.BackColor = System.Drawing.Color.LightGray
        Me.Label45.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "T1_comment", True))
        Me.Label45.Location = New System.Drawing.Point(98, 45)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 26)
        Me.Label45.TabIndex = 29
        Me.Label45.Text = "Comment"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label45.Visible = False
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackgroundImage = My.Resources.Resources.statistics_01
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Location = New System.Drawing.Point(40, 16)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 35)
        Me.Button13.TabIndex = 28
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Visible = False
        '
        'Button18
        '
        Me.Button18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.Location = New System.Drawing.Point(120, 16)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(40, 35)
        Me.Button18.TabIndex = 27
        Me.Button18.UseVisualStyleBackColor = True
        Me.Button18.Visible = False
        '
        'Button19
        '
        Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.Location = New System.Drawing.Point(992, 16)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(40, 21)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "save"
        Me.Button19.UseVisualStyleBackColor = True
        Me.Button19.Visible = False
        '
        'Button21
        '
        Me.Button21.BackgroundImage = My.Resources.Resources.convert_to_word_01
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.Location = New System.Drawing.Point(850, 10)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(45, 35)
        Me.Button21.TabIndex = 12
        Me.Button21.UseVisualStyleBackColor = True
        '
        'BPDataGridView
        '
        Me.BPDataGridView.AllowUserToAddRows = False
        Me.BPDataGridView.AllowUserToDeleteRows = False
        Me.BPDataGridView.AllowUserToOrderColumns = True
        Me.BPDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BPDataGridView.AutoGenerateColumns = False
        Me.BPDataGridView.BackgroundColor = System.Drawing.Color.Silver
        Me.BPDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.map, Me.IHB, Me.DataGridViewTextBoxColumn1, Me.BBP, Me.PS, Me.DATE1, Me.check, Me.HSD, Me.ID, Me.MOVEMENT})
        Me.BPDataGridView.DataSource = Me.BPBindingSource
        Me.BPDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.BPDataGridView.Location = New System.Drawing.Point(10, 3)
        Me.BPDataGridView.Name = "BPDataGridView"
        Me.BPDataGridView.ReadOnly = True
        Me.BPDataGridView.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BPDataGridView.RowTemplate.Height = 24
        Me.BPDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BPDataGridView.Size = New System.Drawing.Size(1025, 352)
        Me.BPDataGridView.TabIndex = 117
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DATA"
        Me.DataGridViewTextBoxColumn3.HeaderText = "DATA"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DATE"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DATE"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 85
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TIME"
        Me.DataGridViewTextBoxColumn6.HeaderText = "TIME"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 65
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "SYS"
        Me.DataGridViewTextBoxColumn7.HeaderText = "SYS"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 55
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DIA"
        Me.DataGridViewTextBoxColumn8.HeaderText = "DIA"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 55
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PULSE"
        Me.DataGridViewTextBoxColumn9.HeaderText = "PULSE"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'map
        '
        Me.map.DataPropertyName = "map"
        Me.map.HeaderText = "MAP"
        Me.map.Name = "map"
        Me.map.ReadOnly = True
        Me.map.Width = 55
        '
        'IHB
        '
        Me.IHB.DataPropertyName = "IHB"
        Me.IHB.HeaderText = "IHB"
        Me.IHB.Name = "IHB"
        Me.IHB.ReadOnly = True
        Me.IHB.Width = 55
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IHB"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ARR"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 55
        '
        'BBP
        '
        Me.BBP.DataPropertyName = "BBP"
        Me.BBP.HeaderText = "AFib"
        Me.BBP.Name = "BBP"
        Me.BBP.ReadOnly = True
        Me.BBP.Width = 55
        '
        'PS
        '
        Me.PS.DataPropertyName = "PS"
        Me.PS.HeaderText = "PC"
        Me.PS.Name = "PS"
        Me.PS.ReadOnly = True
        Me.PS.Width = 55
        '
        'DATE1
        '
        Me.DATE1.DataPropertyName = "DATE1"
        Me.DATE1.HeaderText = "TACH"
        Me.DATE1.Name = "DATE1"
        Me.DATE1.ReadOnly = True
        Me.DATE1.Width = 55
        '
        'check
        '
        Me.check.DataPropertyName = "check"
        Me.check.HeaderText = "BRAD"
        Me.check.Name = "check"
        Me.check.ReadOnly = True
        Me.check.Width = 55
        '
        'HSD
        '
        Me.HSD.DataPropertyName = "HSD"
        Me.HSD.HeaderText = "HSD"
        Me.HSD.Name = "HSD"
        Me.HSD.ReadOnly = True
        Me.HSD.Width = 55
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        Me.ID.Width = 42
        '
        'MOVEMENT
        '
        Me.MOVEMENT.DataPropertyName = "MOVEMENT"
        Me.MOVEMENT.HeaderText = "MOVEMENT"
        Me.MOVEMENT.Name = "MOVEMENT"
        Me.MOVEMENT.ReadOnly = True
        Me.MOVEMENT.Width = 90
        '
        'BPBindingSource
        '
        Me.BPBindingSource.DataMember = "BP"
        Me.BPBindingSource.DataSource = Me.PatientDataSet1
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(0, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(100, 23)
        Me.Label58.TabIndex = 0
        '
        'pbxCorrelationhint
        '
        Me.pbxCorrelationhint.Enabled = False
        Me.pbxCorrelationhint.Image = CType(resources.GetObject("pbxCorrelationhint.Image"), System.Drawing.Image)
        Me.pbxCorrelationhint.Location = New System.Drawing.Point(22, 1)
        Me.pbxCorrelationhint.Name = "pbxCorrelationhint"
        Me.pbxCorrelationhint.Size = New System.Drawing.Size(378, 30)
        Me.pbxCorrelationhint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbxCorrelationhint.TabIndex = 36
        Me.pbxCorrelationhint.TabStop = False
        Me.pbxCorrelationhint.Visible = False
        '
        'PatientBindingNavigator
        '
        Me.PatientBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PatientBindingNavigator.BindingSource = Me.PatientBindingSource
        Me.PatientBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PatientBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PatientBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PatientBindingNavigatorSaveItem})
        Me.PatientBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PatientBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PatientBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PatientBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PatientBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PatientBindingNavigator.Name = "PatientBindingNavigator"
        Me.PatientBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PatientBindingNavigator.Size = New System.Drawing.Size(1016, 25)
        Me.PatientBindingNavigator.TabIndex = 16
        Me.PatientBindingNavigator.Text = "BindingNavigator1"
        Me.PatientBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "加入新的"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorCountItem.Text = "/{0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目總數"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "刪除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "移到最前面"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一個"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 22)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "目前的位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一個"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "移到最後面"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'PatientBindingNavigatorSaveItem
        '
        Me.PatientBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PatientBindingNavigatorSaveItem.Image = CType(resources.GetObject("PatientBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PatientBindingNavigatorSaveItem.Name = "PatientBindingNavigatorSaveItem"
        Me.PatientBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PatientBindingNavigatorSaveItem.Text = "儲存資料"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "doc"
        Me.SaveFileDialog1.Filter = "word(*.doc)|*.doc"
        Me.SaveFileDialog1.FilterIndex = 0
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "291C.bmp")
        Me.ImageList1.Images.SetKeyName(1, "533C.bmp")
        Me.ImageList1.Images.SetKeyName(2, "brow-01.bmp")
        Me.ImageList1.Images.SetKeyName(3, "brow-02.bmp")
        Me.ImageList1.Images.SetKeyName(4, "cancel-01.bmp")
        Me.ImageList1.Images.SetKeyName(5, "convert to word-01.bmp")
        Me.ImageList1.Images.SetKeyName(6, "convert to word-02.bmp")
        Me.ImageList1.Images.SetKeyName(7, "correlation-01.bmp")
        Me.ImageList1.Images.SetKeyName(8, "correlation-02.bmp")
        Me.ImageList1.Images.SetKeyName(9, "data link-01.bmp")
        Me.ImageList1.Images.SetKeyName(10, "data link-02.bmp")
        Me.ImageList1.Images.SetKeyName(11, "delete-01.bmp")
        Me.ImageList1.Images.SetKeyName(12, "delete-02.bmp")
        Me.ImageList1.Images.SetKeyName(13, "delete-03.bmp")
        Me.ImageList1.Images.SetKeyName(14, "delete-04.bmp")
        Me.ImageList1.Images.SetKeyName(15, "edit-01.bmp")
        Me.ImageList1.Images.SetKeyName(16, "edit-02.bmp")
        Me.ImageList1.Images.SetKeyName(17, "exit-01.bmp")
        Me.ImageList1.Images.SetKeyName(18, "exit-02.bmp")
        Me.ImageList1.Images.SetKeyName(19, "graph-01.bmp")
        Me.ImageList1.Images.SetKeyName(20, "graph-02.bmp")
        Me.ImageList1.Images.SetKeyName(21, "help-01.bmp")
        Me.ImageList1.Images.SetKeyName(22, "help-02.bmp")
        Me.ImageList1.Images.SetKeyName(23, "histogram-01.bmp")
        Me.ImageList1.Images.SetKeyName(24, "histogram-02.bmp")
        Me.ImageList1.Images.SetKeyName(25, "histogram-03.bmp")
        Me.ImageList1.Images.SetKeyName(26, "histogram-04.bmp")
        Me.ImageList1.Images.SetKeyName(27, "new-01.bmp")
        Me.ImageList1.Images.SetKeyName(28, "new-02.bmp")
        Me.ImageList1.Images.SetKeyName(29, "new-03.bmp")
        Me.ImageList1.Images.SetKeyName(30, "new-04.bmp")
        Me.ImageList1.Images.SetKeyName(31, "new-05.bmp")
        Me.ImageList1.Images.SetKeyName(32, "new-06.bmp")
        Me.ImageList1.Images.SetKeyName(33, "new-07.bmp")
        Me.ImageList1.Images.SetKeyName(34, "new-08.bmp")
        Me.ImageList1.Images.SetKeyName(35, "patient-01.bmp")
        Me.ImageList1.Images.SetKeyName(36, "patient-02.bmp")
        Me.ImageList1.Images.SetKeyName(37, "pie-01.bmp")
        Me.ImageList1.Images.SetKeyName(38, "pie-02.bmp")
        Me.ImageList1.Images.SetKeyName(39, "print-01.bmp")
        Me.ImageList1.Images.SetKeyName(40, "print-02.bmp")
        Me.ImageList1.Images.SetKeyName(41, "save-01.bmp")
        Me.ImageList1.Images.SetKeyName(42, "save-02.bmp")
        Me.ImageList1.Images.SetKeyName(43, "set-01.bmp")
        Me.ImageList1.Images.SetKeyName(44, "set-02.bmp")
        Me.ImageList1.Images.SetKeyName(45, "statistics-01.bmp")
        Me.ImageList1.Images.SetKeyName(46, "statistics-02.bmp")
        Me.ImageList1.Images.SetKeyName(47, "table-01.bmp")
        Me.ImageList1.Images.SetKeyName(48, "table-02.bmp")
        Me.ImageList1.Images.SetKeyName(49, "user-01.bmp")
        Me.ImageList1.Images.SetKeyName(50, "user-02.bmp")
        Me.ImageList1.Images.SetKeyName(51, "wave graph-01.bmp")
        Me.ImageList1.Images.SetKeyName(52, "wave graph-02.bmp")
        '
        'pnlTop
        '
        Me.pnlTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTop.AutoScroll = True
        Me.pnlTop.BackColor = System.Drawing.Color.LightGray
        Me.pnlTop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTop.Controls.Add(Me.txtCharset)
        Me.pnlTop.Controls.Add(Me.txtSize)
        Me.pnlTop.Controls.Add(Me.btnSize)
        Me.pnlTop.Controls.Add(Me.Label8)
        Me.pnlTop.Controls.Add(Me.PictureBox4)
        Me.pnlTop.Controls.Add(Me.btnTable)
        Me.pnlTop.Controls.Add(Me.btnGraph)
        Me.pnlTop.Controls.Add(Me.btnPatient)
        Me.pnlTop.Controls.Add(Me.Label37)
        Me.pnlTop.Controls.Add(Me.Label38)
        Me.pnlTop.Controls.Add(Me.Label13)
        Me.pnlTop.Controls.Add(Me.Label39)
        Me.pnlTop.Controls.Add(Me.pnlSelect)
        Me.pnlTop.Controls.Add(Me.Label12)
        Me.pnlTop.Controls.Add(Me.btnHelp)
        Me.pnlTop.Controls.Add(Me.btnPrint)
        Me.pnlTop.Controls.Add(Me.Label11)
        Me.pnlTop.Controls.Add(Me.btnSet)
        Me.pnlTop.Controls.Add(Me.btnQuit)
        Me.pnlTop.Controls.Add(Me.Label10)
        Me.pnlTop.Controls.Add(Me.btnTransfer)
        Me.pnlTop.ForeColor = System.Drawing.Color.DarkRed
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1042, 100)
        Me.pnlTop.TabIndex = 116
        '
        'txtCharset
        '
        Me.txtCharset.BackColor = System.Drawing.SystemColors.Window
        Me.txtCharset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCharset.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtCharset.Location = New System.Drawing.Point(20, 75)
        Me.txtCharset.Name = "txtCharset"
        Me.txtCharset.Size = New System.Drawing.Size(81, 19)
        Me.txtCharset.TabIndex = 179
        Me.txtCharset.Text = "136"
        Me.txtCharset.Visible = False
        '
        'txtSize
        '
        Me.txtSize.BackColor = System.Drawing.SystemColors.Window
        Me.txtSize.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSize.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtSize.Location = New System.Drawing.Point(20, 53)
        Me.txtSize.Name = "txtSize"
        Me.txtSize.Size = New System.Drawing.Size(81, 19)
        Me.txtSize.TabIndex = 177
        Me.txtSize.Text = "12"
        Me.txtSize.Visible = False
        '
        'btnSize
        '
        Me.btnSize.Location = New System.Drawing.Point(107, 52)
        Me.btnSize.Name = "btnSize"
        Me.btnSize.Size = New System.Drawing.Size(25, 20)
        Me.btnSize.TabIndex = 176
        Me.btnSize.Text = "..."
        Me.btnSize.UseVisualStyleBackColor = True
        Me.btnSize.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_datatranster", True))
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(482, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 25)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Data transfer"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.galdaviologo
        Me.PictureBox4.Location = New System.Drawing.Point(19, 10)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(170, 39)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 123
        Me.PictureBox4.TabStop = False
        '
        'btnTable
        '
        Me.btnTable.BackgroundImage = My.Resources.Resources.table_02
        Me.btnTable.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTable.Location = New System.Drawing.Point(288, 6)
        Me.btnTable.Name = "btnTable"
        Me.btnTable.Size = New System.Drawing.Size(86, 58)
        Me.btnTable.TabIndex = 122
        Me.btnTable.UseVisualStyleBackColor = True
        '
        'btnGraph
        '
        Me.btnGraph.BackgroundImage = My.Resources.Resources.graph_02
        Me.btnGraph.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnGraph.Location = New System.Drawing.Point(375, 6)
        Me.btnGraph.Name = "btnGraph"
        Me.btnGraph.Size = New System.Drawing.Size(86, 58)
        Me.btnGraph.TabIndex = 121
        Me.btnGraph.UseVisualStyleBackColor = True
        '
        'btnPatient
        '
        Me.btnPatient.BackgroundImage = My.Resources.Resources.patient_01
        Me.btnPatient.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPatient.Location = New System.Drawing.Point(201, 6)
        Me.btnPatient.Name = "btnPatient"
        Me.btnPatient.Size = New System.Drawing.Size(86, 58)
        Me.btnPatient.TabIndex = 120
        Me.btnPatient.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_patient", True))
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(201, 70)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(88, 25)
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "Patient"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_graph", True))
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(375, 70)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(88, 25)
        Me.Label38.TabIndex = 24
        Me.Label38.Text = "Graph"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_Exit", True))
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(933, 71)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 25)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Exit"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_table", True))
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(288, 70)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(88, 25)
        Me.Label39.TabIndex = 25
        Me.Label39.Text = "Table"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSelect
        '
        Me.pnlSelect.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.pnlSelect.BackgroundImage = My.Resources.Resources.silk
        Me.pnlSelect.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlSelect.Controls.Add(Me.btnSelAll)
        Me.pnlSelect.Controls.Add(Me.btnSelNothing)
        Me.pnlSelect.Location = New System.Drawing.Point(243, 15)
        Me.pnlSelect.Name = "pnlSelect"
        Me.pnlSelect.Size = New System.Drawing.Size(177, 32)
        Me.pnlSelect.TabIndex = 119
        Me.pnlSelect.Visible = False
        '
        'btnSelAll
        '
        Me.btnSelAll.Location = New System.Drawing.Point(3, 3)
        Me.btnSelAll.Name = "btnSelAll"
        Me.btnSelAll.Size = New System.Drawing.Size(84, 25)
        Me.btnSelAll.TabIndex = 26
        Me.btnSelAll.Text = "Select all"
        Me.btnSelAll.UseVisualStyleBackColor = True
        '
        'btnSelNothing
        '
        Me.btnSelNothing.Location = New System.Drawing.Point(93, 3)
        Me.btnSelNothing.Name = "btnSelNothing"
        Me.btnSelNothing.Size = New System.Drawing.Size(86, 25)
        Me.btnSelNothing.TabIndex = 27
        Me.btnSelNothing.Text = "Select Nothing"
        Me.btnSelNothing.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_help", True))
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(827, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 25)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Help"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnHelp
        '
        Me.btnHelp.BackgroundImage = My.Resources.Resources.help_01
        Me.btnHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnHelp.FlatAppearance.BorderSize = 0
        Me.btnHelp.Location = New System.Drawing.Point(845, 33)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(45, 35)
        Me.btnHelp.TabIndex = 12
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.BackgroundImage = My.Resources.Resources.print_01
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint.FlatAppearance.BorderSize = 0
        Me.btnPrint.Location = New System.Drawing.Point(635, 33)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(45, 35)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_setings", True))
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(714, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 25)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Settings"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSet
        '
        Me.btnSet.BackgroundImage = My.Resources.Resources.set_01
        Me.btnSet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSet.FlatAppearance.BorderSize = 0
        Me.btnSet.Location = New System.Drawing.Point(740, 33)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(45, 35)
        Me.btnSet.TabIndex = 10
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'btnQuit
        '
        Me.btnQuit.BackgroundImage = My.Resources.Resources.exit_01
        Me.btnQuit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnQuit.FlatAppearance.BorderSize = 0
        Me.btnQuit.Location = New System.Drawing.Point(950, 33)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(45, 35)
        Me.btnQuit.TabIndex = 14
        Me.btnQuit.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LanguageBindingSource, "Btn_print", True))
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(619, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 25)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Print"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnTransfer
        '
        Me.btnTransfer.BackgroundImage = My.Resources.Resources.data_link_01
        Me.btnTransfer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTransfer.Location = New System.Drawing.Point(530, 33)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(45, 35)
        Me.btnTransfer.TabIndex = 12
        Me.btnTransfer.UseVisualStyleBackColor = True
        '
        'PatientMerge
        '
        Me.PatientMerge.DataSetName = "PatientMerge"
        Me.PatientMerge.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PatientTempBindingSource
        '
        Me.PatientTempBindingSource.DataMember = "PatientTemp"
        Me.PatientTempBindingSource.DataSource = Me.PatientMerge
        '
        'PatientTempTableAdapter
        '
        Me.PatientTempTableAdapter.ClearBeforeFill = True
        '
        'BPTempBindingSource
        '
        Me.BPTempBindingSource.DataMember = "BPTemp"
        Me.BPTempBindingSource.DataSource = Me.PatientMerge
        '
        'BPTempTableAdapter
        '
        Me.BPTempTableAdapter.ClearBeforeFill = True
        '
        'PatientMerge1
        '
        Me.PatientMerge1.DataSetName = "PatientMerge"
        Me.PatientMerge1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PatientMerge1BindingSource
        '
        Me.PatientMerge1BindingSource.DataSource = Me.PatientMerge1
        Me.PatientMerge1BindingSource.Position = 0
        '
        'LanguageTableAdapter
        '
        Me.LanguageTableAdapter.ClearBeforeFill = True
        '
        'PatientTableAdapter
        '
        Me.PatientTableAdapter.ClearBeforeFill = True
        '
        'BPTableAdapter
        '
        Me.BPTableAdapter.ClearBeforeFill = True
        '
        'Temp1BindingSource
        '
        Me.Temp1BindingSource.DataMember = "Temp1"
        Me.Temp1BindingSource.DataSource = Me.PatientDataSet1
        '
        'Temp1TableAdapter
        '
        Me.Temp1TableAdapter.ClearBeforeFill = True
        '
        'BPYEARTableAdapter1
        '
        Me.BPYEARTableAdapter1.ClearBeforeFill = True
        '
        'BPYEARBindingSource
        '
        Me.BPYEARBindingSource.DataMember = "BPYEAR"
        Me.BPYEARBindingSource.DataSource = Me.PatientDataSet1
        '
        'frmMain
        '
        Me.AccessibleDescription = ""
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1043, 734)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.PatientBindingNavigator)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BP Manager 6.2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.LanguageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.pnlNextData.ResumeLayout(False)
        Me.pnlNextData.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        CType(Me.BPDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono's BindingSource takes a sort only once its list is bound, after EndInit.
        Me.BPBindingSource.Sort = "DATE"
        CType(Me.pbxCorrelationhint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PatientBindingNavigator.ResumeLayout(False)
        Me.PatientBindingNavigator.PerformLayout()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSelect.ResumeLayout(False)
        CType(Me.PatientMerge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BPTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientMerge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientMerge1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BPYEARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
