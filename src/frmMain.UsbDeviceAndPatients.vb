' Talks to a USB HID device and manages the patient records on the main form. FindTheHid finds the
' HID interface whose vendor and product IDs equal MyVendorID and MyProductID. It opens HIDHandle
' for synchronous WriteReport, plus ReadHandle with HIDOverlapped and EventObject for ReadReport,
' and Shutdown closes both. The report routines size their buffers from Capabilities, so
' FindTheHid must succeed first. The button handlers move PatientState between browsing (0),
' adding (1) and editing (2), and save or delete through the binding source and table adapter.
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pads a one-character string to two, as "7" gives "07"; empty and longer strings come back
    ''' unchanged.
    ''' </summary>
    Function Zeroatfirst(ByVal e As String) As String
        If e.Length = 1 Then
            Return "0" & e
        Else
            Return e
        End If
    End Function

    ''' <summary>
    ''' Turns an empty string into "0", so later numeric handling sees a digit; any other string is
    ''' returned as is.
    ''' </summary>
    Function IsZero(ByVal e As String) As String
        If e.Length = 0 Then
            Return "0"
        Else
            Return e
        End If
    End Function

    ''' <summary>
    ''' A byte as eight "0"/"1" characters, most significant bit first: 5 gives "00000101".
    ''' </summary>
    Function ByteToBin(ByVal e As Byte) As String
        Return Convert.ToString(e, 2).PadLeft(8, "0"c)
    End Function

    ''' <summary>
    ''' The value of a string of "0"/"1" characters, most significant bit first.
    ''' </summary>
    Function BinToByte(ByVal e As String) As Integer
        ' Convert.ToInt32 with base 2 throws FormatException on any character other than 0 or 1.
        ' The result is an Integer, so "100000000" gives 256, past the range of a byte.
        Return Convert.ToInt32(e, 2)
    End Function

    Public Function VarPtr(ByVal e As Object) As Long
        Dim gch As GCHandle = GCHandle.Alloc(e, GCHandleType.Pinned)
        Dim pObj As IntPtr = gch.AddrOfPinnedObject()
        gch.Free()
        Return pObj.ToInt64()
    End Function

    ''' <summary>
    ''' Returns True only when a matching device was found and its read handle, event and overlapped
    ''' structure were set up; otherwise MyDeviceDetected ends False or the device is left unopened.
    ''' </summary>
    Function FindTheHid() As Boolean
        Dim InterfaceIndex As Integer
        Dim DevInfo As Byte()
        Dim Buffer As Byte()
        Dim clsGuid As Guid
        MyDeviceDetected = False
        DeviceAttributes.VendorID = 0
        DeviceAttributes.ProductID = 0

        Security.lpSecurityDescriptor = 0

        Security.bInheritHandle = True
        Security.nLength = Len(Security)
        Result = HidD_GetHidGuid(clsGuid)
        ' &H12 combines DIGCF_PRESENT and DIGCF_DEVICEINTERFACE, so the set holds only HID
        ' interfaces that are plugged in now.
        DeviceInfoSet = SetupDiGetClassDevs(clsGuid, vbNullString, 0, &H12)
        InterfaceIndex = 0
        Dim iii As Boolean = False
        Do
            MyDeviceInterfaceData.cbSize = Marshal.SizeOf(MyDeviceInterfaceData)
            Result = SetupDiEnumDeviceInterfaces(DeviceInfoSet, 0, clsGuid,
                                                 InterfaceIndex, MyDeviceInterfaceData)

            MyDeviceInfoData.cbSize = Marshal.SizeOf(MyDeviceInfoData)
            ' With no buffer, this call only reports in Needed how many bytes the detail structure
            ' takes, so the buffer below can be sized.
            Result = SetupDiGetDeviceInterfaceDetail(DeviceInfoSet,
                                                     MyDeviceInterfaceData, 0, 0, Needed, 0)
            DetailData = Needed

            MyDeviceInterfaceDetailData.cbSize = Len(MyDeviceInterfaceDetailData)
            ReDim DetailDataBuffer(Needed)
            ' The detail structure begins with its cbSize field, which Windows checks before it
            ' fills in the device path.
            DetailDataBuffer(0) = MyDeviceInterfaceDetailData.cbSize

            Dim gchDetail As GCHandle = GCHandle.Alloc(DetailDataBuffer, GCHandleType.Pinned)
            Try
                Result = SetupDiGetDeviceInterfaceDetail(DeviceInfoSet,
                           MyDeviceInterfaceData, VarPtr(DetailDataBuffer), DetailData, Needed, 0)
            Finally
                gchDetail.Free()
            End Try
            ' A zero result also comes when InterfaceIndex has run past the last interface, which
            ' ends the search with no device.
            If Result = 0 Then
                Result = SetupDiDestroyDeviceInfoList(DeviceInfoSet)
                Exit Do
            End If
            ' Skips the four-byte cbSize at the start of the buffer, leaving the device path as
            ' ANSI text.
            DevicePathName = System.Text.Encoding.Default.GetString(DetailDataBuffer, 4, Needed - 4)

            HIDHandle = CreateFile(DevicePathName, GENERIC_READ + GENERIC_WRITE,
                                 FILE_SHARE_READ + FILE_SHARE_WRITE, Security,
                                OPEN_EXISTING, 0, 0)

            DeviceAttributes.Size = Marshal.SizeOf(DeviceAttributes)
            Result = HidD_GetAttributes(HIDHandle, DeviceAttributes)
            ' Only a device with both IDs equal is kept; any other interface handle is closed
            ' before the next index is tried.
            If DeviceAttributes.VendorID = MyVendorID And DeviceAttributes.ProductID = MyProductID Then
                MyDeviceDetected = True
            Else
                MyDeviceDetected = False
                Result = CloseHandle(HIDHandle)
            End If
            InterfaceIndex = InterfaceIndex + 1
            ' Stepping on to the next interface happens only while fewer than 50 indices have been
            ' used. Once InterfaceIndex reaches 50, the list is destroyed and the loop ends with
            ' iii still False.
            If InterfaceIndex < 50 Then
                If MyDeviceDetected = False Then
                    Continue Do
                End If

                Result = SetupDiDestroyDeviceInfoList(DeviceInfoSet)
                ReDim DevInfo(29)
                ReDim Buffer(1023)
                If MyDeviceDetected Then
                    iii = True
                    ' The preparsed data yields Capabilities, whose report byte lengths later size
                    ' the buffers in ReadReport and WriteReport; it is freed once they are read.
                    Result = HidD_GetPreparsedData(HIDHandle, PreparsedData)
                    Result = HidP_GetCaps(PreparsedData, Capabilities)
                    Result = HidP_GetValueCaps(HidP_Input, Buffer(0),
                                               Capabilities.NumberInputValueCaps, PreparsedData)
                    Result = HidD_FreePreparsedData(PreparsedData)

                    ' This second handle is opened with FILE_FLAG_OVERLAPPED, so ReadFile on it
                    ' can return at once and be awaited on EventObject.
                    ReadHandle = CreateFile(DevicePathName, GENERIC_READ + GENERIC_WRITE,
                                            FILE_SHARE_READ + FILE_SHARE_WRITE, Security,
                                          OPEN_EXISTING, FILE_FLAG_OVERLAPPED, 0)

                    If EventObject = 0 Then
                        ' Created as a manual-reset event that starts signalled, only once for the
                        ' life of the form, and reused for every read.
                        EventObject = CreateEvent(0, True, True, "")
                    End If

                    HIDOverlapped.Offset = 0
                    HIDOverlapped.OffsetHigh = 0
                    HIDOverlapped.hEvent = EventObject
                End If
            Else
                Result = SetupDiDestroyDeviceInfoList(DeviceInfoSet)
            End If
            Exit Do
        Loop

        Return iii
    End Function

    ''' <summary>
    ''' Closes the two handles that FindTheHid opens on the matched device.
    ''' </summary>
    Private Sub Shutdown()
        Result = CloseHandle(HIDHandle)
        Result = CloseHandle(ReadHandle)
    End Sub

    Private Sub ReadReport()
        Dim BytesRead As Integer
        Dim tempInputReportBuffer As Byte()

        Dim zzz = 0
        ReDim tempInputReportBuffer(Capabilities.InputReportByteLength - 1)



        ' The read is overlapped, so completion is seen through EventObject, not through this
        ' call's return.
        Result = ReadFile(ReadHandle, tempInputReportBuffer(0),
                    Capabilities.InputReportByteLength, BytesRead, HIDOverlapped)

        If Val(Text17) < 2000 Then
            Dim startvalue = zzz
            Result = WaitForSingleObject(EventObject, 6000)
            Dim endvalue = zzz
            Text17 = endvalue - startvalue
        End If

        Select Case Result
            Case WAIT_OBJECT_0
            Case WAIT_TIMEOUT
                ' On timeout the pending read is cancelled and both handles closed; FRestart set
                ' to True lets other code see the device was dropped.
                Result = CancelIo(ReadHandle)
                CloseHandle(HIDHandle)
                CloseHandle(ReadHandle)
                FRestart = True
                MyDeviceDetected = False
            Case Else
                MyDeviceDetected = False
        End Select

        Dim Index As Object

        '-----------------------------------------------------------------
        ' Save the input report data to InputReportData().
        '
        ' Ignore the first byte. It contains the Report ID, which isn't
        ' part of the data.
        '-----------------------------------------------------------------

        For Index = 1 To UBound(tempInputReportBuffer)
            ' Shifts each byte down by one, so a report of length 9 fills InputReportData(0) to
            ' (7).
            InputReportData(Index - 1) = tempInputReportBuffer(Index)
        Next Index
        ' The event is manual-reset, so without this it would stay signalled and the next wait
        ' would return at once.
        ResetEvent(EventObject)
    End Sub

    Private Sub WriteReport()
        Dim tempOutputReportBuffer() As Byte
        Dim Index As Short
        Dim BytesWritten As Integer

        '---------------------------------------------------------------
        ' Copy the Output report data from the array used by
        ' the program to the OutputReportBuffer array that's sent
        ' to the device.
        ' Ignore the report ID.
        '---------------------------------------------------------------

        ReDim tempOutputReportBuffer(Capabilities.OutputReportByteLength - 1)
        ' Report ID 0 goes in the first byte; OutputReportData(0) to (n-2) follow in bytes 1 to
        ' n-1.
        tempOutputReportBuffer(0) = 0

        For Index = 1 To Capabilities.OutputReportByteLength - 1
            tempOutputReportBuffer(Index) = OutputReportData(Index - 1)
        Next Index


        ' send data to a device
        BytesWritten = 0

        ' HIDHandle was opened without the overlapped flag, so this write blocks until the report
        ' is sent.
        Result = WriteFile(HIDHandle, tempOutputReportBuffer(0),
                  Capabilities.OutputReportByteLength, BytesWritten, 0)


    End Sub

    Private Sub PatientBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate pushes the focused box's edit into the row. Mono's EndEdit reads no box, so the
        ' boxes that code fills (name list, birth date, sex) are written to the row here. Fill then
        ' reloads the table as stored.
        Me.Validate()
        For Each box As TextBox In New TextBox() {ListUserTextBox, txtBirth, txtSex}
            box.DataBindings("Text").WriteValue()
        Next
        Me.PatientBindingSource.EndEdit()
        ' Update sends the added, changed and deleted Patient rows to the database.
        Me.PatientTableAdapter.Update(Me.PatientDataSet1.Patient)
        PatientTableAdapter.Fill(PatientDataSet1.Patient)
    End Sub


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while the splash screen shows for two seconds.
        Me.Hide()
        SplashScreen1.Show()
        Sleep(2000)
        SplashScreen1.Close()
        Me.Show()
        ' Mono's preview has a Print button that does nothing: it ends the preview with OK, which prints.
        ' Each showing of the preview starts with no result (Mono keeps the last OK, and closing would
        ' print) and with a controller of its own (Mono's print dialog leaves a printing one on the
        ' document, and Mono's preview prints through it instead of showing the pages).
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            AddHandler PrintPreviewDialog1.Controls.OfType(Of ToolBar)().First().ButtonClick, Sub(bar, click) If click.Button Is bar.Buttons(0) Then PrintPreviewDialog1.DialogResult = DialogResult.OK
            AddHandler PrintPreviewDialog1.VisibleChanged, Sub()
                                                               If Not PrintPreviewDialog1.Visible Then Return
                                                               PrintPreviewDialog1.DialogResult = DialogResult.None
                                                               PrintDocument1.PrintController = New PageImagePrintController()
                                                           End Sub
        End If

        Me.BPTempTableAdapter.Fill(Me.PatientMerge.BPTemp)
        Me.PatientTempTableAdapter.Fill(Me.PatientMerge.PatientTemp)
        Me.LanguageTableAdapter.Fill(Me.PatientDataSet2.Language)
        Me.Temp1TableAdapter.Fill(Me.PatientDataSet1.Temp1)
        Me.BPTableAdapter.Fill(Me.PatientDataSet1.BP)
        FsexControl = True
        Form2.Form2_Load(sender, e)
        Me.PatientTableAdapter.Fill(Me.PatientDataSet1.Patient)
        Try
            ' All four images share one Try, so a missing file skips the images after it and the
            ' form loads without them.
            btnPatient.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "\jpg\patient-01.bmp")
            btnGraph.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "\jpg\graph-02.bmp")

            btnTable.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "\jpg\table-02.bmp")

            PictureBox4.Image = System.Drawing.Bitmap.FromFile(Application.StartupPath + "\galdaviologo.jpg")
        Catch

        End Try

        ' The caption text comes from the Language row at the binding source's current position.
        Me.Text = Me.PatientDataSet2.Language.Rows(LanguageBindingSource.Position).Item("form_Caption").ToString
        ' Position is -1 when the Patient table is empty, so SBPWhere is only set when a patient
        ' is current.
        If PatientBindingSource.Position >= 0 Then
            ' Gives a filter on the current patient's ID, such as Patient_ID='P1' for patient P1.
            SBPWhere = "Patient_ID='" + PatientDataSet1.Patient.Rows(PatientBindingSource.Position).Item("Patient_ID").ToString + "'"
        End If
        SetAge()
        PatientState = 0
        ChangeState()

        btnstat1 = 0
        btnstat2 = 0
        btnstat11 = 0
        btnstat21 = 0
        StatIHB = 0
        StatMAP = 0
        StatBBP = 0
        FShowgraph = True
        FProgress = DisplayName("ProgressBar")
        TT = New RichTextBox
        FsexControl = True
        FTime3Control = True
    End Sub
    Private Sub PatientDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    ''' <summary>
    ''' Any exception while adding the row is swallowed, leaving the form in adding state.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Try
            PatientState = 1
            ChangeState()

            ' Mono's AddNew leaves the position where it was, so the new row is made current.
            PatientBindingSource.Position = PatientBindingSource.IndexOf(PatientBindingSource.AddNew())
            ComboBox4.SelectedIndex = 0
            First_nameTextBox.Focus()
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Stores the patient being added (PatientState 1) or edited (2) once Msg_P1_Btn_save is
    ''' answered Yes. A new patient needs a Patient_ID that no other patient has, because the
    ''' readings are kept under it.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim xMsg As String = ""
        Dim xTitle As String = ""
        Dim ID As String = Patient_IDTextBox.Text

        ' The check runs only for new patients. The ID<> term leaves out the new row itself, which
        ' AddNew already put in the table. So entering "P1" fails when another row already has
        ' Patient_ID P1, and an empty ID fails always.
        If PatientState = 1 And (ID = "" Or PatientDataSet1.Patient.Select("Patient_ID='" + ID + "' and ID<>" + PatientBindingSource.Current("ID").ToString).Length > 0) Then
            MsgBox(DisplayName("InputError"))
            Exit Sub
        End If
        GetLanguageString("Msg_P1_Btn_save", xMsg, xTitle)
        If MessageBox.Show(xMsg, xTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            ' The save handler does the validation, Update and Fill, and its Fill resets the
            ' position to the first row.
            PatientBindingNavigatorSaveItem_Click(sender, e)
            PatientState = 0
            ChangeState()
            ' Fill moved to the first row, so the saved patient is made current again.
            PatientBindingSource.Position = PatientBindingSource.Find("Patient_ID", ID)
        End If
    End Sub

    ''' <summary>
    ''' Edits are not checked for a duplicate Patient_ID in btnSave_Click, because PatientState 2
    ''' skips that test.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        PatientState = 2
        ChangeState()
        First_nameTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Deletes the current patient and, as Msg_P1_Btn_Del says, all the patient's readings, once
    ''' the question is answered Yes (No is the default button).
    ''' </summary>
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Dim xMsg As String = ""
        Dim xTitle As String = ""

        GetLanguageString("Msg_P1_Btn_Del", xMsg, xTitle)
        If MessageBox.Show(xMsg, xTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' The readings are deleted straight from Patient.mdb in the program folder, with the
            ' ID passed as a positional OleDb parameter.
            Dim MyConnect As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Patient.mdb")
            Dim MyCmd As New OleDb.OleDbCommand("delete from BP where Patient_ID=?", MyConnect)
            MyCmd.Parameters.AddWithValue("Patient_ID", Patient_IDTextBox.Text)
            MyConnect.Open()
            Try
                MyCmd.ExecuteNonQuery()
            Finally
                MyConnect.Close()
            End Try
            ' Refilling BP keeps the in-memory readings in step with the rows just deleted from
            ' the database.
            Me.BPTableAdapter.Fill(Me.PatientDataSet1.BP)

            ' RemoveCurrent only marks the patient row deleted; the save handler's Update then
            ' removes it from the database.
            PatientBindingSource.RemoveCurrent()
            PatientBindingNavigatorSaveItem_Click(sender, e)
            ChangeState()
        End If
    End Sub

End Class
