' Handles the USB HID side of Form1 for the device held in TALLENIA. Each of the three job classes
' sends one 65-byte request and waits for one reply. They share Form1.UsbBusy as a one-at-a-time
' gate: each job waits until the flag is clear, sets it, and clears it again on every return path.
' TimerStatus_Tick polls the device about once a second through USBWriteData and USBReadData,
' whose code lies outside this part. It passes the replies to Sinottico1 and HandleIncomingSms.
Imports System.Threading
Imports System.IO.Ports
Imports System
Imports HidLibrary
#Region "Usb/DataBase dependent procedures and functions"
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three delegates have the same (sender, EventArgs) shape as System.EventHandler; nothing
    ''' in this part of the class raises or subscribes to them.
    ''' </summary>
    Public Delegate Sub BootAttachedEventHandler(sender As Object, e As System.EventArgs)
    Public Delegate Sub UsbAttachedEventHandler(sender As Object, e As System.EventArgs)
    Public Delegate Sub UsbDetachedEventHandler(sender As Object, e As System.EventArgs)

    ''' <summary>
    ''' The values run from 0 to 2368 in steps of 64, giving 38 contiguous blocks. Each step is as
    ''' wide as the 64 bytes that ExecuteRead copies out of a reply. The highest block ends at 2432,
    ''' which still fits in the two address bytes that ExecuteRead sends.
    ''' </summary>
    Public Enum Indirizzi
        IMEI = 0
        PASSWORD = 64
        CREDIT = 128
        DINPUT_SETUP = 192
        USER1 = 256
        USER2 = 320
        USER3 = 384
        USER4 = 448
        USER5 = 512
        USER6 = 576
        USER7 = 640
        USER8 = 704
        SMS_INPUT1_CLOSE = 768
        SMS_INPUT1_OPEN = 832
        SMS_INPUT2_CLOSE = 896
        SMS_INPUT2_OPEN = 960
        SMS_INPUT3_CLOSE = 1024
        SMS_INPUT3_OPEN = 1088
        SMS_INPUT4_CLOSE = 1152
        SMS_INPUT4_OPEN = 1216
        SMS_INPUT5_CLOSE = 1280
        SMS_INPUT5_OPEN = 1344
        SMS_INPUT6_CLOSE = 1408
        SMS_INPUT6_OPEN = 1472
        SMS_INPUT7_CLOSE = 1536
        SMS_INPUT7_OPEN = 1600
        SMS_INPUT8_CLOSE = 1664
        SMS_INPUT8_OPEN = 1728
        SMS_RELAY1_CLOSE = 1792
        SMS_RELAY1_OPEN = 1856
        SMS_RELAY2_CLOSE = 1920
        SMS_RELAY2_OPEN = 1984
        SMS_RELAY3_CLOSE = 2048
        SMS_RELAY3_OPEN = 2112
        SMS_RELAY4_CLOSE = 2176
        SMS_RELAY4_OPEN = 2240
        SMS_POWER_FAIL = 2304
        SMS_POWER_OK = 2368
    End Enum


#Region "Usb data exchange"
    Public Enum usbmode
        USBMODE = 0
        SDMODE = 1
    End Enum
    Public Enum enbootmode
        none = 0
        p1mode = 1
        p2mode = 2
        unknow = 3
    End Enum

    Partial Friend Class EepromReadJob
        Public Address As Integer
        Public Form As Form1

        ''' <summary>
        ''' Returns the 64 bytes that ByteConversion.SubBytes takes from the reply starting at index
        ''' 1, or Nothing if no accepted reply arrives. A reply only counts when byte 61 of
        ''' report.Data equals 10; otherwise the whole request is written again.
        ''' </summary>
        Public Function ExecuteRead() As Byte()
            ' Polls every 100 ms and blocks the calling thread until another job clears UsbBusy.
            ' Every return below must reset the flag first, or every later job waits here for
            ' ever.
            While Form.UsbBusy
                Thread.Sleep(100)
            End While
            Form.UsbBusy = True
            If Form.TALLENIA IsNot Nothing AndAlso Form.TALLENIA.IsConnected Then
                ' Closing and reopening the device before each exchange starts every job on a
                ' freshly opened handle.
                Form.TALLENIA.CloseDevice()
                Form.TALLENIA.OpenDevice()
                Dim retry As Integer
                ' Dim buffer(64) gives 65 bytes, indices 0 to 64. Byte 0 is left at 0 and the
                ' command starts at byte 1.
                Dim buffer(64) As Byte
                buffer(1) = 4
                buffer(2) = ByteConversion.HighByte(Address)
                buffer(3) = ByteConversion.LowByte(Address)
                buffer(4) = 17
                retry = 0
                ' Trace: the write succeeds and the reply has byte 61 = 0, so retry becomes 1 and
                ' the request is written again. The write succeeds and Read returns Nothing, so
                ' retry becomes 2 and the job reads again. Nothing comes back a second time, so
                ' retry becomes 3, both loops end and the job returns Nothing.
                Do While retry < 3
                    If Form.TALLENIA.Write(buffer, 100) Then
                        ' Failed writes, empty reads and rejected replies all count towards the
                        ' limit of three attempts.
                        Do While retry < 3
                            Dim report As HidDeviceData = Form.TALLENIA.Read(1000)
                            If report IsNot Nothing Then
                                Do
                                    ' Only a Nothing report is retried. Any status other than
                                    ' Success ends the job at once with Nothing, without using the
                                    ' remaining attempts.
                                    Select Case report.Status
                                        Case HidDeviceData.ReadStatus.NoDataRead
                                            Form.UsbBusy = False
                                            Return Nothing
                                        Case HidDeviceData.ReadStatus.NotConnected
                                            Form.UsbBusy = False
                                            Return Nothing
                                        Case HidDeviceData.ReadStatus.ReadError, HidDeviceData.ReadStatus.WaitTimedOut, HidDeviceData.ReadStatus.WaitFail
                                            Form.UsbBusy = False
                                            Return Nothing
                                        Case HidDeviceData.ReadStatus.Success
                                            Exit Do
                                    End Select
                                Loop
                                ' A rejected reply leaves the inner loop with retry already
                                ' raised, so the outer loop sends the same buffer again instead of
                                ' reading once more.
                                If report.Data(61) <> 10 Then
                                    retry += 1
                                    Exit Do
                                End If
                                Form.UsbBusy = False
                                Return ByteConversion.SubBytes(report.Data, 1, 64)
                            End If
                            retry += 1
                        Loop
                    Else
                        retry += 1
                    End If
                Loop
                Form.UsbBusy = False
                Return Nothing
            End If
            Form.UsbBusy = False
            Return Nothing
        End Function
    End Class

    Friend Class TwoByteCommand
        Public FirstByte As Byte
        Public SecondByte As Byte
        Public Owner As Form1

        ''' <summary>
        ''' Sends FirstByte and SecondByte in bytes 1 and 2. It returns the same 64-byte slice as
        ''' ExecuteRead, but it does not check byte 61.
        ''' </summary>
        Public Function ExecuteTwoByte() As Byte()
            Dim retry As Integer
            While Owner.UsbBusy
                Thread.Sleep(100)
            End While
            Owner.UsbBusy = True
            If Owner.TALLENIA IsNot Nothing AndAlso Owner.TALLENIA.IsConnected Then
                Owner.TALLENIA.CloseDevice()
                Owner.TALLENIA.OpenDevice()
                Dim buffer(64) As Byte
                buffer(1) = FirstByte
                buffer(2) = SecondByte
                Do While retry < 3
                    If Owner.TALLENIA.Write(buffer, 100) Then
                        ' Resetting the counter after a successful write gives the reads a fresh
                        ' budget of three. Up to two failed writes before that therefore do not
                        ' shorten the wait for a reply.
                        retry = 0
                        Do While retry < 3
                            Dim report As HidDeviceData = Owner.TALLENIA.Read(1000)
                            If report IsNot Nothing Then
                                Do
                                    Select Case report.Status
                                        Case HidDeviceData.ReadStatus.NoDataRead
                                            Owner.UsbBusy = False
                                            Return Nothing
                                        Case HidDeviceData.ReadStatus.NotConnected
                                            Owner.UsbBusy = False
                                            Return Nothing
                                        Case HidDeviceData.ReadStatus.ReadError, HidDeviceData.ReadStatus.WaitTimedOut, HidDeviceData.ReadStatus.WaitFail
                                            Owner.UsbBusy = False
                                            Return Nothing
                                        Case HidDeviceData.ReadStatus.Success
                                            Exit Do
                                    End Select
                                Loop
                                Owner.UsbBusy = False
                                Return ByteConversion.SubBytes(report.Data, 1, 64)
                            End If
                            retry += 1
                        Loop
                        ' When three reads return Nothing, the job gives up without writing the
                        ' request again. This is unlike ExecuteRead, which sends the request once
                        ' more after a rejected reply.
                        Owner.UsbBusy = False
                        Return Nothing
                    End If
                    retry += 1
                Loop
                Owner.UsbBusy = False
                Return Nothing
            End If
            Owner.UsbBusy = False
            Return Nothing
        End Function
    End Class

    Friend Class SingleByteCommand
        Public CommandByte As Byte
        Public Owner As Form1

        ''' <summary>
        ''' Same gate and retry shape as ExecuteTwoByte, but only one command byte is sent.
        ''' </summary>
        Public Function ExecuteSingleByte() As Byte()
            Dim retry As Integer
            While Owner.UsbBusy
                Thread.Sleep(100)
            End While
            Owner.UsbBusy = True
            If Owner.TALLENIA IsNot Nothing AndAlso Owner.TALLENIA.IsConnected Then
                Owner.TALLENIA.CloseDevice()
                Owner.TALLENIA.OpenDevice()
                Dim buffer(64) As Byte
                buffer(1) = CommandByte
                Do While retry < 3
                    ' The write timeout here is 1000 ms, against 100 ms in the other two jobs.
                    If Owner.TALLENIA.Write(buffer, 1000) Then
                        retry = 0
                        Do While retry < 3
                            Dim report As HidDeviceData = Owner.TALLENIA.Read(1000)
                            If report IsNot Nothing Then
                                Do
                                    Select Case report.Status
                                        Case HidDeviceData.ReadStatus.NoDataRead
                                            Owner.UsbBusy = False
                                            Return Nothing
                                        Case HidDeviceData.ReadStatus.NotConnected
                                            Owner.UsbBusy = False
                                            Return Nothing
                                        Case HidDeviceData.ReadStatus.ReadError, HidDeviceData.ReadStatus.WaitTimedOut, HidDeviceData.ReadStatus.WaitFail
                                            Owner.UsbBusy = False
                                            Return Nothing
                                        Case HidDeviceData.ReadStatus.Success
                                            Exit Do
                                    End Select
                                Loop
                                Owner.UsbBusy = False
                                ' Returns report.Data as it is, without passing it through
                                ' ByteConversion.SubBytes as the other two jobs do.
                                Return report.Data
                            End If
                            retry += 1
                        Loop
                        Owner.UsbBusy = False
                        Return Nothing
                    End If
                    retry += 1
                Loop
                Owner.UsbBusy = False
                Return Nothing
            End If
            Owner.UsbBusy = False
            Return Nothing
        End Function
    End Class


#End Region
    ''' <summary>
    ''' Setting Interval on every tick means the first tick can use whatever interval the timer
    ''' started with; every later tick uses 1000 ms.
    ''' </summary>
    Private Async Sub TimerStatus_Tick(sender As Object, e As System.EventArgs) Handles TimerStatus.Tick
        TimerStatus.Interval = 1000
        ' Stopping the timer while the awaits run keeps a second tick from starting a parallel
        ' exchange. The Start at the end runs after the Try block on every path, including after a
        ' caught exception.
        TimerStatus.Stop()
        Dim m As Byte()
        Try
            ' Exit Try skips both exchanges, including the one at the end of the block, and goes
            ' straight to restarting the timer.
            If TALLENIA Is Nothing Then Exit Try
            ' The output write and status read only run while tab page 0 is shown and no job holds
            ' UsbBusy. The exchange further down runs whenever TALLENIA is set.
            If XtraTabControl1.SelectedTabPageIndex = 0 AndAlso Not UsbBusy Then
                ' tstat_busy is cleared only in the read branch, and only when a reply arrives;
                ' the write branch leaves it set.
                tstat_busy = True
                If (rchanged) Then
                    ' The flag is cleared before the await, so a change made to rstatus while the
                    ' write is in flight sets rchanged again and is sent on the next tick. If this
                    ' write returns Nothing, it is not repeated.
                    rchanged = False
                    m = Await USBWriteData(25, rstatus)
                    If Not (m Is Nothing) Then
                        Sinottico1.set_outputs(m(1))
                    End If
                Else
                    Dim r = Await USBReadData(9)
                    If Not (r Is Nothing) Then
                        ' Sinottico1 is only updated when byte 1 of the reply equals 35; any other
                        ' reply is ignored.
                        If (r(1) = 35) Then
                            Sinottico1.SetSinottico(r)
                        End If
                        tstat_busy = False
                    End If
                End If
            End If

            ' Runs on every tick that gets past the TALLENIA check, whichever tab is shown and
            ' whether or not UsbBusy was set a moment earlier.
            m = Await USBWriteData(22, rstatus)
            If Not (m Is Nothing) Then
                HandleIncomingSms(m)
            End If
        Catch ex As Exception
            ' Any exception from the exchanges is shown in a message box; the timer is restarted
            ' anyway, so polling goes on.
            MsgBox(ex.Message)
        End Try
        TimerStatus.Start()
    End Sub

End Class
#End Region
