' Stand-in for the Windows HID, SetupAPI and kernel32 calls that frmMain makes (hid.dll,
' setupapi.dll, kernel32.dll), which this machine lacks, and for the blood-pressure monitor behind
' them; Sleep waits as kernel32's does. It keeps their names, structures and constants. The monitor
' (vendor &H2828, product &H9001) is attached while the readings file that My.Settings.MonitorFile
' names exists (a relative path is taken beside the program); no file, no device. Each line of the
' file is one reading, in the order the monitor sends them (newest first):
'     zone date time SYS DIA pulse [flags]      e.g.  1 2025-03-14 08:30 262 95 72 IHB,MOVEMENT
' with the date as yyyy-MM-dd (MM-dd for a reading without a year) and the flags a comma list of
' IHB, HSD, MOVEMENT, PC, BBP (or -). A line "damaged N" makes the first N sendings of the memory
' after the device is opened arrive with a damaged checksum, as line noise would; "#" starts a comment.
' Output report byte 1 is the command: &HFF polls (the answer is one input report: a count, then up
' to seven bytes of the memory frame), &H5A asks for the memory (or, once it was sent, ends the
' session), &H5B asks for it again (the next &H5A sends it anew). The frame: &H5A, the zone 1 and
' zone 2 counts, eight bytes per reading (month with the low four year bits above it, day with the
' high three year bits above it, hour, minute, flags with the ninth systolic bit as bit 0, systolic,
' diastolic, pulse), six reserved bytes, the 16-bit sum of the reading bytes (high byte first) and
' the year base. When every reading has a year after 2000 and they lie within 15 years, the base is
' the earliest year less 2000 and the year bits hold the offset from it; otherwise the base is 0 and
' the year bits hold the year less 2000 (0: no year).
Imports System.Runtime.InteropServices

