Imports System.IO
Imports System.Threading

' Stand-in for the HidLibrary package, which talks to Windows' HID driver. Here each attached device
' is a folder: %TALLENIA_HID_DIR%\VID_PID (4 upper-case hex digits each, e.g. 04D8_F698 the unit,
' 04D8_F686 the micro-SD base, 04D8_003C the boot loader). Making the folder plugs the device in,
' removing it unplugs it. Files in a device folder: eeprom.bin (131072 bytes), status.bin (the 65
' bytes of the status reply), sms.txt (incoming SMS, one a line), product.txt (product string),
' version.txt (optional, hex digits) and log.txt (one line per report written, appended here).
'
' Reports: byte 0 of the written array is the command. Each write is answered with one reply of 65
' bytes, Data(0) = 0 (report ID) and Data(1..64) the answer; a later write replaces an unread reply.
'   &H80        EEPROM write: bytes 1, 2 address high, low; bytes 3..66 the 64-byte page
'   &H90        EEPROM read: bytes 1, 2 address high, low; reply Data(1..64) = the page
'   &H89        RAM read of address 9: reply = status.bin (byte 1 '#', bytes 3..19 as SetSinottico reads)
'   3, 7        closing command after an admin write, after a normal write (value 1)
'   &H11 (17)   boot loader
'   &H13 (19)   SD mode (value 35)
'   &H14 (20)   AN1 PT100 calibration       &H17 (23)  AN1 PT1000 calibration
'   &H15 (21)   AN2 PT100 calibration       &H18 (24)  AN2 PT1000 calibration
'   &H16 (22)   SMS poll: reply Data(1..) = first line of sms.txt (removed from it), zeros when none
'   &H19 (25)   relays = byte 1: stored in status.bin byte 7, reply Data(1) = byte 1
'   &H1A (26)   restart                     &H1B (27)  factory reset
'   &H1C (28)   back to USB mode (sent to the micro-SD base)
'   &H30..&H35  clock second, minute, hour, day, month, year (two digits) in byte 1
' Any other report is logged and answered, as the ones above without a reply of their own, with
' Data(1) = the command byte.
Namespace HidLibrary

    Public Enum DeviceMode
        NonOverlapped = 0
        Overlapped = 1
    End Enum

    Public Class HidDeviceData
        Public Enum ReadStatus
            Success = 0
            WaitTimedOut = 1
            WaitFail = 2
            NoDataRead = 3
            ReadError = 4
            NotConnected = 5
        End Enum

        Public Sub New(data As Byte(), status As ReadStatus)
            Me.Data = data
            Me.Status = status
        End Sub

        Public ReadOnly Property Data As Byte()
        Public ReadOnly Property Status As ReadStatus
    End Class

    Public Class HidDeviceAttributes
        Public Property Version As Integer
    End Class

    Public Class HidDevices
        ''' <summary>
        ''' The device whose folder exists under TALLENIA_HID_DIR, or none.
        ''' </summary>
        Public Shared Function Enumerate(vendorId As Integer, productId As Integer) As IEnumerable(Of HidDevice)
            Dim root As String = Environment.GetEnvironmentVariable("TALLENIA_HID_DIR")
            If String.IsNullOrEmpty(root) Then Return New HidDevice() {}
            Dim folder As String = Path.Combine(root, String.Format("{0:X4}_{1:X4}", vendorId, productId))
            Return If(Directory.Exists(folder), New HidDevice() {New HidDevice(folder)}, New HidDevice() {})
        End Function
    End Class

    Public Class HidDevice
        Implements IDisposable

        Private Const EepromSize As Integer = 131072
        Private Shared ReadOnly Names As New Dictionary(Of Integer, String) From {
            {3, "admin write end"}, {7, "write end"}, {&H11, "boot"}, {&H13, "sd mode"},
            {&H14, "an1 pt100 calibration"}, {&H15, "an2 pt100 calibration"}, {&H16, "sms poll"},
            {&H17, "an1 pt1000 calibration"}, {&H18, "an2 pt1000 calibration"}, {&H19, "relays"},
            {&H1A, "restart"}, {&H1B, "factory reset"}, {&H1C, "usb mode"}, {&H30, "clock second"},
            {&H31, "clock minute"}, {&H32, "clock hour"}, {&H33, "clock day"}, {&H34, "clock month"},
            {&H35, "clock year"}, {&H80, "eeprom write"}, {&H89, "status read"}, {&H90, "eeprom read"}}

        Private ReadOnly _folder As String
        Private ReadOnly _lock As New Object
        Private _reply As Byte()
        Private _monitor As Thread

        Public Event Inserted()
        Public Event Removed()

        Public Sub New(folder As String)
            _folder = folder
            Dim version As String = FilePath("version.txt")
            Attributes = New HidDeviceAttributes With {.Version = If(File.Exists(version), Convert.ToInt32(File.ReadAllText(version).Trim, 16), &H204)}
        End Sub

        Public ReadOnly Property Attributes As HidDeviceAttributes
        Public ReadOnly Property IsOpen As Boolean

        Public ReadOnly Property IsConnected As Boolean
            Get
                Return Directory.Exists(_folder)
            End Get
        End Property

        ''' <summary>
        ''' While True, a background thread looks at the folder every 500 ms, starting from "not
        ''' connected", and raises Inserted when it appears and Removed when it goes.
        ''' </summary>
        Public Property MonitorDeviceEvents As Boolean
            Get
                Return _monitor IsNot Nothing
            End Get
            Set(value As Boolean)
                If value = (_monitor IsNot Nothing) Then Return
                If Not value Then
                    _monitor = Nothing
                    Return
                End If
                _monitor = New Thread(AddressOf Watch) With {.IsBackground = True}
                _monitor.Start()
            End Set
        End Property

        Private Sub Watch()
            Dim self As Thread = Thread.CurrentThread
            Dim connected As Boolean = False
            Do
                Thread.Sleep(500)
                If _monitor IsNot self Then Return
                If IsConnected = connected Then Continue Do
                connected = Not connected
                If connected Then RaiseEvent Inserted() Else RaiseEvent Removed()
            Loop
        End Sub

        Public Sub OpenDevice()
            OpenDevice(DeviceMode.NonOverlapped, DeviceMode.NonOverlapped)
        End Sub

        Public Sub OpenDevice(readMode As DeviceMode, writeMode As DeviceMode)
            _IsOpen = IsConnected
        End Sub

        Public Sub CloseDevice()
            _IsOpen = False
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            MonitorDeviceEvents = False
            CloseDevice()
        End Sub

        ''' <summary>
        ''' The product string's bytes from product.txt; False when there is none.
        ''' </summary>
        Public Function ReadProduct(ByRef data As Byte()) As Boolean
            Dim product As String = FilePath("product.txt")
            data = If(File.Exists(product), File.ReadAllBytes(product), New Byte() {})
            Return data.Length > 0
        End Function

        Public Function Write(data As Byte()) As Boolean
            Return Write(data, 0)
        End Function

        ''' <summary>
        ''' Carries out the report and keeps its reply for Read; False when the device is gone, also
        ''' when it goes while the report is carried out (its files can no longer be reached).
        ''' </summary>
        Public Function Write(data As Byte(), timeout As Integer) As Boolean
            SyncLock _lock
                If Not IsConnected OrElse data Is Nothing OrElse data.Length < 2 Then Return False
                _IsOpen = True
                Try
                    _reply = Answer(data)
                Catch ex As IOException
                    Return False
                End Try
                Return True
            End SyncLock
        End Function

        Public Function Read() As HidDeviceData
            Return Read(100)
        End Function

        ''' <summary>
        ''' The reply to the last report written; NoDataRead after a short wait when there is none.
        ''' </summary>
        Public Function Read(timeout As Integer) As HidDeviceData
            For i As Integer = 0 To 1
                SyncLock _lock
                    If Not IsConnected Then Return New HidDeviceData(New Byte() {}, HidDeviceData.ReadStatus.NotConnected)
                    If _reply IsNot Nothing Then
                        Dim reply As Byte() = _reply
                        _reply = Nothing
                        Return New HidDeviceData(reply, HidDeviceData.ReadStatus.Success)
                    End If
                End SyncLock
                If i = 0 Then Thread.Sleep(Math.Min(Math.Max(timeout, 0), 100))
            Next
            Return New HidDeviceData(New Byte() {}, HidDeviceData.ReadStatus.NoDataRead)
        End Function

        Private Function FilePath(name As String) As String
            Return Path.Combine(_folder, name)
        End Function

        ''' <summary>
        ''' Logs the report, applies it to the folder's files and returns the 65-byte reply.
        ''' </summary>
        Private Function Answer(data As Byte()) As Byte()
            Dim command As Integer = data(0)
            Dim address As Integer = If(data.Length > 2, data(1) * 256 + data(2), 0)
            Dim name As String = Nothing
            If Not Names.TryGetValue(command, name) Then name = "unknown"
            Dim detail As String = If(command = &H80 OrElse command = &H90, "address " & address, String.Format("value 0x{0:X2}", data(1)))
            File.AppendAllText(FilePath("log.txt"), String.Format("{0:yyyy-MM-dd HH:mm:ss} cmd 0x{1:X2} {2} {3}", Now, command, detail, name) & vbLf)

            Dim reply(64) As Byte
            reply(1) = CByte(command)
            Select Case command
                Case &H80, &H90
                    Using eeprom As New FileStream(FilePath("eeprom.bin"), FileMode.OpenOrCreate)
                        If eeprom.Length < EepromSize Then eeprom.SetLength(EepromSize)
                        eeprom.Position = address
                        If command = &H80 Then eeprom.Write(data, 3, Math.Max(0, Math.Min(64, data.Length - 3))) Else eeprom.Read(reply, 1, 64)
                    End Using
                Case &H89, &H19
                    Dim status As String = FilePath("status.bin")
                    Dim frame As Byte() = If(File.Exists(status), File.ReadAllBytes(status), New Byte() {})
                    Array.Copy(frame, reply, Math.Min(frame.Length, reply.Length))
                    If command = &H19 Then
                        reply(7) = data(1)
                        File.WriteAllBytes(status, reply)
                        reply = New Byte(64) {}
                        reply(1) = data(1)
                    End If
                Case &H16
                    Dim sms As String = FilePath("sms.txt")
                    Dim lines As New List(Of String)(If(File.Exists(sms), File.ReadAllLines(sms), New String() {}))
                    reply(1) = 0
                    If lines.Count > 0 Then
                        Dim message As Byte() = System.Text.Encoding.ASCII.GetBytes(lines(0))
                        Array.Copy(message, 0, reply, 1, Math.Min(message.Length, 64))
                        lines.RemoveAt(0)
                        File.WriteAllLines(sms, lines)
                    End If
            End Select
            Return reply
        End Function

    End Class

End Namespace
