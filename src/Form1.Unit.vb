' Connects the form to the unit over USB HID and maps the unit's EEPROM pages to and from the
' form's panels. TimerUSB_Tick finds and opens three HID devices by vendor and product id. Their
' Inserted and Removed events set TALLENIA_mode and raise UsbAttached or UsbDetached, whose
' handlers clear the form, enable buttons for the mode and start a refresh. The USB helpers each
' run one write on a task, all but the EEPROM write followed by one blocking report read, and all
' share the TALLENIA handle, which is why the calibration handlers stop TimerStatus around them.
' LoadSettings spreads ReadedEeprom pages 0 to 350 over the controls, and WriteSettings builds a
' new page image from the controls in the same layout. SetLanguage applies the chosen resource set
' to menus, buttons and child panels and stores the index in My.Settings, the same setting
' ControlloCommandLine writes from the command line.
Imports DevExpress.XtraEditors
Imports System.Threading
Imports HidLibrary
Imports TALLENIA.EEPROM_24LC1025

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Input Analogico 2 calibrazione avvenuta
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Async Sub Sinottico1_An2Calibrated(sender As Object, e As sinottico.CalibrationEventArgs) Handles Sinottico1.An2Calibrated
        ' The panel is disabled and status polling stopped so that no status request can run while
        ' the calibration command goes out and its reply is awaited. Both are restored at the end on
        ' every path, including when the unit is absent or disconnected. OK shows only on a reply.
        Sinottico1.Enabled = False
        TimerStatus.Stop()

        If TALLENIA IsNot Nothing Then
            If TALLENIA.IsConnected Then
                If (e.calib_mode = sinottico.CalibrationEventArgs.Cmode.PT100) Then
                    ' Command &H15 calibrates AN2 for PT100 and &H18 for PT1000, both with value
                    ' 1. Any report read successfully counts as OK; its contents are not checked.
                    If (Await USBWriteData(&H15, &H1)) IsNot Nothing Then
                        MsgBox("AN2 PT100 Calibration: OK!")
                    End If
                Else
                    If (Await USBWriteData(&H18, &H1)) IsNot Nothing Then
                        MsgBox("AN2 PT1000 Calibration: OK!")
                    End If
                End If
            End If
        End If

        ' MsgBox blocks until it is closed, so after a reply polling restarts only once the user
        ' dismisses the OK message. Without a reply it restarts at once and no message is shown.
        TimerStatus.Start()
        Sinottico1.Enabled = True

    End Sub

    ''' <summary>
    ''' Input Analogico 1 calibrazione avvenuta
    ''' </summary>
    Private Async Sub Sinottico1_An1Calibrated(sender As Object, e As sinottico.CalibrationEventArgs) Handles Sinottico1.An1Calibrated
        ' As for AN2: no status request runs while the command goes out.
        Sinottico1.Enabled = False
        TimerStatus.Stop()

        If TALLENIA IsNot Nothing AndAlso TALLENIA.IsConnected Then
            ' Command &H14 calibrates AN1 for PT100, &H17 for PT1000.
            If (e.calib_mode = sinottico.CalibrationEventArgs.Cmode.PT100) Then
                ' A result of Nothing, from a failed read or a lost connection, shows no message
                ' and raises no error.
                If (Await USBWriteData(&H14, &H1)) IsNot Nothing Then
                    MsgBox("AN1 PT100 Calibration: OK!")
                End If
            Else
                If (Await USBWriteData(&H17, &H1)) IsNot Nothing Then
                    MsgBox("AN1 PT1000 Calibration: OK!")
                End If
            End If
        End If

        TimerStatus.Start()
        Sinottico1.Enabled = True

    End Sub

    ''' <summary>
    ''' Relais Changed
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Sinottico1_RelaysChanged(sender As Object, e As sinottico.RelayEventArgs) Handles Sinottico1.RelaysChanged

        ' The handler only flags and stores the new relay state and sends nothing. A second change
        ' before rchanged and rstatus are picked up overwrites the first.
        rchanged = True
        rstatus = e.RelaysStatus

    End Sub

    ''' <summary>
    ''' command line control
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ControlloCommandLine()

        ' Command() returns the whole argument string, so only a single exact switch matches. For
        ' example "/en" selects English, while "/en /x" leaves the setting unchanged.
        Dim param As String = Command()

        Select Case param
            Case "/de"
                ' These indexes match SetLanguage: 0 German, 1 English, 2 French, 3 Italian. The
                ' value is saved at once so it holds at the next start.
                My.Settings.Localization = 0
                My.Settings.Save()
            Case "/en"
                My.Settings.Localization = 1
                My.Settings.Save()
            Case "/fr"
                My.Settings.Localization = 2
                My.Settings.Save()
            Case "/it"
                My.Settings.Localization = 3
                My.Settings.Save()
        End Select

    End Sub

    ''' <summary>
    ''' set the current language and other gui strings
    ''' </summary>
    ''' <param name="index">the language index</param>
    ''' <remarks></remarks>
    Private Sub SetLanguage(ByVal index As Integer)

        Select Case index
            Case 0
                CurrentLanguage = _germanResources
            Case 1
                CurrentLanguage = _englishResources
            Case 2
                CurrentLanguage = _frenchResources
            Case 3
                CurrentLanguage = _italianResources
            Case Else
                ' Any index outside 0..3, such as a stored 7, falls back to English. Index is
                ' reset to 1 so that the menu checks and the saved setting below agree with the
                ' resources in use.
                index = 1
                CurrentLanguage = _englishResources
        End Select

        ' Periodic_sms1 takes the numeric index, while the other panels take the resource set at
        ' the end.
        Periodic_sms1.SetLanguage(index)

        ' Exactly one language item ends up checked, because index is now within 0..3.
        DeutschToolStripMenuItem.Checked = (index = 0)
        EnglishToolStripMenuItem.Checked = (index = 1)
        FrançaisToolStripMenuItem.Checked = (index = 2)
        ItalianoToolStripMenuItem.Checked = (index = 3)

        ' Saving here makes a menu choice persist as well, not only a command-line switch.
        My.Settings.Localization = index
        My.Settings.Save()

        With CurrentLanguage
            FileToolStripMenuItem.Text = .GetString("mnstr01")
            LoadToolStripMenuItem.Text = .GetString("mnstr02")
            SaveToolStripMenuItem.Text = .GetString("mnstr03")
            PrintToolStripMenuItem.Text = .GetString("mnstr04")
            ExitToolStripMenuItem.Text = .GetString("mnstr05")
            OptionToolStripMenuItem.Text = .GetString("mnstr06")
            AdvancedModeToolStripMenuItem.Text = .GetString("mnstr07")
            LanguageToolStripMenuItem.Text = .GetString("mnstr08")
            HelpToolStripMenuItem.Text = .GetString("mnstr09")
            UsersGuideToolStripMenuItem.Text = .GetString("mnstr10")
            QuickToolStripMenuItem.Text = .GetString("mnstr11")
            UpdatesToolStripMenuItem.Text = .GetString("mnstr12")
            AboutToolStripMenuItem.Text = .GetString("mnstr13")
            Button1Load.Text = .GetString("tsstr1")
            Button2Save.Text = .GetString("tsstr2")
            Button3Read.Text = .GetString("tsstr3")
            Button4Write.Text = .GetString("tsstr4")
            Button5Msd.Text = .GetString("tsstr5")
            Button6Usb.Text = .GetString("tsstr6")
            Button7UpdateFw.Text = .GetString("tsstr7")
            Button8Restart.Text = .GetString("tsstr8")
            Button9Factory.Text = .GetString("tsstr9")
            XtraTabPage1.Text = .GetString("tpstr1")
            XtraTabPage2.Text = .GetString("tpstr2")
            XtraTabPage3.Text = .GetString("tpstr3")
            XtraTabPage4.Text = .GetString("tpstr4")
            XtraTabPage5.Text = .GetString("tpstr5")
            XtraTabPage6.Text = .GetString("tpstr6")
            XtraTabPage7.Text = .GetString("tpstr7")
            XtraTabPage8.Text = .GetString("tpstr8")
            XtraTabPage9.Text = .GetString("tpstr9")
            ' Both group titles are shown in upper case.
            GroupBox1.Text = UCase(.GetString("urstr8"))
            SmsUsersPanel1.Text = UCase(.GetString("urstr9"))
            LabelSimCredit.Text = .GetString("opstr07")
            LabelSystemClock1.Text = .GetString("opstr08")
            ButtonSystemClock.Text = .GetString("opstr09")
            LabelSystemClock2.Text = .GetString("opstr10")
            LabelSequentialDelay1.Text = .GetString("opstr11")
            LabelSequentialDelay2.Text = .GetString("opstr12")
            ' The status text follows the live connection: systr7 only when the handle exists and
            ' is connected, systr8 otherwise.
            If TALLENIA IsNot Nothing Then
                If TALLENIA.IsConnected Then
                    UsbStatus.Text = .GetString("systr7")
                Else
                    UsbStatus.Text = .GetString("systr8")
                End If
            Else
                UsbStatus.Text = .GetString("systr8")
            End If
        End With

        ' The child panels get the resource set after the form's own strings are done.
        Sinottico1.SetLanguage(CurrentLanguage)
        Credit1.SetLanguage(CurrentLanguage)
        Inputs1.SetLanguage(CurrentLanguage)
        Aninputs1.SetLanguage(CurrentLanguage)
        Outputs1.SetLanguage(CurrentLanguage)
        SmsUsersPanel1.SetLanguage(CurrentLanguage)
        RingUsersPanel1.SetLanguage(CurrentLanguage)
        Powerfail1.SetLanguage(CurrentLanguage)

    End Sub

    ''' <summary>
    ''' Set the system language
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DeutschToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeutschToolStripMenuItem.Click

        SetLanguage(0)

    End Sub


    ''' <summary>
    ''' Set the system language
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub EnglishToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglishToolStripMenuItem.Click

        SetLanguage(1)

    End Sub


    ''' <summary>
    ''' Set the system language
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrançaisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FrançaisToolStripMenuItem.Click

        SetLanguage(2)

    End Sub


    ''' <summary>
    ''' Set the system language
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ItalianoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItalianoToolStripMenuItem.Click

        SetLanguage(3)

    End Sub

    ''' <summary>
    ''' Scrive via USB il contenuto dell'eeprom a partire da un determinato indirizzo
    ''' </summary>
    ''' <param name="address">Indirizzo in Eeprom: Pagina</param>
    ''' <param name="data">byte da scrivere</param>
    ''' <returns>true se ok</returns>
    ''' <remarks></remarks>
    Private Function USBWriteEeprom(ByVal address As Integer, ByVal data As Byte()) As Task(Of Boolean)

        ' The work runs on a pool thread so the UI is not held during the HID write. The result is
        ' True as soon as Write returns, with no reply read, and False when the handle is missing
        ' or not connected.
        Return Task.Factory.StartNew(Function()

                                         If TALLENIA IsNot Nothing Then
                                             ' cmd(66) declares 67 bytes (indexes 0..66). Byte 0
                                             ' is the command, bytes 1 and 2 the address (high,
                                             ' low), and the 64-byte page starts at byte 3.
                                             Dim cmd(66) As Byte
                                             cmd(0) = &H80 ' 128 Write Eeprom request
                                             cmd(1) = ByteConversion.HighByte(address)
                                             cmd(2) = ByteConversion.LowByte(address)
                                             ' data must be at most 64 bytes, or the copy runs
                                             ' past index 66, throws and faults the task. Shorter
                                             ' data leaves the remaining bytes zero.
                                             Array.Copy(data, 0, cmd, 3, data.Length)

                                             If TALLENIA.IsConnected Then

                                                 TALLENIA.Write(cmd)
                                                 Return True

                                             End If

                                         End If

                                         Return False

                                     End Function)

    End Function

    ''' <summary>
    ''' Legge la riga richiesta
    ''' </summary>
    ''' <returns>Pagina letta</returns>
    ''' <remarks></remarks>
    Private Function USBReadEeprom(ByVal address As Integer) As Task(Of Byte())

        Return Task.Factory.StartNew(Function()

                                         If TALLENIA IsNot Nothing Then
                                             ' The buffer holds 65 bytes; only the command and the
                                             ' address are set, and the rest stays zero.
                                             Dim cmd(64) As Byte
                                             cmd(0) = &H90  ' 0x90 (144) EEPROM_READ
                                             cmd(1) = ByteConversion.HighByte(address)
                                             cmd(2) = ByteConversion.LowByte(address)

                                             If TALLENIA.IsConnected Then

                                                 TALLENIA.Write(cmd)
                                                 ' Read waits for the next input report, and that
                                                 ' report is taken as the reply to this write.
                                                 Dim report As HidDeviceData = TALLENIA.Read()

                                                 If report.Status = HidDeviceData.ReadStatus.Success Then
                                                     ' Byte 0 of the report is left out, as in
                                                     ' EepromReadJob: the page is the 64 bytes after it.
                                                     Return ByteConversion.SubBytes(report.Data, 1, 64)

                                                 End If

                                             End If

                                         End If

                                         ' Nothing is returned for a missing handle, a lost
                                         ' connection or a failed read, so callers must check
                                         ' before indexing.
                                         Return Nothing

                                     End Function)

    End Function

    ''' <summary>
    ''' Send byte via USB
    ''' </summary>
    ''' <param name="address">0x00 - 0xFF protocol's address byte</param>
    ''' <param name="value">Value byte to send</param>
    ''' <returns>null if fail</returns>
    ''' <remarks></remarks>
    Private Function USBWriteData(ByVal address As Byte, ByVal value As Byte) As Task(Of Byte())

        Return Task.Factory.StartNew(Function()

                                         If TALLENIA IsNot Nothing Then
                                             ' The first two bytes carry the protocol address and
                                             ' the value; for example, AN1 PT100 calibration sends
                                             ' address &H14 with value 1. The rest of the 65 bytes
                                             ' stay zero.
                                             Dim cmd(64) As Byte
                                             cmd(0) = address
                                             cmd(1) = value

                                             If TALLENIA.IsConnected Then

                                                 TALLENIA.Write(cmd)
                                                 ' Each call pairs its write with the next report
                                                 ' read, so two calls running at once could take each
                                                 ' other's reply.
                                                 Dim report As HidDeviceData = TALLENIA.Read()

                                                 ' The reply report is returned, its data from
                                                 ' byte 1. Nothing means no reply was read.
                                                 If report.Status = HidDeviceData.ReadStatus.Success Then
                                                     Return report.Data
                                                 End If

                                             End If

                                         End If

                                         Return Nothing

                                     End Function)

    End Function

    ''' <summary>
    ''' Invia il commando USB per richiedere il valore dell'indirizzo richiesto in Ram.
    ''' </summary>
    ''' <param name="address">0x00 - 0xFF indirizzo di memoria</param>
    ''' <returns>il report letto in caso di successo</returns>
    ''' <remarks></remarks>
    Private Function USBReadData(ByVal address As Byte) As Task(Of Byte())

        Return Task.Factory.StartNew(Function()

                                         If TALLENIA IsNot Nothing Then
                                             Dim cmd(64) As Byte
                                             ' For address &H05 the command byte is &H85 (128 +
                                             ' 5), and byte 1 repeats the address.
                                             cmd(0) = &H80 + address  ' 0x80 (128) READ_RAM_FLAG
                                             cmd(1) = address

                                             If TALLENIA.IsConnected Then

                                                 TALLENIA.Write(cmd)
                                                 Dim report As HidDeviceData = TALLENIA.Read()

                                                 If report.Status = HidDeviceData.ReadStatus.Success Then
                                                     ' The whole report is returned and the caller picks
                                                     ' the bytes it needs.
                                                     Return report.Data
                                                 End If

                                             End If

                                         End If

                                         Return Nothing

                                     End Function)

    End Function

    ''' <summary>
    ''' SMS receive handle
    ''' </summary>
    ''' <param name="data">the data</param>
    ''' <remarks></remarks>
    Public Sub HandleIncomingSms(ByVal data As Byte())

        Dim sms As String

        Try

            ' Carriage returns become spaces so that a multi-line message logs on one line.
            sms = ByteConversion.BytesToAsciiWithReturn(data)
            sms = sms.Replace(vbCr, " ")
            If (sms.Length > 0) Then

                For Each x As SmsUsersPanel.User In SmsUsersPanel1.GetUsersList

                    ' Each user's trimmed number is replaced, wherever it appears, by the number,
                    ' a space, the name and a space. For example, "+3912345" becomes "+3912345
                    ' Name ".
                    sms = sms.Replace(x.Number.Trim, String.Concat(x.Number, " ", x.Name, " "))

                Next

                If sms.StartsWith("I") Then
                    sms = sms.Substring(1, sms.Length - 1)
                    Sinottico1.PrintLog(String.Concat(CurrentLanguage.GetString("work7"), sms, "..."))
                ElseIf sms.StartsWith("S") Then
                    sms = sms.Substring(1, sms.Length - 1)
                    Sinottico1.PrintLog(String.Concat(CurrentLanguage.GetString("work8"), sms, "..."))
                ElseIf sms.StartsWith("C") Then
                    Sinottico1.PrintLog(sms)
                ElseIf sms.StartsWith("R") Then
                    Sinottico1.PrintLog(sms)
                ElseIf sms.StartsWith("U") Then
                    Sinottico1.PrintLog(sms)
                End If

            End If

        Catch ex As Exception
            ' A conversion or replacement error is written to the console only; nothing reaches
            ' the log panel.
            Console.WriteLine(String.Concat("lettura sms", ex.Message))
        End Try

    End Sub

    ''' <summary>
    ''' Load settings into GUI controls
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadSettings()

        ' Page 0 holds the IMEI in bytes 1..15 and the purchase date in bytes 16..25.
        ' WriteSettings fills in the date on the first save when it is empty.
        imei = BytesToAscii(SubBytes(ReadedEeprom.Pages(0).ToBytes, 1, 15))
        purchase = BytesToAscii(SubBytes(ReadedEeprom.Pages(0).ToBytes, 16, 10))
        Sinottico1.setinfo(imei, purchase)

        ' The password is the first 4 bytes of page 1, padded with '0' on the right when the text
        ' is short; for example "12" shows as "1200".
        PasswordTextbox1.Text = BytesToAscii(SubBytes(ReadedEeprom.Pages(1).ToBytes, 0, 4)).PadRight(4, "0"c)

        Credit1.SetCredit(ReadedEeprom.Pages(2).ToBytes)
        Inputs1.SetSettings(ReadedEeprom.Pages(3).ToBytes)
        Aninputs1.SetSettings(ReadedEeprom.Pages(4).ToBytes)

        ' Page 5 byte 1 is the value WriteSettings takes from NumericUpDown1.
        set_numeric_safevalue(NumericUpDown1, ReadedEeprom.Pages(5).byte01)

        Powerfail1.SetUserEnabled(ReadedEeprom.Pages(6).byte00)
        Inputs1.SetLogicByte(ReadedEeprom.Pages(6).byte01)
        ' Page 6 holds: byte 0 the power-fail users, byte 1 the input logic, and bytes 2..8 the
        ' seven periodic SMS bytes.
        Periodic_sms1.SetPeriodicSms(SubBytes(ReadedEeprom.Pages(6).ToBytes, 2, 7))

        SmsUsersPanel1.Clear()
        SmsUsersPanel1.ClearUserList()

        ' Pages 8 to 15 hold the eight SMS users, one per page. All are added before
        ' Populate_Users builds the list.
        For x = 8 To 15
            SmsUsersPanel1.Add_UserBytes(ReadedEeprom.Pages(x).ToBytes())
        Next

        SmsUsersPanel1.Populate_Users()

        ' Pages 16..31 pair close and open texts for inputs 1..8: input n uses page 14+2n for
        ' close and 15+2n for open. For example, input 8 uses pages 30 and 31.
        Inputs1.DigitalInput1.SetInputCloseBytes(ReadedEeprom.Pages(16).ToBytes)
        Inputs1.DigitalInput1.SetInputOpenBytes(ReadedEeprom.Pages(17).ToBytes)
        Inputs1.DigitalInput2.SetInputCloseBytes(ReadedEeprom.Pages(18).ToBytes)
        Inputs1.DigitalInput2.SetInputOpenBytes(ReadedEeprom.Pages(19).ToBytes)
        Inputs1.DigitalInput3.SetInputCloseBytes(ReadedEeprom.Pages(20).ToBytes)
        Inputs1.DigitalInput3.SetInputOpenBytes(ReadedEeprom.Pages(21).ToBytes)
        Inputs1.DigitalInput4.SetInputCloseBytes(ReadedEeprom.Pages(22).ToBytes)
        Inputs1.DigitalInput4.SetInputOpenBytes(ReadedEeprom.Pages(23).ToBytes)
        Inputs1.DigitalInput5.SetInputCloseBytes(ReadedEeprom.Pages(24).ToBytes)
        Inputs1.DigitalInput5.SetInputOpenBytes(ReadedEeprom.Pages(25).ToBytes)
        Inputs1.DigitalInput6.SetInputCloseBytes(ReadedEeprom.Pages(26).ToBytes)
        Inputs1.DigitalInput6.SetInputOpenBytes(ReadedEeprom.Pages(27).ToBytes)
        Inputs1.DigitalInput7.SetInputCloseBytes(ReadedEeprom.Pages(28).ToBytes)
        Inputs1.DigitalInput7.SetInputOpenBytes(ReadedEeprom.Pages(29).ToBytes)
        Inputs1.DigitalInput8.SetInputCloseBytes(ReadedEeprom.Pages(30).ToBytes)
        Inputs1.DigitalInput8.SetInputOpenBytes(ReadedEeprom.Pages(31).ToBytes)

        ' Pages 32..39 hold, for each analog input, T1 then T2, each as a close page followed by
        ' an open page.
        Aninputs1.AnalogInput1.T1_set_smsbody(ReadedEeprom.Pages(32).ToBytes, ReadedEeprom.Pages(33).ToBytes)
        Aninputs1.AnalogInput1.T2_set_smsbody(ReadedEeprom.Pages(34).ToBytes, ReadedEeprom.Pages(35).ToBytes)
        Aninputs1.AnalogInput2.T1_set_smsbody(ReadedEeprom.Pages(36).ToBytes, ReadedEeprom.Pages(37).ToBytes)
        Aninputs1.AnalogInput2.T2_set_smsbody(ReadedEeprom.Pages(38).ToBytes, ReadedEeprom.Pages(39).ToBytes)

        ' Pages 40..47 hold the relays: relay n closes on page 38+2n and opens on 39+2n, so relay
        ' 4 uses pages 46 and 47.
        Outputs1.Set_R1close(ReadedEeprom.Pages(40).ToBytes)
        Outputs1.Set_R1open(ReadedEeprom.Pages(41).ToBytes)
        Outputs1.Set_R2close(ReadedEeprom.Pages(42).ToBytes)
        Outputs1.Set_R2open(ReadedEeprom.Pages(43).ToBytes)
        Outputs1.Set_R3close(ReadedEeprom.Pages(44).ToBytes)
        Outputs1.Set_R3open(ReadedEeprom.Pages(45).ToBytes)
        Outputs1.Set_R4close(ReadedEeprom.Pages(46).ToBytes)
        Outputs1.Set_R4open(ReadedEeprom.Pages(47).ToBytes)

        Powerfail1.Power_down_text = ReadedEeprom.Pages(48).ToBytes
        Powerfail1.Power_up_text = ReadedEeprom.Pages(49).ToBytes

        RingUsersPanel1.Clear()
        RingUsersPanel1.ClearUserList()
        ' Page 50 holds the ring mode; the ring users follow on pages 51 to 350.
        RingUsersPanel1.SetRingMode(ReadedEeprom.Pages(50).ToBytes)

        Dim numbers As Boolean

        ' Pages 51 to 350 are the 300 ring-user slots, matching the loop in WriteSettings. Only
        ' the first 16 bytes of each page are scanned.
        For i = 51 To 350

            Dim tmpbytes As Byte() = SubBytes(ReadedEeprom.Pages(i).ToBytes, 0, 16)
            For Each tmpbyte In tmpbytes
                ' &H30..&H39 are the ASCII digits and &H2B is '+'.
                If (tmpbyte >= &H30 And tmpbyte <= &H39) Or tmpbyte = &H2B Then numbers = True
            Next

            If numbers Then
                ' A page becomes a ring user only when its first byte is a digit or '+'. Any other
                ' page is replaced by a new Page in ReadedEeprom itself, not merely skipped.
                If tmpbytes(0) >= &H30 And tmpbytes(0) <= &H39 Or tmpbytes(0) = &H2B Then
                    RingUsersPanel1.Add_UserBytes(ReadedEeprom.Pages(i).ToBytes())
                Else
                    ' c'è un solo carattere valido ma non è un numero
                    ReadedEeprom.Pages(i) = New EEPROM_24LC1025.Page
                End If
            Else
                ' non c'è nessun numero, blank page
                ReadedEeprom.Pages(i) = New EEPROM_24LC1025.Page
            End If

        Next

        RingUsersPanel1.Populate_Users()

    End Sub

    ''' <summary>
    ''' Read the settings from GUI controls
    ''' </summary>
    ''' <remarks></remarks>
    Private Function WriteSettings() As EEPROM_24LC1025

        ' The result starts as a new image, so any page not set below keeps what the new object
        ' holds. This includes page 0 unless the purchase date is written.
        Dim r As New EEPROM_24LC1025

        Try

            ' The date is written only outside admin mode and only while no purchase date was
            ' read. It goes in as 8 ASCII characters, dd/MM/yy, at bytes 16..23 of page 0.
            If adminmode = False Then
                If purchase = "" Then

                    ' first time only: write date to "data di acquisto"

                    Dim bytes As Byte() = System.Text.Encoding.ASCII.GetBytes(Now.ToString("dd/MM/yy"))
                    ' Page 0 is copied from what was read, so the IMEI is kept.
                    Dim tmpPage As Byte() = ReadedEeprom.Pages(0).ToBytes.Clone

                    For index = 16 To 23
                        tmpPage(index) = bytes(index - 16)
                    Next

                    r.Pages(0).SetBytes(tmpPage)

                    ' The flag marks that this save wrote the purchase date.
                    firstStart = True

                End If
            End If

            ' The password is written as ASCII into a 64-byte buffer.
            r.Pages(1).SetBytes(AsciiToBytes(PasswordTextbox1.Text, 64))
            r.Pages(2).SetBytes(Credit1.GetCredit)
            r.Pages(3).SetBytes(Inputs1.GetSettings)
            r.Pages(4).SetBytes(Aninputs1.GetSettings)
            ' Page 5 byte 0 is always 1 here, and byte 1 is the value LoadSettings reads back into
            ' NumericUpDown1.
            r.Pages(5).byte00 = 1

            ' Convert.ToByte rounds the decimal and throws above 255; the Catch below reports that
            ' error.
            r.Pages(5).byte01 = Convert.ToByte(NumericUpDown1.Value)

            r.Pages(6).byte00 = Powerfail1.GetUserEnabled
            r.Pages(6).byte01 = Inputs1.GetLogicByte
            ' Periodic bytes 0..6 go to page 6 bytes 2..8, the same slice that LoadSettings reads.
            r.Pages(6).byte02 = Periodic_sms1.GetPeriodicSms(0)
            r.Pages(6).byte03 = Periodic_sms1.GetPeriodicSms(1)
            r.Pages(6).byte04 = Periodic_sms1.GetPeriodicSms(2)
            r.Pages(6).byte05 = Periodic_sms1.GetPeriodicSms(3)
            r.Pages(6).byte06 = Periodic_sms1.GetPeriodicSms(4)
            r.Pages(6).byte07 = Periodic_sms1.GetPeriodicSms(5)
            r.Pages(6).byte08 = Periodic_sms1.GetPeriodicSms(6)

            ' SMS users 0..7 go to pages 8..15.
            r.Pages(8).SetBytes(SmsUsersPanel1.GetUsers(0))
            r.Pages(9).SetBytes(SmsUsersPanel1.GetUsers(1))
            r.Pages(10).SetBytes(SmsUsersPanel1.GetUsers(2))
            r.Pages(11).SetBytes(SmsUsersPanel1.GetUsers(3))
            r.Pages(12).SetBytes(SmsUsersPanel1.GetUsers(4))
            r.Pages(13).SetBytes(SmsUsersPanel1.GetUsers(5))
            r.Pages(14).SetBytes(SmsUsersPanel1.GetUsers(6))
            r.Pages(15).SetBytes(SmsUsersPanel1.GetUsers(7))

            r.Pages(16).SetBytes(Inputs1.DigitalInput1.GetInputCloseBytes)
            r.Pages(17).SetBytes(Inputs1.DigitalInput1.GetInputOpenBytes)
            r.Pages(18).SetBytes(Inputs1.DigitalInput2.GetInputCloseBytes)
            r.Pages(19).SetBytes(Inputs1.DigitalInput2.GetInputOpenBytes)
            r.Pages(20).SetBytes(Inputs1.DigitalInput3.GetInputCloseBytes)
            r.Pages(21).SetBytes(Inputs1.DigitalInput3.GetInputOpenBytes)
            r.Pages(22).SetBytes(Inputs1.DigitalInput4.GetInputCloseBytes)
            r.Pages(23).SetBytes(Inputs1.DigitalInput4.GetInputOpenBytes)
            r.Pages(24).SetBytes(Inputs1.DigitalInput5.GetInputCloseBytes)
            r.Pages(25).SetBytes(Inputs1.DigitalInput5.GetInputOpenBytes)
            r.Pages(26).SetBytes(Inputs1.DigitalInput6.GetInputCloseBytes)
            r.Pages(27).SetBytes(Inputs1.DigitalInput6.GetInputOpenBytes)
            r.Pages(28).SetBytes(Inputs1.DigitalInput7.GetInputCloseBytes)
            r.Pages(29).SetBytes(Inputs1.DigitalInput7.GetInputOpenBytes)
            r.Pages(30).SetBytes(Inputs1.DigitalInput8.GetInputCloseBytes)
            r.Pages(31).SetBytes(Inputs1.DigitalInput8.GetInputOpenBytes)

            r.Pages(32).SetBytes(Aninputs1.AnalogInput1.T1_get_smsbody_close)
            r.Pages(33).SetBytes(Aninputs1.AnalogInput1.T1_get_smsbody_open)
            r.Pages(34).SetBytes(Aninputs1.AnalogInput1.T2_get_smsbody_close)
            r.Pages(35).SetBytes(Aninputs1.AnalogInput1.T2_get_smsbody_open)
            r.Pages(36).SetBytes(Aninputs1.AnalogInput2.T1_get_smsbody_close)
            r.Pages(37).SetBytes(Aninputs1.AnalogInput2.T1_get_smsbody_open)
            r.Pages(38).SetBytes(Aninputs1.AnalogInput2.T2_get_smsbody_close)
            r.Pages(39).SetBytes(Aninputs1.AnalogInput2.T2_get_smsbody_open)

            r.Pages(40).SetBytes(Outputs1.Get_R1close)
            r.Pages(41).SetBytes(Outputs1.Get_R1open)
            r.Pages(42).SetBytes(Outputs1.Get_R2close)
            r.Pages(43).SetBytes(Outputs1.Get_R2open)
            r.Pages(44).SetBytes(Outputs1.Get_R3close)
            r.Pages(45).SetBytes(Outputs1.Get_R3open)
            r.Pages(46).SetBytes(Outputs1.Get_R4close)
            r.Pages(47).SetBytes(Outputs1.Get_R4open)

            r.Pages(48).SetBytes(Powerfail1.Power_down_text)
            r.Pages(49).SetBytes(Powerfail1.Power_up_text)
            r.Pages(50).SetBytes(RingUsersPanel1.GetRingModeBytes)

            ' Ring user i goes to page i+51, so user 0 lands on page 51 and user 299 on page 350.
            For i = 0 To 299
                r.Pages(i + 51).SetBytes(RingUsersPanel1.GetUsers(i))
            Next

        Catch ex As Exception
            ' After the message, r is still returned, holding the pages that were set before the
            ' failure.
            MsgBox(String.Concat("WriteSettings: ", ex.Message), MsgBoxStyle.Critical, "Error")
        End Try

        Return r

    End Function

    ''' <summary>
    ''' Clear Gui controls
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearForm()

        ' Each control is reset through InvokeControl; the page data in ReadedEeprom is not
        ' touched.
        InvokeControl(Of PasswordTextbox)(PasswordTextbox1, Sub(p) p.Text = "")
        InvokeControl(Of SmsUsersPanel)(SmsUsersPanel1, Sub(p) p.Clear())
        InvokeControl(Of Inputs)(Inputs1, Sub(p) p.Clear())
        InvokeControl(Of aninputs)(Aninputs1, Sub(p) p.Clear())
        InvokeControl(Of Outputs)(Outputs1, Sub(p) p.Clear())

    End Sub

    ''' <summary>
    ''' set enabele buttons
    ''' </summary>
    ''' <param name="status"></param>
    ''' <remarks></remarks>
    Private Sub ButtonsEnabled(ByVal status As Boolean, Optional ByVal sdmode As Boolean = False)

        Button1Load.Enabled = 1 And Not sdmode
        Button2Save.Enabled = 1 And Not sdmode
        LoadToolStripMenuItem.Enabled = 1 And Not sdmode
        SaveToolStripMenuItem.Enabled = 1 And Not sdmode
        PrintToolStripMenuItem.Enabled = 1 And Not sdmode
            ' In SD mode only the USB button is shown, enabled when status is True, and the read,
            ' write, update, restart and factory buttons stay off. In normal mode the MSD button
            ' shows instead, and the device buttons follow status.
            Button3Read.Enabled = status And Not sdmode
            Button4Write.Enabled = status And Not sdmode
            Button5Msd.Visible = Not sdmode
            Button5Msd.Enabled = Not sdmode And status
            Button6Usb.Visible = sdmode
            Button6Usb.Enabled = sdmode And status
            Button7UpdateFw.Enabled = status And Not sdmode
            Button8Restart.Enabled = status And Not sdmode
            Button9Factory.Enabled = status And Not sdmode

    End Sub

    ''' <summary>
    ''' Progress bar reset
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub progress_reset()

        ' The bar has 350 steps, the same as the last page index used by LoadSettings and
        ' WriteSettings.
        ProgressBarControl1.Properties.Maximum = 350
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.EditValue = 0

    End Sub

    Private Sub TimerUSB_Tick(sender As Object, e As EventArgs) Handles TimerUSB.Tick

        ' From the first tick on, the timer fires every second, whatever interval it started with.
        TimerUSB.Interval = 1000

        ' Each handle is searched for only while it is Nothing. A device that is found but does
        ' not open is disposed and the field reset, so the next tick tries again.
        If TALLENIA Is Nothing Then
            TALLENIA = HidDevices.Enumerate(&H4D8, &HF698).FirstOrDefault
            If TALLENIA IsNot Nothing Then
                ' MonitorDeviceEvents lets the handle raise the Inserted and Removed events
                ' handled below.
                TALLENIA.MonitorDeviceEvents = True
                TALLENIA.OpenDevice(DeviceMode.NonOverlapped, DeviceMode.NonOverlapped)
                If Not TALLENIA.IsOpen Then
                    TALLENIA.Dispose()
                    TALLENIA = Nothing
                End If
            End If
        End If

        ' The base device uses its own product id, and its Inserted event selects SD mode.
        If TALLENIA_BASE Is Nothing Then
            TALLENIA_BASE = HidDevices.Enumerate(&H4D8, &HF686).FirstOrDefault
            If TALLENIA_BASE IsNot Nothing Then
                TALLENIA_BASE.MonitorDeviceEvents = True
                TALLENIA_BASE.OpenDevice(DeviceMode.NonOverlapped, DeviceMode.NonOverlapped)
                If Not TALLENIA_BASE.IsOpen Then
                    TALLENIA_BASE.Dispose()
                    TALLENIA_BASE = Nothing
                End If
            End If
        End If

        ' The boot device follows the same find-open-or-discard pattern with a third product id.
        If TALLENIA_BOOT Is Nothing Then
            TALLENIA_BOOT = HidDevices.Enumerate(&H4D8, &H3C).FirstOrDefault
            If TALLENIA_BOOT IsNot Nothing Then
                TALLENIA_BOOT.MonitorDeviceEvents = True
                TALLENIA_BOOT.OpenDevice(DeviceMode.NonOverlapped, DeviceMode.NonOverlapped)
                If Not TALLENIA_BOOT.IsOpen Then
                    TALLENIA_BOOT.Dispose()
                    TALLENIA_BOOT = Nothing
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' TALLENIA inserted by user
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TALLENIA_Inserted() Handles TALLENIA.Inserted

        ' The mode must be set before raising, because Form1_UsbAttached branches on TALLENIA_mode.
        TALLENIA_mode = usbmode.USBMODE
        Raise(UsbAttachedEvent, Me, New EventArgs())

        If TALLENIA IsNot Nothing Then
            Sinottico1.SetUsbInfo("TALLENIA", 100, Hex(TALLENIA.Attributes.Version))
        End If

    End Sub

    ''' <summary>
    ''' TALLENIA removed by user
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TALLENIA_Removed() Handles TALLENIA.Removed

        ' Removal sets no mode; Form1_UsbDetached performs the same teardown for either device.
        Raise(UsbDetachedEvent, Me, New EventArgs())

    End Sub

    Private Sub Form1_UsbAttached(sender As Object, e As EventArgs) Handles Me.UsbAttached

        ' In every mode the form is cleared and all buttons are disabled first, before the mode
        ' decides what to turn back on.
        ClearForm()
        ButtonsEnabled(False)   ' disable all buttons 

        ' SD mode stops polling, fixes the tabs on the first page and enables only the USB button.
        If (TALLENIA_mode = usbmode.SDMODE) Then

            TimerStatus.Stop()
            XtraTabControl1.SelectedTabPageIndex = 0
            XtraTabControl1.Enabled = False
            ButtonsEnabled(True, True)  ' enabe all buttons for sd mode
            UsbStatus.Text = CurrentLanguage.GetString("systr7")
            UsbStatus.Image = My.Resources2.Resources.usb_on_16

        ElseIf (TALLENIA_mode = usbmode.USBMODE) Then

            ' In boot mode the handler waits 2 seconds on the UI thread, then sends address &H11
            ' with value 1 without awaiting the reply. The buttons stay disabled.
            If (bootmode = True) Then
                System.Threading.Thread.Sleep(2000)
                USBWriteData(&H11, 1)

            Else

                ButtonsEnabled(True)    ' activate buttons beside read and write
                ' Button3Refresh_Click is called directly, as if the user had pressed refresh.
                Button3Refresh_Click(sender, e)
                UsbStatus.Text = CurrentLanguage.GetString("systr7")
                UsbStatus.Image = My.Resources2.Resources.usb_on_16

            End If

        End If

    End Sub

    Private Sub Form1_UsbDetached(sender As Object, e As EventArgs) Handles Me.UsbDetached

        ' Teardown runs on every removal: buttons off, panels cleared, polling stopped and the USB
        ' info reset.
        ButtonsEnabled(False)   ' disactivate buttons
        ClearForm()
        TimerStatus.Stop()
        Sinottico1.Clear()
        UsbStatus.Text = CurrentLanguage.GetString("systr8")
        UsbStatus.Image = My.Resources2.Resources.usb_disconnected_16
        ClearForm()
        Sinottico1.SetUsbInfo("", "", "")
        ProgressBarControl1.EditValue = 0
        Sinottico1.SetUsbInfo("", "", "")

    End Sub

    Private Sub TALLENIA_BASE_Inserted() Handles TALLENIA_BASE.Inserted

        ' SD mode is set before raising, so that Form1_UsbAttached takes its SD branch.
        TALLENIA_mode = usbmode.SDMODE
        Raise(UsbAttachedEvent, Me, New EventArgs())

        If TALLENIA_BASE IsNot Nothing Then
            Sinottico1.SetUsbInfo("TALLENIA MICRO-SD", 100, Hex(TALLENIA_BASE.Attributes.Version))
        End If

    End Sub

    Private Sub TALLENIA_BASE_Removed() Handles TALLENIA_BASE.Removed

        Raise(UsbDetachedEvent, Me, New EventArgs())

    End Sub

End Class