Public Module HidApi

    Public Const GENERIC_READ As Integer = &H80000000
    Public Const GENERIC_WRITE As Integer = &H40000000
    Public Const FILE_SHARE_READ As Integer = 1
    Public Const FILE_SHARE_WRITE As Integer = 2
    Public Const OPEN_EXISTING As Integer = 3
    Public Const FILE_FLAG_OVERLAPPED As Integer = &H40000000
    Public Const HidP_Input As Short = 0
    Public Const WAIT_OBJECT_0 As Integer = 0
    Public Const WAIT_TIMEOUT As Integer = &H102

    Public Structure HIDD_ATTRIBUTES
        Dim Size As Integer
        Dim VendorID As Short
        Dim ProductID As Short
        Dim VersionNumber As Short
    End Structure

    Public Structure HIDP_CAPS
        Dim Usage As Short
        Dim UsagePage As Short
        Dim InputReportByteLength As Short
        Dim OutputReportByteLength As Short
        Dim FeatureReportByteLength As Short
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Dim Reserved() As Short
        Dim NumberLinkCollectionNodes As Short
        Dim NumberInputButtonCaps As Short
        Dim NumberInputValueCaps As Short
        Dim NumberInputDataIndices As Short
        Dim NumberOutputButtonCaps As Short
        Dim NumberOutputValueCaps As Short
        Dim NumberOutputDataIndices As Short
        Dim NumberFeatureButtonCaps As Short
        Dim NumberFeatureValueCaps As Short
        Dim NumberFeatureDataIndices As Short
    End Structure

    Public Structure OVERLAPPED
        Dim Internal As Integer
        Dim InternalHigh As Integer
        Dim Offset As Integer
        Dim OffsetHigh As Integer
        Dim hEvent As Integer
    End Structure

    Public Structure SECURITY_ATTRIBUTES
        Dim nLength As Integer
        Dim lpSecurityDescriptor As Integer
        Dim bInheritHandle As Integer
    End Structure

    Public Structure SP_DEVICE_INTERFACE_DATA
        Dim cbSize As Integer
        Dim InterfaceClassGuid As Guid
        Dim Flags As Integer
        Dim Reserved As IntPtr
    End Structure

    Public Structure SP_DEVICE_INTERFACE_DETAIL_DATA
        Dim cbSize As Integer
        Dim DevicePath As String
    End Structure

    Public Structure SP_DEVINFO_DATA
        Dim cbSize As Integer
        Dim ClassGuid As Guid
        Dim DevInst As Integer
        Dim Reserved As Integer
    End Structure

    Private Const MonitorPath As String = "\\?\hid#vid_2828&pid_9001#1#{4d1e55b2-f16f-11cf-88cb-001111000030}"
    ' Made once, so that nothing is allocated between VarPtr and the copy into its buffer.
    Private ReadOnly MonitorPathBytes As Byte() = System.Text.Encoding.Default.GetBytes(MonitorPath & ChrW(0))
    Private Const ReportLength As Short = 9
    Private NextHandle As Integer = 100
    Private ReadOnly DeviceLists As New Dictionary(Of Integer, Boolean)
    Private ReadOnly DeviceHandles As New List(Of Integer)
    Private ReadOnly Events As New Dictionary(Of Integer, Boolean)
    Private ReadOnly InputReports As New Queue(Of Byte())
    Private ReadOnly Outgoing As New Queue(Of Byte)
    Private MemorySent As Boolean
    Private Sendings As Integer

    Private Function MonitorFile() As String
        Return IO.Path.Combine(Application.StartupPath, My.Settings.MonitorFile)
    End Function

    Private Function NewHandle() As Integer
        NextHandle += 1
        Return NextHandle
    End Function

    ''' <summary>The monitor's memory frame for the readings in the file.</summary>
    Private Function MemoryFrame() As Byte()
        Dim zones() As List(Of Integer()) = {Nothing, New List(Of Integer()), New List(Of Integer())}
        Dim damaged As Integer = 0
        Dim flagBits As New Dictionary(Of String, Integer) From {{"IHB", &H80}, {"HSD", &H20}, {"MOVEMENT", &H10}, {"PC", &H8}, {"BBP", &H4}}
        For Each line As String In IO.File.ReadAllLines(MonitorFile())
            Dim f() As String = line.Split(New Char() {" "c, ChrW(9)}, StringSplitOptions.RemoveEmptyEntries)
            If f.Length = 0 OrElse f(0).StartsWith("#") Then Continue For
            If f(0) = "damaged" Then
                damaged = CInt(f(1))
                Continue For
            End If
            Dim d() As String = f(1).Split("-"c)
            Dim t() As String = f(2).Split(":"c)
            Dim flags As Integer = 0
            If f.Length > 6 AndAlso f(6) <> "-" Then
                For Each name As String In f(6).Split(","c)
                    flags = flags Or flagBits(name.ToUpperInvariant())
                Next
            End If
            ' year (0: none), month, day, hour, minute, flags, SYS, DIA, pulse
            zones(CInt(f(0))).Add(New Integer() {If(d.Length = 3, CInt(d(0)), 0), CInt(d(d.Length - 2)), CInt(d(d.Length - 1)), CInt(t(0)), CInt(t(1)), flags, CInt(f(3)), CInt(f(4)), CInt(f(5))})
        Next
        Dim all As List(Of Integer()) = zones(1).Concat(zones(2)).ToList()
        Dim years As List(Of Integer) = all.Select(Function(r) r(0)).ToList()
        Dim base As Integer = 0
        If years.Count > 0 AndAlso years.Min() > 2000 AndAlso years.Max() - years.Min() <= 15 Then base = years.Min() - 2000
        Dim frame As New List(Of Byte) From {&H5A, CByte(zones(1).Count), CByte(zones(2).Count)}
        Dim sum As Integer = 0
        For Each r As Integer() In all
            Dim y As Integer = If(r(0) = 0, 0, r(0) - 2000 - base)
            Dim bytes() As Byte = {CByte((y And 15) << 4 Or r(1)), CByte((y >> 4) << 5 Or r(2)), CByte(r(3)), CByte(r(4)),
                                   CByte(r(5) Or (r(6) >> 8)), CByte(r(6) And 255), CByte(r(7)), CByte(r(8))}
            frame.AddRange(bytes)
            sum += bytes.Sum(Function(b) CInt(b))
        Next
        frame.AddRange(New Byte() {0, 0, 0, 0, 0, 0})
        If Sendings < damaged Then sum = sum Xor 1
        frame.AddRange(New Byte() {CByte((sum >> 8) And 255), CByte(sum And 255), CByte(base)})
        Sendings += 1
        Return frame.ToArray()
    End Function

    Public Function HidD_GetHidGuid(ByRef HidGuid As Guid) As Integer
        HidGuid = New Guid("4d1e55b2-f16f-11cf-88cb-001111000030")
        Return 1
    End Function

    ''' <summary>A device list: it holds the monitor when the readings file exists.</summary>
    Public Function SetupDiGetClassDevs(ByRef ClassGuid As Guid, ByVal Enumerator As String, ByVal hwndParent As Integer, ByVal Flags As Integer) As Integer
        Dim list As Integer = NewHandle()
        DeviceLists(list) = IO.File.Exists(MonitorFile())
        Return list
    End Function

    Public Function SetupDiEnumDeviceInterfaces(ByVal DeviceInfoSet As Integer, ByVal DeviceInfoData As Integer, ByRef InterfaceClassGuid As Guid, ByVal MemberIndex As Integer, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA) As Integer
        If Not (DeviceLists.ContainsKey(DeviceInfoSet) AndAlso DeviceLists(DeviceInfoSet) AndAlso MemberIndex = 0) Then Return 0
        DeviceInterfaceData.InterfaceClassGuid = InterfaceClassGuid
        DeviceInterfaceData.Flags = 1
        Return 1
    End Function

    ''' <summary>
    ''' Without a buffer it gives the size needed; with one (an address) it writes the device path,
    ''' ANSI and zero-ended, after the four-byte cbSize.
    ''' </summary>
    Public Function SetupDiGetDeviceInterfaceDetail(ByVal DeviceInfoSet As Integer, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA, ByVal DeviceInterfaceDetailData As Long, ByVal DeviceInterfaceDetailDataSize As Integer, ByRef RequiredSize As Integer, ByVal DeviceInfoData As Integer) As Integer
        If Not (DeviceLists.ContainsKey(DeviceInfoSet) AndAlso DeviceLists(DeviceInfoSet)) Then Return 0
        RequiredSize = 4 + MonitorPathBytes.Length
        If DeviceInterfaceDetailData = 0 OrElse DeviceInterfaceDetailDataSize < RequiredSize Then Return 0
        Marshal.Copy(MonitorPathBytes, 0, New IntPtr(DeviceInterfaceDetailData + 4), MonitorPathBytes.Length)
        Return 1
    End Function

    Public Function SetupDiDestroyDeviceInfoList(ByVal DeviceInfoSet As Integer) As Integer
        Return If(DeviceLists.Remove(DeviceInfoSet), 1, 0)
    End Function

    ''' <summary>Opens the monitor by its path while it is attached; opening it starts it afresh.</summary>
    Public Function CreateFile(ByVal lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As Integer, ByRef lpSecurityAttributes As SECURITY_ATTRIBUTES, ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal hTemplateFile As Integer) As Integer
        If lpFileName Is Nothing OrElse lpFileName.Split(ChrW(0))(0) <> MonitorPath OrElse Not IO.File.Exists(MonitorFile()) Then Return -1
        Dim handle As Integer = NewHandle()
        DeviceHandles.Add(handle)
        InputReports.Clear()
        Outgoing.Clear()
        MemorySent = False
        Sendings = 0
        Return handle
    End Function

    Public Function HidD_GetAttributes(ByVal HidDeviceObject As Integer, ByRef Attributes As HIDD_ATTRIBUTES) As Integer
        If Not DeviceHandles.Contains(HidDeviceObject) Then Return 0
        Attributes.VendorID = &H2828S
        Attributes.ProductID = &H9001S
        Attributes.VersionNumber = 1
        Return 1
    End Function

    Public Function HidD_GetPreparsedData(ByVal HidDeviceObject As Integer, ByRef PreparsedData As IntPtr) As Integer
        If Not DeviceHandles.Contains(HidDeviceObject) Then Return 0
        PreparsedData = New IntPtr(HidDeviceObject)
        Return 1
    End Function

    ''' <summary>Reports of nine bytes each way: the report ID, then eight data bytes.</summary>
    Public Function HidP_GetCaps(ByVal PreparsedData As IntPtr, ByRef Capabilities As HIDP_CAPS) As Integer
        If PreparsedData = IntPtr.Zero Then Return 0
        Capabilities.UsagePage = &HFF00S
        Capabilities.Usage = 1
        Capabilities.InputReportByteLength = ReportLength
        Capabilities.OutputReportByteLength = ReportLength
        Return &H110000
    End Function

    Public Function HidP_GetValueCaps(ByVal ReportType As Short, ByRef ValueCaps As Byte, ByRef ValueCapsLength As Short, ByVal PreparsedData As IntPtr) As Integer
        ValueCapsLength = 0
        Return &H110000
    End Function

    Public Function HidD_FreePreparsedData(ByRef PreparsedData As IntPtr) As Integer
        PreparsedData = IntPtr.Zero
        Return 1
    End Function

    ''' <summary>A manual-reset event (the only kind the program makes).</summary>
    Public Function CreateEvent(ByVal SecurityAttributes As Integer, ByVal bManualReset As Boolean, ByVal bInitialState As Boolean, ByVal lpName As String) As Integer
        Dim handle As Integer = NewHandle()
        Events(handle) = bInitialState
        Return handle
    End Function

    Public Function ResetEvent(ByVal hEvent As Integer) As Integer
        If Not Events.ContainsKey(hEvent) Then Return 0
        Events(hEvent) = False
        Return 1
    End Function

    ''' <summary>Nothing else here can signal an unsignaled event, so its wait runs out.</summary>
    Public Function WaitForSingleObject(ByVal hHandle As Integer, ByVal dwMilliseconds As Integer) As Integer
        If Events.ContainsKey(hHandle) AndAlso Events(hHandle) Then Return WAIT_OBJECT_0
        System.Threading.Thread.Sleep(dwMilliseconds)
        Return WAIT_TIMEOUT
    End Function

    ''' <summary>
    ''' Takes the next input report into the buffer that lpBuffer begins (the rest of the array is
    ''' reached from that first element) and signals the overlapped event; with none waiting, the
    ''' read stays pending.
    ''' </summary>
    Public Function ReadFile(ByVal hFile As Integer, ByRef lpBuffer As Byte, ByVal nNumberOfBytesToRead As Integer, ByRef lpNumberOfBytesRead As Integer, ByRef lpOverlapped As OVERLAPPED) As Integer
        If Not DeviceHandles.Contains(hFile) Then Return 0
        ResetEvent(lpOverlapped.hEvent)
        lpNumberOfBytesRead = 0
        If InputReports.Count = 0 Then Return 0
        Dim report() As Byte = InputReports.Dequeue()
        lpNumberOfBytesRead = Math.Min(nNumberOfBytesToRead, report.Length)
        For i As Integer = 0 To lpNumberOfBytesRead - 1
            System.Runtime.CompilerServices.Unsafe.Add(lpBuffer, i) = report(i)
        Next
        If Events.ContainsKey(lpOverlapped.hEvent) Then Events(lpOverlapped.hEvent) = True
        Return 1
    End Function

    ''' <summary>The monitor takes the command in the output report's first data byte.</summary>
    Public Function WriteFile(ByVal hFile As Integer, ByRef lpBuffer As Byte, ByVal nNumberOfBytesToWrite As Integer, ByRef lpNumberOfBytesWritten As Integer, ByVal lpOverlapped As Integer) As Integer
        If Not DeviceHandles.Contains(hFile) OrElse nNumberOfBytesToWrite < 2 Then Return 0
        Select Case System.Runtime.CompilerServices.Unsafe.Add(lpBuffer, 1)
            Case &HFF
                ' One input report: the count of frame bytes it carries, then the bytes.
                Dim report(ReportLength - 1) As Byte
                Do While report(1) < ReportLength - 2 AndAlso Outgoing.Count > 0
                    report(1) += CByte(1)
                    report(report(1) + 1) = Outgoing.Dequeue()
                Loop
                InputReports.Enqueue(report)
            Case &H5A
                Outgoing.Clear()
                If Not MemorySent Then
                    For Each b As Byte In MemoryFrame()
                        Outgoing.Enqueue(b)
                    Next
                End If
                MemorySent = Not MemorySent
            Case &H5B
                Outgoing.Clear()
                MemorySent = False
        End Select
        lpNumberOfBytesWritten = nNumberOfBytesToWrite
        Return 1
    End Function

    Public Function CancelIo(ByVal hFile As Integer) As Integer
        Return If(DeviceHandles.Contains(hFile), 1, 0)
    End Function

    Public Sub Sleep(ByVal dwMilliseconds As Integer)
        System.Threading.Thread.Sleep(dwMilliseconds)
    End Sub

    Public Function CloseHandle(ByVal hObject As Integer) As Integer
        Return If(DeviceHandles.Remove(hObject) Or Events.Remove(hObject), 1, 0)
    End Function

End Module
