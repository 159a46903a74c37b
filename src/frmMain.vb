' Declares the main form's state as fields only: WinForms controls, typed datasets with their
' table adapters and binding sources, grid columns, and plain values for filters, edit states,
' display formats and a HID device connection. Data moves from a table adapter into a typed
' dataset table, and a BindingSource stands between that table and the controls bound to it.
' Fields marked WithEvents let handler methods attach to these objects through Handles clauses.
' The HID fields hold the handles, structures and buffers that Windows device setup and HID calls
' fill in, and they sit at class level so they outlive any single call.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every WithEvents field works through a property setter. Assigning a new object unhooks
    ''' Handles-clause handlers from the old object and hooks them to the new one. Setting the field
    ''' to Nothing leaves those handlers attached to nothing.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    ''' <summary>
    ''' This field has the same name as its type, so inside this class PatientDataSet1 means the
    ''' field. The type must stay written with its namespace, as galdavio.PatientDataSet1, or the
    ''' declaration and any New of it will not resolve.
    ''' </summary>
    Friend WithEvents PatientDataSet1 As galdavio.PatientDataSet1
    Friend WithEvents PatientBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' PatientTableAdapter, BPTableAdapter and Temp1TableAdapter are generated adapters of
    ''' PatientDataSet1, so their Fill and Update calls take that dataset's typed tables, not those
    ''' of PatientDataSet2 or PatientMerge.
    ''' </summary>
    Friend WithEvents PatientTableAdapter As galdavio.PatientDataSet1TableAdapters.PatientTableAdapter
    Friend WithEvents PatientBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The position item is a ToolStripTextBox, so a value read from it is a string and must be
    ''' parsed before it can be used as a row index.
    ''' </summary>
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PatientBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents btnDoc As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents BPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BPTableAdapter As galdavio.PatientDataSet1TableAdapters.BPTableAdapter
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Temp1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Temp1TableAdapter As galdavio.PatientDataSet1TableAdapters.Temp1TableAdapter
    Friend WithEvents ListUserTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Same rule as PatientDataSet1: the field shadows its type name, so the type stays qualified
    ''' with galdavio.
    ''' </summary>
    Friend WithEvents PatientDataSet2 As galdavio.PatientDataSet2
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnGraph2 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnCorrelation As System.Windows.Forms.Button
    Friend WithEvents btnPie As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents btnHistogram As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtBirth As System.Windows.Forms.TextBox
    Friend WithEvents btnBirth As System.Windows.Forms.Button
    Friend WithEvents txtSex As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtBirthShow As System.Windows.Forms.TextBox
    Friend WithEvents txtTo2Show As System.Windows.Forms.TextBox
    Friend WithEvents txtFrom2Show As System.Windows.Forms.TextBox
    Friend WithEvents txtFromShow As System.Windows.Forms.TextBox
    Friend WithEvents txtToShow As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    ''' <summary>
    ''' PatientMerge and PatientMerge1 share the type galdavio.PatientMerge but are separate fields.
    ''' Rows loaded into one are not seen through a BindingSource bound to the other unless both
    ''' fields point at the same object.
    ''' </summary>
    Friend WithEvents PatientMerge As galdavio.PatientMerge
    Friend WithEvents PatientTempBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' PatientTempTableAdapter and BPTempTableAdapter come from PatientMergeTableAdapters, so they
    ''' work on PatientMerge tables and cannot fill PatientDataSet1.
    ''' </summary>
    Friend WithEvents PatientTempTableAdapter As galdavio.PatientMergeTableAdapters.PatientTempTableAdapter
    Friend WithEvents BPTempBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BPTempTableAdapter As galdavio.PatientMergeTableAdapters.BPTempTableAdapter
    Friend WithEvents txtCharset As System.Windows.Forms.TextBox
    Friend WithEvents txtSize As System.Windows.Forms.TextBox
    Friend WithEvents btnSize As System.Windows.Forms.Button
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents txtlast1 As System.Windows.Forms.TextBox
    Friend WithEvents txtfirst1 As System.Windows.Forms.TextBox
    Friend WithEvents PatientMerge1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PatientMerge1 As galdavio.PatientMerge
    Friend WithEvents tbFrom2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' map, IHB, BBP, PS, DATE1, check, HSD, ID and MOVEMENT are all DataGridViewTextBoxColumn
    ''' fields, so check shows text rather than a check box.
    ''' </summary>
    Friend WithEvents map As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IHB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BBP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATE1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents check As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HSD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MOVEMENT As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' SelectedDate and SelectedCombo are Public, so other forms can set them. SelectedCombo is
    ''' typed TextBox, so only a TextBox can be stored in it despite its name.
    ''' </summary>
    Public SelectedDate As String
    Public SelectedCombo As TextBox
    ''' <summary>
    ''' Fields declared with Dim at class level are Private, like those marked Private below. The
    ''' String fields start as Nothing and the Integer fields start at 0 until they are assigned.
    ''' </summary>
    Dim FFilter As String
    Dim FFilterTotal As String
    Dim FFilter1 As String
    Dim FPrintpage As Integer
    Dim FActivepage As String 'Save which tab page active'
    ''' <summary>
    ''' SBPWhere is Public, so code outside this form can read or replace it.
    ''' </summary>
    Public SBPWhere As String
    Dim FFoundrowCount As Integer
    Dim FFoundrowCount1 As Integer
    Dim PatientState As Integer
    Dim btnstat1 As Integer 'Save patient register edit condition'
    Dim btnstat11 As Integer 'iHB MAP BBP'
    Dim btnstat2 As Integer 'Save measure register edit condition'
    Dim btnstat21 As Integer 'MAp BBP PUL'
    ''' <summary>
    ''' StatIHB, StatMAP and StatBBP are three separate Integer flags, each starting at 0, kept
    ''' apart from btnstat11 even though its comment names the same three.
    ''' </summary>
    Dim StatIHB As Integer
    Dim StatMAP As Integer
    Dim StatBBP As Integer
    Dim FShift As Boolean
    Dim FShowgraph As Boolean
    ''' <summary>
    ''' FTime is Private while FTimeFormat below is Public, though both carry the same comment;
    ''' other forms can reach only FTimeFormat.
    ''' </summary>
    Dim FTime As Integer 'Save time format'
    ''' <summary>
    ''' FDateFormat, FTimeFormat and FMetricFormat are Public Integers starting at 0, so 0 is the
    ''' format in effect before any value is set.
    ''' </summary>
    Public FDateFormat As Integer 'Save date format'
    Public FTimeFormat As Integer 'Save time format'
    Public FMetricFormat As Integer 'Save metric format'
    ''' <summary>
    ''' Both IDs are Short. &amp;H2828S reads as 10280, but &amp;H9001S keeps the bit pattern 0x9001
    ''' and reads as -28671. A compare with an ID held as an Integer or an unsigned value matches
    ''' only when both sides use the same bits, not the number 36865.
    ''' </summary>
    Private Const MyVendorID As Short = &H2828S
    Private Const MyProductID As Short = &H9001S


    ''' <summary>
    ''' SW_SHOWNORMAL is the Windows ShowWindow value 1, which activates a window and shows it at
    ''' its normal size and position. It is Public so other code can pass it.
    ''' </summary>
    Public Const SW_SHOWNORMAL As Integer = 1

    ''' <summary>
    ''' Capabilities holds a HIDP_CAPS structure, which HID parsing calls fill with the device's
    ''' report lengths and usage counts.
    ''' </summary>
    Private Capabilities As HIDP_CAPS
    Private DetailData As Integer ' Used in SetupDiGetDeviceInterfaceDetail to store an SP_DEVICE_INTERFACE_DETAIL_DATA structure.
    Private DetailDataBuffer() As Byte '  Buffer to hold an SP_DEVICE_INTERFACE_DETAIL_DATA structure for SetupDiGetDeviceInterfaceDetail.
    Private DeviceAttributes As HIDD_ATTRIBUTES ' HIDD_ATTRIBUTES structure.
    Private DevicePathName As String ' Device path returned by SetupDiGetDeviceInterfaceDetail.
    ''' <summary>
    ''' DeviceInfoSet, EventObject, HIDHandle and ReadHandle keep Windows handles as Integer values.
    ''' Each reads 0 before anything is assigned.
    ''' </summary>
    Private DeviceInfoSet As Integer ' Handle to a device information set for the device.
    Private EventObject As Integer ' Handle to an event object.
    Private HIDHandle As Integer ' Handle to a device.
    Private HIDOverlapped As OVERLAPPED ' An OVERLAPPED structure.
    Private LastDevice As Boolean ' Indicates whether an attached device is the last in the device information set.
    Private MyDeviceDetected As Boolean
    Private MyDeviceInfoData As SP_DEVINFO_DATA 'Used in SetupDiEnumDeviceInterfaces to store an SP_DEVICE_INTERFACE_DATA structure.
    Private MyDeviceInterfaceDetailData As SP_DEVICE_INTERFACE_DETAIL_DATA
    Private MyDeviceInterfaceData As SP_DEVICE_INTERFACE_DATA
    Private Needed As Integer
    Private PreparsedData As System.IntPtr ' Pointer to the preparsed data buffer.
    Private ReadHandle As Integer ' Handle used to request Input reports.
    Private Result As Integer ' Results returned by API function calls.
    Private Security As SECURITY_ATTRIBUTES ' For setting security attributes of handles returned by CreateFile.
    ''' <summary>
    ''' In this declaration As Integer applies to both names, so su1 and su2 are each Integer and
    ''' start at 0.
    ''' </summary>
    Private su1, su2 As Integer

    ''' <summary>
    ''' FSuccess, FRestart and FRetry start as False, False and 0. FRetry is an Integer, so it can
    ''' hold a count, not just a flag.
    ''' </summary>
    Private FSuccess As Boolean

    Private FRestart As Boolean
    Private FRetry As Integer

    ''' <summary>
    ''' Text17 has no As clause, so it is typed Object and compiles only with Option Strict Off. Any
    ''' use of what is stored in it is late bound.
    ''' </summary>
    Private Text17
    Private Fcheck As Boolean     'check button use'
    Public FProgress As String
    ''' <summary>
    ''' TT is declared with Dim, so it is Private, and it holds Nothing until a RichTextBox is
    ''' created or assigned to it.
    ''' </summary>
    Dim TT As RichTextBox

    Dim FsexControl As Boolean

    Dim FTime3Control As Boolean

End Class
