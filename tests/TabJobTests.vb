Imports System.Reflection
Imports System.Text

''' <summary>
''' The jobs of the configuration tabs, the SD mode, the firmware update, help, advanced mode and print,
''' exit and the first commit's classes with no caller.
''' </summary>
Public Class TabJobTests

    Private Shared Function Ctl(Of T As Control)(owner As Control, name As String) As T
        ' Uses the same control lookup as JobTests.
        Return JobTests.Ctl(Of T)(owner, name)
    End Function

    Private Shared Function Text(page As Byte(), start As Integer, length As Integer) As String
        ' Same as JobTests.Text: an ASCII field with its trailing NUL bytes removed.
        Return Encoding.ASCII.GetString(page, start, length).TrimEnd(ChrW(0))
    End Function

    ''' <summary>The pages that the tabs give back unchanged after a read.</summary>
    Private Shared Sub AssertPagesKept(h As Harness, ParamArray pages As Integer())
        For Each page In pages
            ' Assert.Equal on byte arrays compares element by element, so any byte changed on the
            ' way back fails the check.
            Assert.Equal(h.UnitPage(page), h.WrittenPage(page))
        Next
    End Sub

    <Fact>
    Public Sub Job09_DigitalInputs()
        Using h As New Harness()
            ' Before anything is edited, the pages used by the digital inputs come back byte for
            ' byte as they were read from the unit.
            AssertPagesKept(h, 3, 16, 17, 18, 19)
            Dim d As TALLENIA.DigitalInput = h.Form.Inputs1.DigitalInput2
            ' Input 2's close text is read from the first 60 bytes of page 18.
            Assert.Equal(Text(h.UnitPage(18), 0, 60), Ctl(Of TextBox)(d, "TextBox01_inputclose").Text)
            h.Form.XtraTabControl1.SelectedTabPage = h.Form.XtraTabPage3
            ' Both the main tab and the inner inputs tab are selected and pumped, so input 2's
            ' controls are live before typing.
            h.Form.Inputs1.XtraTabControl3.SelectedTabPage = h.Form.Inputs1.XtraTabPage2
            h.Pump(300)
            ' Typed while the change watcher runs.
            h.TypeNumber(Ctl(Of NumericUpDown)(d, "NumericUpDown1_cclose"), "12")
            Ctl(Of CheckBox)(d, "CheckBoxSequential").Checked = True
            Ctl(Of ComboBox)(d, "ComboBoxSeqEvent").SelectedIndex = 1
            Ctl(Of TextBox)(d, "TextBox02_inputopen").Text = "DOOR OPEN"
            ' After the edits, written page 3 holds 12 at offset 7 and 3 at offset 10, page 6
            ' holds 2 at byte 1, and the open text fills page 19.
            Dim page3 As Byte() = h.WrittenPage(3)
            Assert.Equal(12, page3(7 + 0))
            Assert.Equal(3, page3(7 + 3))
            Assert.Equal(2, h.WrittenPage(6)(1))
            Assert.Equal("DOOR OPEN", Text(h.WrittenPage(19), 0, 64))
            ' Sequential off with the OPEN event, which the link keeps: the settings say off.
            Ctl(Of CheckBox)(d, "CheckBox1").Checked = True
            Ctl(Of CheckBox)(d, "CheckBoxSequential").Checked = False
            Assert.Equal(1, Ctl(Of ComboBox)(d, "ComboBoxSeqEvent").SelectedIndex)
            ' The combo box keeps index 1, yet GetInputsSet reports Sequential off, so the stored
            ' setting follows the check box, not the combo.
            Assert.False(d.GetInputsSet.Sequential)
        End Using
    End Sub

    <Fact>
    Public Sub Job10_AnalogInputs()
        Using h As New Harness()
            Dim page4(63) As Byte
            page4(0) = 3 : page4(1) = 0 : page4(2) = 250 : page4(32) = 1
            ' Mode 3, a word of 0 and 250 in bytes 1 and 2, and 1 at byte 32 are loaded. Written
            ' page 4 must then equal them byte for byte, so loading and saving round-trip the
            ' whole page.
            h.Form.Aninputs1.SetSettings(page4)
            ' Input 2's two SMS bodies are padded with NUL bytes to 64 and must come back on
            ' written pages 38 and 39.
            h.Form.Aninputs1.AnalogInput2.T2_set_smsbody(Encoding.ASCII.GetBytes("TOO HIGH".PadRight(64, ChrW(0))), Encoding.ASCII.GetBytes("NORMAL".PadRight(64, ChrW(0))))
            Assert.Equal(page4, h.WrittenPage(4))
            Assert.Equal("TOO HIGH", Text(h.WrittenPage(38), 0, 64))
            Assert.Equal("NORMAL", Text(h.WrittenPage(39), 0, 64))
            ' Choosing index 4 in input 1's mode combo writes 4 into byte 0 of page 4.
            Ctl(Of ComboBox)(h.Form.Aninputs1.AnalogInput1, "ComboBoxMode").SelectedIndex = 4
            Assert.Equal(4, h.WrittenPage(4)(0))
        End Using
    End Sub

    <Fact>
    Public Sub Job11_Relays()
        Using h As New Harness()
            ' The relay pages read from the unit are written back unchanged before any edit.
            AssertPagesKept(h, 40, 41, 46, 47)
            Ctl(Of TextBox)(h.Form.Outputs1, "TextBox08_R4open").Text = "PUMP OFF"
            ' Relay 4's open text lands in the first 64 bytes of page 47.
            Assert.Equal("PUMP OFF", Text(h.WrittenPage(47), 0, 64))
        End Using
    End Sub

    <Fact>
    Public Sub Job12_RingMode()
        Using h As New Harness()
            ' The ring pages come back unchanged before the panel is edited.
            AssertPagesKept(h, 50, 51, 52, 53)
            Dim r As TALLENIA.RingUsersPanel = h.Form.RingUsersPanel1
            h.Form.XtraTabControl1.SelectedTabPage = h.Form.XtraTabPage12
            h.Pump(300)
            Ctl(Of TextBox)(r, "TextBox2_numero").Text = "+39777"
            Ctl(Of TextBox)(r, "TextBox3_nome").Text = "Gate"
            Ctl(Of Button)(r, "Button1").PerformClick()
            ' A new ring user takes bytes 0 to 15 of page 53 for its number and bytes 16 to 31 for
            ' its name.
            Assert.Equal("+39777", Text(h.WrittenPage(53), 0, 16))
            Assert.Equal("Gate", Text(h.WrittenPage(53), 16, 16))
            ' Edit puts the user back in its place; a user added after it goes to the end.
            Dim grid = Ctl(Of DataGridView)(r, "DataGridView1")
            grid.ClearSelection()
            grid.Rows(0).Selected = True
            Ctl(Of Button)(r, "Button3").PerformClick()
            Ctl(Of Button)(r, "Button1").PerformClick()
            Ctl(Of TextBox)(r, "TextBox2_numero").Text = "+39888"
            Ctl(Of TextBox)(r, "TextBox3_nome").Text = "Door"
            Ctl(Of Button)(r, "Button1").PerformClick()
            ' Page 51 keeps the number it was read with, and the later Door user is written to
            ' page 54, one page after Gate.
            Assert.Equal(Text(h.UnitPage(51), 0, 16), Text(h.WrittenPage(51), 0, 16))
            Assert.Equal("+39888", Text(h.WrittenPage(54), 0, 16))
            Ctl(Of RadioButton)(r, "RadioButton2").Checked = True
            ' The pulse length box shows at its designer size, and takes what is typed.
            Dim pulse As NumericUpDown = Ctl(Of NumericUpDown)(r, "NumericUpDown2")
            Assert.True(pulse.Height >= 20, "pulse length box is " & pulse.Size.ToString)
            h.TypeNumber(pulse, "300")
            Ctl(Of CheckBox)(r, "CheckBoxReply").Checked = True
            Ctl(Of TextBox)(r, "TextBox1").Text = "GATE OPENED"
            Dim page50 As Byte() = h.WrittenPage(50)
            ' Written page 50 starts with 1, 1, 44, 1. Bytes 1 and 2 carry the typed 300 as a high
            ' and a low byte, 1 × 256 + 44 = 300, and the reply text takes 35 bytes from offset 4.
            Assert.Equal({1, 1, 44, 1}, page50.Take(4).Select(Function(b) CInt(b)).ToArray)
            Assert.Equal("GATE OPENED", Text(page50, 4, 35))
        End Using
    End Sub

    <Fact>
    Public Sub Job13_Options()
        Using h As New Harness()
            ' The option pages come back unchanged before the edits.
            AssertPagesKept(h, 2, 5, 6, 48, 49)
            Ctl(Of TextBox)(h.Form.Powerfail1, "TextBox1_down").Text = "MAINS LOST"
            h.Form.Powerfail1.SetUserEnabled(5)
            h.Form.NumericUpDown1.Value = 12
            h.Form.Periodic_sms1.SetPeriodicSms({0, 1, 2, 0, 0, 3, 1})
            Assert.Equal("MAINS LOST", Text(h.WrittenPage(48), 0, 64))
            ' SetUserEnabled(5) puts 5 in byte 0 of page 6, and the seven periodic SMS values fill
            ' bytes 2 to 8. NumericUpDown1's 12 goes to byte 1 of page 5.
            Dim page6 As Byte() = h.WrittenPage(6)
            Assert.Equal(5, page6(0))
            Assert.Equal({0, 1, 2, 0, 0, 3, 1}, page6.Skip(2).Take(7).Select(Function(b) CInt(b)).ToArray)
            Assert.Equal(12, h.WrittenPage(5)(1))
            h.Form.XtraTabControl1.SelectedTabPage = h.Form.XtraTabPage6
            h.Form.XtraTabControl2.SelectedTabPage = h.Form.XtraTabPage9
            h.Pump(300)
            ' After waiting for cmd 0x35, cmd 0x30 must already be in the log, so one click of the
            ' clock button sends both commands.
            h.Form.ButtonSystemClock.PerformClick()
            h.WaitFor(Function() h.Log.Contains("cmd 0x35"))
            Assert.Contains("cmd 0x30", h.Log)
        End Using
    End Sub

    <Fact>
    Public Sub Job14_SdModeLocksTheTabsAndUsbModeSendsTheBaseBack()
        Using h As New Harness()
            ' Button5Msd must log cmd 0x13 with value 0x23. The unit is then swapped for a device
            ' with the id 04D8_F686.
            h.Form.Button5Msd.PerformClick()
            h.WaitFor(Function() h.Log.Contains("cmd 0x13 value 0x23"))
            h.Unplug(Harness.Unit)
            h.Plug("04D8_F686")
            ' The USB timer handler is called directly instead of waiting for the timer, so the
            ' new device is noticed at once.
            h.Invoke("TimerUSB_Tick", Nothing, EventArgs.Empty)
            h.WaitFor(Function() h.Form.Button6Usb.Visible AndAlso h.Form.Button6Usb.Enabled)
            ' With that device present, the tabs are disabled and the first tab is selected.
            ' Button6Usb then sends cmd 0x1C, checked in that device's own log.
            Assert.False(h.Form.XtraTabControl1.Enabled)
            Assert.Equal(0, h.Form.XtraTabControl1.SelectedTabPageIndex)
            h.Form.Button6Usb.PerformClick()
            Assert.Contains("cmd 0x1C", h.Log("04D8_F686"))
        End Using
    End Sub

    <Fact>
    Public Sub Job15_FirmwareUpdateRestartAndReset()
        Using h As New Harness()
            ' Restart and factory reset each send their command, and each is waited for in the
            ' log.
            h.Form.Button8Restart.PerformClick()
            h.WaitFor(Function() h.Log.Contains("cmd 0x1A"))
            h.Form.Button9Factory.PerformClick()
            h.WaitFor(Function() h.Log.Contains("cmd 0x1B"))
            ' The package lies beside the program; a missing one starts no loader.
            Dim package As String = Path.Combine(Path.GetDirectoryName(GetType(TALLENIA.Form1).Assembly.Location), "TALLENIA_V204.bin")
            ' With the package deleted from beside the program, the first Button7UpdateFw click
            ' asks nothing. After the package is copied back from the build output and Yes is
            ' preset, the second click asks the question and the boot device logs cmd 0x40.
            File.Delete(package)
            h.Plug("04D8_003C", "TALLENIA P1 BOOT")
            ' The boot device is noticed by calling the USB timer handler directly.
            h.Invoke("TimerUSB_Tick", Nothing, EventArgs.Empty)
            h.WaitFor(Function() h.Form.Button7UpdateFw.Enabled)
            h.Form.Button7UpdateFw.PerformClick()
            Assert.DoesNotContain(h.Messages, Function(m) m.StartsWith("Do you want"))
            File.Copy(Path.Combine(Harness.Root, "src", "bin", "Debug", "net48", "TALLENIA_V204.bin"), package, True)
            h.Answer = DialogResult.Yes
            h.Form.Button7UpdateFw.PerformClick()
            h.WaitFor(Function() h.Log("04D8_003C").Contains("cmd 0x40"))
            Assert.Contains("Do you want to update firmware?", h.Messages.Last)
        End Using
    End Sub

    <Fact>
    Public Sub Job16_HelpDocumentsAndAboutBox()
        ' PATH is saved so the original search path can be put back at the end.
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Using h As New Harness(plugUnit:=False)
            ' The system's opener: a recording xdg-open first on PATH.
            Dim opener As String = Directory.CreateDirectory(IO.Path.Combine(h.Folder, "bin")).FullName
            Dim opened As String = IO.Path.Combine(h.Folder, "opened.txt")
            ' The script appends its first argument as a line of opened.txt, so each document the
            ' program opens is recorded instead of shown.
            File.WriteAllText(IO.Path.Combine(opener, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & opened & "'" & vbLf)
            ' chmod makes the script executable; without it the program could not run it through
            ' PATH.
            Process.Start("chmod", "+x " & IO.Path.Combine(opener, "xdg-open")).WaitForExit()
            Environment.SetEnvironmentVariable("PATH", opener & IO.Path.PathSeparator & path)
            h.Form.UsersGuideToolStripMenuItem.PerformClick()
            h.Form.QuickToolStripMenuItem.PerformClick()
            Dim program As String = IO.Path.GetDirectoryName(GetType(TALLENIA.Form1).Assembly.Location)
            ' Both menu items must have run the opener, giving exactly two lines: one naming
            ' UsersGuide.txt and one naming QuickReference.txt in the program folder.
            h.WaitFor(Function() File.Exists(opened) AndAlso File.ReadAllLines(opened).Length = 2)
            Assert.Contains(IO.Path.Combine(program, "UsersGuide.txt"), File.ReadAllLines(opened))
            Assert.Contains(IO.Path.Combine(program, "QuickReference.txt"), File.ReadAllLines(opened))
            h.Form.AboutToolStripMenuItem.PerformClick()
            ' Shown forms are recorded by name. The About box is then taken from My.Forms to check
            ' its version label.
            Assert.Contains("AboutBox1", h.Shown)
            Dim about As TALLENIA.AboutBox1 = TALLENIA.My.MyProject.Forms.AboutBox1
            Assert.Equal("Version 2.0.4", about.LabelVersion.Text)
            ' The About logo and the status tab's picture are saved on the desktop.
            Dim desktop As String = Microsoft.VisualBasic.FileIO.SpecialDirectories.Desktop
            ' The desktop is created only if it is missing, and Finally removes it only in that
            ' case, after deleting the two pictures.
            Dim made As Boolean = Not Directory.Exists(desktop)
            Directory.CreateDirectory(desktop)
            Try
                ' The private click handlers are invoked through reflection. Together they must
                ' leave ss.bmp and ff.bmp on the desktop.
                GetType(TALLENIA.AboutBox1).GetMethod("LogoPictureBox_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(about, {Nothing, EventArgs.Empty})
                GetType(TALLENIA.sinottico).GetMethod("PictureBox1_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(h.Form.Sinottico1, {Nothing, EventArgs.Empty})
                Assert.True(File.Exists(IO.Path.Combine(desktop, "ss.bmp")))
                Assert.True(File.Exists(IO.Path.Combine(desktop, "ff.bmp")))
            Finally
                File.Delete(IO.Path.Combine(desktop, "ss.bmp"))
                File.Delete(IO.Path.Combine(desktop, "ff.bmp"))
                If made Then Directory.Delete(desktop, True)
            End Try
        End Using
        Environment.SetEnvironmentVariable("PATH", path)
    End Sub

    <Fact>
    Public Sub Job17_AdvancedModeWritesPageZeroAndPrintPreviewsTheConfiguration()
        Using h As New Harness()
            ' In advanced mode, Write includes page 0, shown by the logged write at address 0 once
            ' cmd 0x03 appears.
            h.Form.AdvancedModeToolStripMenuItem.PerformClick()
            h.Form.Button4Write.PerformClick()
            h.WaitFor(Function() h.Log.Contains("cmd 0x03"))
            Assert.Contains("address 0 eeprom write", h.Log)
            ' Input 8 alone reacts to the contact opening: its logic alone prints inverted.
            Ctl(Of CheckBox)(h.Form.Inputs1.DigitalInput8, "CheckBoxSequential").Checked = True
            Ctl(Of ComboBox)(h.Form.Inputs1.DigitalInput8, "ComboBoxSeqEvent").SelectedIndex = 1
            h.Form.PrintToolStripMenuItem.PerformClick()
            Assert.Contains("PrintPreviewDialog", h.Shown)
            ' The print preview text is read from the non-public rich text box. It must hold the
            ' heading, the first user's number, input 8's close text padded with dots to 60
            ' characters, a final U8 field and exactly two inverted-logic markers.
            Dim printed As RichTextBox = DirectCast(GetType(TALLENIA.Form1).GetProperty("RichTextBoxPrintCtrl1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(h.Form), RichTextBox)
            Assert.Contains("CONFIGURAZIONE TALLENIA", printed.Text)
            Assert.Contains(h.Form.SmsUsersPanel1.GetUsersList(0).Number, printed.Text)
            ' The digital inputs follow their heading: input 8's close text and users.
            Assert.Contains(h.Form.Inputs1.DigitalInput8.GetInputCloseString.PadRight(60, "."c), printed.Text)
            Assert.Matches("U8:(True|False) \s*$", printed.Text)
            Assert.Equal(2, RegularExpressions.Regex.Matches(printed.Text, "\(logic inverted\)").Count)
        End Using
    End Sub

    <Fact>
    Public Sub Job19_FirstCommitClassesWithNoCaller()
        Dim key As String = "k"
        Dim secret As String = "TALLENIA"
        ' Encrypt returns bytes, which are Base64 encoded because Decrypt takes text; the round
        ' trip must give back the original string.
        Dim encrypted As String = Convert.ToBase64String(TALLENIA.Crypto.Encrypt(secret, key))
        Assert.Equal("TALLENIA", TALLENIA.Crypto.Decrypt(encrypted, key))
        Using m As New TALLENIA.matrix, d As New TALLENIA.Datalogger, l As New TALLENIA.logic
            ' Each class must give back what its setter was given. 90061 seconds is 1 day, 1 hour,
            ' 1 minute and 1 second (86400 + 3600 + 60 + 1), so the Datalogger split must rebuild
            ' it exactly.
            m.SetUsers(5)
            Assert.Equal(5, m.GetUsers)
            d.SetValue(90061)
            Assert.Equal(90061, d.GetValue)
            l.Array = 129
            Assert.Equal(129, l.Array)
        End Using
    End Sub

End Class
