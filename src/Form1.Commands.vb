' Handles the main form's commands for a unit attached over USB HID. Reading fills an EEPROM image
' page by page and loads it into the tabs. Writing builds an image from the controls and sends it
' back, and that image becomes the baseline. A background loop compares the current controls
' against the baseline every 100 ms and colours the Write button. Other parts of the code print a
' monospaced configuration report, load and save .bin images, send single device commands, and
' track the boot device so firmware updates can be enabled.
Imports System.Resources
Imports System.Threading

Imports HidLibrary
Imports Ionic.Zip
Imports System.Linq

Imports System.Text

Imports System.ComponentModel


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' HID device for the unit's boot mode; its Inserted and Removed events set Boot and the USB
    ''' info shown in Sinottico1.
    ''' </summary>
    Private WithEvents TALLENIA_BOOT As HidLibrary.HidDevice

    '*************************************************************************************************************
    '*************************************************************************************************************
    Private Sub PrintDocument1_BeginPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' The Margins arguments are left, right, top and bottom in hundredths of an inch, so the
        ' bottom margin is twice the others.
        PrintDocument1.DefaultPageSettings.Margins = New Drawing.Printing.Margins(30, 30, 30, 60)
        ' The report is rebuilt on every print, so it shows the controls as they are now;
        ' checkPrint goes back to 0 so the first page starts at the first character.
        Me.SetPrintDocument()
        checkPrint = 0        
    End Sub
    '*************************************************************************************************************
    '*************************************************************************************************************
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Print returns the index of the first character that did not fit. With 5000 characters
        ' and 2300 fitting on page one, it returns 2300, which is below 5000, so another page is
        ' requested from there.
        checkPrint = RichTextBoxPrintCtrl1.Print(checkPrint, RichTextBoxPrintCtrl1.TextLength, e)
        If (checkPrint < RichTextBoxPrintCtrl1.TextLength) Then
            e.HasMorePages = True
            Return
        Else
            e.HasMorePages = False
        End If
    End Sub
    '*************************************************************************************************************
    '*************************************************************************************************************
    Private Sub AddInputPrint(ByVal dinput As DigitalInput)
        ' The form's font family is the fallback. The loop takes whichever of Consolas or Courier
        ' New it meets first, so the dot-padded columns line up in a fixed-width face.
        Dim fontfam As System.Drawing.FontFamily = Me.Font.FontFamily
        Dim InstalledFontCollection1 As _
          New System.Drawing.Text.InstalledFontCollection
        For Each fam As FontFamily In InstalledFontCollection1.Families
            If fam.Name = "Consolas" Then
                fontfam = fam
                Exit For
            End If
            If fam.Name = "Courier New" Then
                fontfam = fam
                Exit For
            End If
        Next
        Dim font As Font = New Font(fontfam.Name, 8, FontStyle.Regular, GraphicsUnit.Point)
        Dim linefeed As String = ControlChars.NewLine
        Dim txt As String = vbCrLf & vbCrLf

        With RichTextBoxPrintCtrl1
            .SelectionIndent = 10
            ' The input's event mode is its logic: CLOSED (False) is N.O., OPEN (True) inverted.
            Dim logicregtype As Integer = Not dinput.GetLogicMode()
            Dim closeTitle As String = ""
            Dim openTitle As String = ""
            ' Not on a Boolean False gives True, which converts to -1 and tests as true. A logic
            ' mode of False therefore gets the N.O. titles, and True gets the swapped titles
            ' marked as inverted.
            If logicregtype Then 'N.O.
                closeTitle = CurrentLanguage.GetString("distr4")
                openTitle = CurrentLanguage.GetString("distr3")
            Else
                closeTitle = CurrentLanguage.GetString("distr3") & " (logic inverted)"
                openTitle = CurrentLanguage.GetString("distr4") & " (logic inverted)"
            End If

            Dim delayLabel As String = CurrentLanguage.GetString("distr2")
            Dim usersLabel As String = CurrentLanguage.GetString("mastr1")
            ' SelectionFont is set again before each AppendText because appended text takes the
            ' font at the caret, and that can change after each append.
            .SelectionFont = font
            .AppendText(closeTitle + ":")
            .SelectionFont = font
            .AppendText(linefeed)
            .SelectionFont = font
            ' The dot padding to 60 characters aligns the delay column across inputs. A string
            ' longer than 60 is left whole and pushes its delay to the right.
            .AppendText(dinput.GetInputCloseString.PadRight(60, ".") + "       ")
            .SelectionFont = font
            .AppendText(delayLabel + "= ")

            .SelectionFont = font
            .AppendText(dinput.GetInputsSet.CloseDelay & "s" & linefeed)
            .SelectionFont = font
            .AppendText(openTitle + ":")
            .SelectionFont = font
            .AppendText(linefeed)
            .SelectionFont = font
            .AppendText(dinput.GetInputOpenString.PadRight(60, ".") + "       ")
            .SelectionFont = font
            .AppendText(delayLabel + "= ")
            .SelectionFont = font
            .AppendText(dinput.GetInputsSet.OpenDelay & "s" & linefeed)
            .SelectionFont = font
            .AppendText(usersLabel + "= ")
            .SelectionFont = font
            ' Bits b0 to b7 of EnabledUsers are printed as U1 to U8, as True or False, all on one
            ' line.
            .AppendText("U1:" + CBool(dinput.GetInputsSet.EnabledUsers.b0).ToString + " ")
            .SelectionFont = font
            .AppendText("U2:" + CBool(dinput.GetInputsSet.EnabledUsers.b1).ToString + " ")
            .SelectionFont = font
            .AppendText("U3:" + CBool(dinput.GetInputsSet.EnabledUsers.b2).ToString + " ")
            .SelectionFont = font
            .AppendText("U4:" + CBool(dinput.GetInputsSet.EnabledUsers.b3).ToString + " ")
            .SelectionFont = font
            .AppendText("U5:" + CBool(dinput.GetInputsSet.EnabledUsers.b4).ToString + " ")
            .SelectionFont = font
            .AppendText("U6:" + CBool(dinput.GetInputsSet.EnabledUsers.b5).ToString + " ")
            .SelectionFont = font
            .AppendText("U7:" + CBool(dinput.GetInputsSet.EnabledUsers.b6).ToString + " ")
            .SelectionFont = font
            .AppendText("U8:" + CBool(dinput.GetInputsSet.EnabledUsers.b7).ToString + " " + linefeed)
            ' Two blank lines separate this input's block from the next one in the report.
            .AppendText(txt)
            .SelectionIndent = 10            
        End With
    End Sub
    '*************************************************************************************************************
    '*************************************************************************************************************
    Private Sub SetPrintDocument()
        Dim fontfam As System.Drawing.FontFamily = Me.Font.FontFamily
        Dim InstalledFontCollection1 As _
          New System.Drawing.Text.InstalledFontCollection
        For Each fam As FontFamily In InstalledFontCollection1.Families
            If fam.Name = "Consolas" Then
                fontfam = fam
                Exit For
            End If
            If fam.Name = "Courier New" Then
                fontfam = fam
                Exit For
            End If
        Next
        ' Three sizes are used: 12-point bold for section titles, 8-point bold for field labels
        ' and 8-point regular for values.
        Dim fontTitusers As Font = New Font(fontfam.Name, 12, FontStyle.Bold, GraphicsUnit.Point)
        Dim fonttitleinputs As Font = New Font(fontfam.Name, 8, FontStyle.Bold, GraphicsUnit.Point)
        Dim font As Font = New Font(fontfam.Name, 8, FontStyle.Regular, GraphicsUnit.Point)
        Dim linefeed As String = ControlChars.NewLine
        Dim txt As String = vbCrLf & vbCrLf

        With RichTextBoxPrintCtrl1
            ' Layout is suspended while the box is cleared and refilled, then resumed and
            ' repainted at the end.
            .SuspendLayout()
            .Clear()
            .Font = font
            .SelectionFont = fontTitusers
            .AppendText("CONFIGURAZIONE TALLENIA")
            .SelectionFont = font
            .AppendText(linefeed)
            .SelectionFont = font
            .AppendText(Now.ToLongDateString)
            .SelectionFont = font
            .AppendText(txt + txt)
            .SelectionFont = fontTitusers
            .AppendText("USERS")
            .SelectionFont = font
            .AppendText(linefeed)
            .SelectionFont = fonttitleinputs
            .AppendText("Password di sistema:".PadRight(5, "."))
            .SelectionFont = font
            .AppendText(Me.PasswordTextbox1.Text)
            .SelectionFont = font
            .AppendText(txt)
            .SelectionFont = fonttitleinputs
            .AppendText("SMS Users:")
            .SelectionFont = font
            .AppendText(linefeed)
            ' SMS users are numbered from 1 with dot padding to three characters, so 1 prints as
            ' "..1", followed by the number and name, each padded to 20.
            Dim i As Integer = 1
            For Each smsUser As SmsUsersPanel.User In Me.SmsUsersPanel1.GetUsersList
                .SelectionFont = font
                .AppendText(i.ToString.PadLeft(3, ".") + vbTab + smsUser.Number.PadRight(20, ".") + vbTab + smsUser.Name.PadRight(20, "."))
                .SelectionFont = font
                .AppendText(linefeed)
                i = i + 1
            Next
            .SelectionFont = font
            .AppendText(linefeed)
            .SelectionFont = fontTitusers
            .AppendText("DIGITAL INPUTS:")
            .SelectionFont = font
            .AppendText(linefeed)
            .SelectionFont = font
            ' Digital inputs 1 to 8 are printed in this fixed order, one block each.
            For Each dinput As DigitalInput In {Inputs1.DigitalInput1, Inputs1.DigitalInput2, Inputs1.DigitalInput3, Inputs1.DigitalInput4, Inputs1.DigitalInput5, Inputs1.DigitalInput6, Inputs1.DigitalInput7, Inputs1.DigitalInput8}
                AddInputPrint(dinput)
            Next
            .ResumeLayout()
            .Refresh()
            .Update()
        End With
    End Sub
    '*************************************************************************************************************
    '*************************************************************************************************************
    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' The preview dialog drives PrintDocument1, so BeginPrint rebuilds the report before any
        ' page is drawn.
        PrintPreviewDialog1.ShowDialog()
    End Sub

    'BOOT RUNNING                             
    '*************************************************************************************************************
    '*************************************************************************************************************
    Public Property Boot() As enbootmode
        Get
            ' Backing store for the boot mode detected by the insert and remove handlers.
            Return _Boot
        End Get
        Set(ByVal Value As enbootmode)
            _Boot = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads the product string. "P1" is tested before "P2", so a string containing both counts as
    ''' P1. Only P1 raises BootAttached, and that is what enables the firmware update button.
    ''' </summary>
    Private Sub TALLENIA_BOOT_Inserted() Handles TALLENIA_BOOT.Inserted

        Dim bootinfo() As Byte = {}
        TALLENIA_BOOT.ReadProduct(bootinfo)
        Dim product As String = ByteConversion.BytesToAscii(bootinfo)
        If product.Contains("P1") Then
            Boot = enbootmode.p1mode
            Raise(BootAttachedEvent, New Object() {Me, New EventArgs})
            ' The version attribute is shown in hexadecimal.
            Sinottico1.SetUsbInfo("TALLENIA_P1_BOOT", 100, Hex(TALLENIA_BOOT.Attributes.Version))
        ElseIf product.Contains("P2") Then
            Boot = enbootmode.p2mode
            Sinottico1.SetUsbInfo("TALLENIA_P2_BOOT", 100, Hex(TALLENIA_BOOT.Attributes.Version))
        Else
            Boot = enbootmode.unknow
            Sinottico1.SetUsbInfo("", "", "")
        End If

    End Sub
    ''' <summary>
    ''' On removal the mode goes back to none and the USB info is blanked.
    ''' </summary>
    Private Sub TALLENIA_BOOT_Removed() Handles TALLENIA_BOOT.Removed

        Boot = enbootmode.none
        Sinottico1.SetUsbInfo("", "", "")

    End Sub
    ''' <summary>
    ''' Raised only for a P1 boot device; nothing here disables the button again.
    ''' </summary>
    Private Sub Form1_BootAttached(sender As Object, e As System.EventArgs) Handles Me.BootAttached
        Button7UpdateFw.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs for the form's lifetime, started once in Form1_Load. It only compares when Write is
    ''' enabled and the status timer runs, which the Read and Write handlers switch off while they
    ''' work.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        While True
            Thread.Sleep(100)

            If Button4Write.Enabled = True And TimerStatus.Enabled = True Then
                ' WriteSettings builds its image from the form controls, so it is called on the UI
                ' thread. Not while a number is being typed: reading a NumericUpDown's Value
                ' commits its partial text under Mono.
                InvokeControl(Of Form1)(Me, _
                 Sub(x As Form1)

                     ' Follows ActiveControl through nested containers until it reaches a
                     ' NumericUpDown or a control that is not a container. If the focus is in a
                     ' NumericUpDown, writesett keeps the image from an earlier tick.
                     Dim focused As Control = x.ActiveControl
                     Do While TypeOf focused Is ContainerControl AndAlso Not TypeOf focused Is NumericUpDown
                         focused = DirectCast(focused, ContainerControl).ActiveControl
                     Loop
                     If Not TypeOf focused Is NumericUpDown Then writesett = x.WriteSettings

                 End Sub)
                ' Pages 1 to 400 are compared on their first 60 bytes, and the loop stops at the
                ' first difference. Page 0 is never compared, so it cannot turn the button orange.
                If ReadedEeprom IsNot Nothing AndAlso writesett IsNot Nothing Then
                    Dim changed As Boolean = False
                    Dim i As Integer = 1
                    Do
                        If ByteConversion.ByteArrayCompare(ReadedEeprom.Pages(i).ToBytes, writesett.Pages(i).ToBytes, 60) = False Then
                            changed = True
                            Exit Do
                        End If
                        i += 1
                    Loop Until i > 400
                    If changed Then
                        ' Colour changes are marshalled to the UI thread through the ToolStrip,
                        ' since this code runs on the worker thread.
                        InvokeControl(Of System.Windows.Forms.ToolStrip)(ToolStrip1, _
                          Sub(x As ToolStrip)
                              ' The Write button turns orange while the form differs from the unit.
                              Button4Write.BackColor = Color.Orange
                          End Sub)
                    Else
                        ' When nothing differs, the button goes back to the default control
                        ' colour.
                        InvokeControl(Of System.Windows.Forms.ToolStrip)(ToolStrip1, _
                         Sub(x As ToolStrip)
                             Button4Write.BackColor = SystemColors.Control
                         End Sub)

                    End If
                End If
            End If
        End While
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Async Sub Button3Refresh_Click(sender As System.Object, e As System.EventArgs) Handles Button3Read.Click
        ' The timer is stopped and the tabs and buttons are disabled so the background comparison
        ' and user edits stay out while pages are read; Refresh and Update repaint before the
        ' first await.
        TimerStatus.Stop()
        XtraTabControl1.Enabled = False
        XtraTabControl2.Enabled = False
        Me.Refresh()
        Me.Update()
        ButtonsEnabled(False, False)
        Dim Eeprom2 As EEPROM_24LC1025 = New EEPROM_24LC1025
        progress_reset()
        Dim pidx As Integer = 0
        Dim errflag As Boolean = False
        ' Addresses 0 to 22400 in steps of 64 give 351 reads, stored as pages 0 to 350 through
        ' pidx.
        For Address As Integer = 0 To 22400 Step 64
            ProgressBarControl1.PerformStep()
            Dim bres() As Byte = Await USBReadEeprom(Address)
            ' A Nothing result ends the read. The earlier ReadedEeprom and the tab contents are
            ' then kept.
            If bres IsNot Nothing Then
                Eeprom2(pidx) = bres
            Else
                MsgBox("READING ERROR!!", MsgBoxStyle.Critical, "ERROR!")
                errflag = True
                ProgressBarControl1.Text = "ERROR!!"
                Exit For
            End If
            pidx += 1
        Next
        ' Only a complete read replaces the baseline and reloads the tabs from it.
        If Not errflag Then
            ReadedEeprom = Eeprom2
            Eeprom2 = Nothing
            LoadSettings()
        End If
        ' Controls come back only if the unit is still connected; otherwise they stay disabled.
        If TALLENIA IsNot Nothing AndAlso TALLENIA.IsConnected Then
            TimerStatus.Start()
            XtraTabControl1.Enabled = True
            XtraTabControl2.Enabled = True
            Me.Refresh()
            Me.Update()
            ButtonsEnabled(True, False)
            Inputs1.SetSMSUsers(SmsUsersPanel1.GetUsersList)
        End If
    End Sub

    Private Async Sub Button4Write_Click(sender As System.Object, e As System.EventArgs) Handles Button4Write.Click
        TimerStatus.Stop()
        XtraTabControl1.Enabled = False
        XtraTabControl2.Enabled = False
        Me.Refresh()
        Me.Update()
        ButtonsEnabled(False, False)
        ' The image comes from the current controls and is kept in Eeprom for the page loop below.
        Eeprom = WriteSettings()
        Sinottico1.PrintLog(CurrentLanguage.GetString("work4"))
        ' The first write to a unit with an IMEI and no purchase date stamps today's short date.
        If purchase = "" And Not imei = "" Then
            purchase = Now.ToShortDateString
            enable_write = True
            Dim Signature As String = "#" & imei & purchase
        End If
        progress_reset()
        ' A normal write starts at address 64 with page 1, so 350 pages go out and page 0 on the
        ' unit is untouched. Admin mode or the first start begins at address 0 with page 0.
        Dim PageNumber As Integer = 1
        Dim Stride As Integer = 64
        If adminmode Or firstStart Then
            Stride = 0
            PageNumber = 0
            firstStart = False
        End If
        Dim Success As Boolean
        For Address As Integer = Stride To 22400 Step 64
            ProgressBarControl1.PerformStep()
            Success = Await USBWriteEeprom(Address, Eeprom.Pages(PageNumber).ToBytes)
            ' The first failed page stops the loop, and Success stays False for the steps below.
            If Not Success Then
                MsgBox("WRITING ERROR!!", MsgBoxStyle.Critical, "ERROR!")
                Exit For
            End If
            PageNumber += 1
        Next
        ' Only an image written whole becomes the baseline for change detection, which clears the
        ' orange marker.
        If Success Then ReadedEeprom = Eeprom
        ' Admin mode is cleared whether or not the write succeeded. After a complete write,
        ' command 3 follows in admin mode and command 7 otherwise, each with value 1.
        If adminmode Then
            adminmode = False
            If Success Then
                Await USBWriteData(3, 1)
            End If
        Else
            If Success Then
                Await USBWriteData(7, 1)
            End If
        End If
        ' As after a read, controls come back only while the unit remains connected.
        If TALLENIA IsNot Nothing AndAlso TALLENIA.IsConnected Then
            TimerStatus.Start()
            XtraTabControl1.Enabled = True
            XtraTabControl2.Enabled = True
            Me.Refresh()
            Me.Update()
            ButtonsEnabled(True, False)
        End If
    End Sub

    Private Async Sub ToolStripButtonSdmode_Click(sender As System.Object, e As System.EventArgs) Handles Button5Msd.Click
        ' The button stays disabled until the command's await completes, so it cannot be sent
        ' twice at once.
        Button5Msd.Enabled = False
        Await USBWriteData(19, 35)
        Button5Msd.Enabled = True
    End Sub

    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' The command line may change the saved language before it is applied.
        ControlloCommandLine()
        SetLanguage(My.Settings.Localization)
        ' Until a unit is attached only the file commands are enabled.
        ButtonsEnabled(False)
        ' The CAL buttons show, and a status frame with a PT100 or PT1000 probe enables them.
        Sinottico1.EnableCalibration = True
        ' The worker starts the background change-detection loop, which runs until the application
        ' ends.
        progress_reset()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Shown modally, owned by the main form.
        AboutBox1.ShowDialog(Me)
    End Sub

    Private Sub AdvancedModeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AdvancedModeToolStripMenuItem.Click
        ' The next write includes page 0; Button4Write_Click clears the mode again.
        adminmode = True
    End Sub

    ''' <summary>
    ''' The Load button and the Load menu item share this handler.
    ''' </summary>
    Private Sub Button1Load_Click(sender As System.Object, e As System.EventArgs) Handles Button1Load.Click, LoadToolStripMenuItem.Click
        Using dialog As New OpenFileDialog
            dialog.Filter = "TALLENIA Binary File (*.bin)|*.bin|All files (*.*)|*.*"
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            ' A file of another length is refused by LoadBin, and the tabs keep their data.
            Dim loaded As New EEPROM_24LC1025
            If loaded.LoadBin(dialog.FileName) Then
                ' Page 0 (IMEI, purchase date) stays as read from the unit.
                loaded.Pages(0).SetBytes(ReadedEeprom.Pages(0).ToBytes)
                ReadedEeprom = loaded
                ' The loaded image becomes the change-detection baseline, so the Write button
                ' loses its orange marker until the controls change.
                LoadSettings()
                ' The inputs' user list is refreshed from the SMS panel that LoadSettings has just
                ' filled.
                Inputs1.SetSMSUsers(SmsUsersPanel1.GetUsersList)
            End If
        End Using
    End Sub

    Private Sub Button2Save_Click(sender As System.Object, e As System.EventArgs) Handles Button2Save.Click, SaveToolStripMenuItem.Click
        ' The saved image is built from the current controls, not from ReadedEeprom, so edits not
        ' yet written are included.
        WriteSettings().SaveBin()
    End Sub

    Private Sub Button6Usb_Click(sender As System.Object, e As System.EventArgs) Handles Button6Usb.Click
        ' In SD mode the micro-SD base is the attached device, so the command goes to it.
        If TALLENIA_BASE IsNot Nothing AndAlso TALLENIA_BASE.IsConnected Then
            ' Byte 0 carries the command and byte 1 its value; the remaining bytes stay zero.
            Dim cmd(64) As Byte
            cmd(0) = &H1C ' 28 back to USB mode
            cmd(1) = 1
            TALLENIA_BASE.Write(cmd)
        End If
    End Sub

    Private Sub Button7UpdateFw_Click(sender As System.Object, e As System.EventArgs) Handles Button7UpdateFw.Click
        ' The update check is handed to fw_update_module with the form passed in.
        fw_update_module.CheckFw(Me)
    End Sub

    Private Async Sub Button8Restart_Click(sender As System.Object, e As System.EventArgs) Handles Button8Restart.Click
        Await USBWriteData(&H1A, 1) ' 26 restart
    End Sub

    Private Async Sub Button9Factory_Click(sender As System.Object, e As System.EventArgs) Handles Button9Factory.Click
        Await USBWriteData(&H1B, 1) ' 27 factory settings
    End Sub

    Private Async Sub ButtonSystemClock_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSystemClock.Click
        ' Commands &H30 to &H35 set the unit's second, minute, hour, day, month and year (two digits).
        Dim clock As Date = Now
        ' At 14:05:09 the commands send &H30 with 9, &H31 with 5 and &H32 with 14. Year Mod 100
        ' keeps two digits, so a year ending in 07 sends 7.
        Dim fields As Integer() = {clock.Second, clock.Minute, clock.Hour, clock.Day, clock.Month, clock.Year Mod 100}
        ' Each field is awaited before the next is sent, so the six commands go out in order.
        For i As Integer = 0 To 5
            Await USBWriteData(&H30 + i, fields(i))
        Next
    End Sub

    Private Sub UsersGuideToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UsersGuideToolStripMenuItem.Click
        ' The guide is expected in the application's own directory.
        OpenDocument(IO.Path.Combine(My.Application.Info.DirectoryPath, "UsersGuide.txt"))
    End Sub

    Private Sub QuickToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles QuickToolStripMenuItem.Click
        ' The quick reference is expected in the application's own directory.
        OpenDocument(IO.Path.Combine(My.Application.Info.DirectoryPath, "QuickReference.txt"))
    End Sub

    ''' <summary>
    ''' Opens a document with the system's opener: Windows' shell, elsewhere xdg-open, since Mono
    ''' does not hand a document to the desktop.
    ''' </summary>
    Private Sub OpenDocument(ByVal file As String)
        ' Win32NT covers the Windows NT family; every other platform goes through xdg-open.
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            Process.Start(file)
        Else
            ' The path is quoted so that spaces keep it a single argument. UseShellExecute False
            ' starts xdg-open directly as a process.
            Process.Start(New ProcessStartInfo("xdg-open", """" & file & """") With {.UseShellExecute = False})
        End If
    End Sub

    Private Sub SmsUsersPanel1_UsersChanged(sender As Object, ByRef e As System.EventArgs) Handles SmsUsersPanel1.UsersChanged
        ' Keeps the inputs' user list in step with every change in the SMS users panel.
        Inputs1.SetSMSUsers(SmsUsersPanel1.GetUsersList)
    End Sub
End Class
