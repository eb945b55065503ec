Imports System.Drawing
Imports System.Reflection
Imports System.Resources
Imports System.Text

''' <summary>
''' One test a job of shared/JOBS.md, each through Form1 as the program joins it, on the example unit.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Expected texts come from the program's own English and German resource sets in the Form1
    ''' assembly, so the assertions compare against whatever those resources hold rather than
    ''' against copies of the strings.
    ''' </summary>
    Private Shared ReadOnly English As New ResourceManager("TALLENIA.en", GetType(TALLENIA.Form1).Assembly)
    Private Shared ReadOnly German As New ResourceManager("TALLENIA.de", GetType(TALLENIA.Form1).Assembly)

    ''' <summary>A control of a user control, found by its designer name.</summary>
    Friend Shared Function Ctl(Of T As Control)(owner As Control, name As String) As T
        ' Controls.Find with True searches every nested level, so a control inside a group box or
        ' panel is found too. First throws when nothing has that name, and DirectCast throws when
        ' the control is of another type, so a renamed or retyped designer control fails the test
        ' at once.
        Return DirectCast(owner.Controls.Find(name, True).First, T)
    End Function

    Private Shared Function Text(page As Byte(), start As Integer, length As Integer) As String
        ' Decodes a fixed-width ASCII field of a byte array and drops only the trailing NUL
        ' padding: the bytes "4321" followed by zeros give "4321", while a zero inside the field
        ' would stay.
        Return Encoding.ASCII.GetString(page, start, length).TrimEnd(ChrW(0))
    End Function

    <Fact>
    Public Sub Job02_LanguageMenuSwitchesEveryTabAndSurvivesARestart()
        Using h As New Harness(plugUnit:=False)
            ' German is chosen through the menu. The checks cover a tab page, a group box of the
            ' outputs panel and a button of the users panel, plus the English title as a negative,
            ' so a switch that misses one area fails.
            h.Form.DeutschToolStripMenuItem.PerformClick()
            Assert.True(h.Form.DeutschToolStripMenuItem.Checked)
            Assert.False(h.Form.EnglishToolStripMenuItem.Checked)
            Assert.Equal(German.GetString("tpstr3"), h.Form.XtraTabPage3.Text)
            Assert.Equal(German.GetString("restr1") & " 1", Ctl(Of GroupBox)(h.Form.Outputs1, "GroupBox1").Text)
            Assert.Equal(German.GetString("urstr5"), Ctl(Of Button)(h.Form.SmsUsersPanel1, "Button1").Text)
            Assert.NotEqual(English.GetString("tpstr3"), h.Form.XtraTabPage3.Text)
        End Using
        ' Reload discards the in-memory settings and reads the stored ones, so the second form can
        ' only come up in German if the menu click saved the choice.
        TALLENIA.My.Settings.Reload()
        Using h As New Harness(plugUnit:=False)
            Assert.Equal(German.GetString("tpstr3"), h.Form.XtraTabPage3.Text)
            ' Switching back to English before disposing leaves the stored language as the other
            ' tests expect, since they compare against English strings.
            h.Form.EnglishToolStripMenuItem.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub Job03_PlugAndUnplugTheUnit()
        Using h As New Harness()
            ' With the default harness the unit is present from the start, so the status holds the
            ' systr7 text, Read is enabled and the password field holds the unit's "1234".
            Assert.Equal(English.GetString("systr7"), h.Form.UsbStatus.Text)
            Assert.True(h.Form.Button3Read.Enabled)
            Assert.Equal("1234", h.Form.PasswordTextbox1.Text)
            h.Unplug(Harness.Unit)
            ' The status changes asynchronously, so WaitFor polls until the systr8 text appears.
            ' Only then are the disabled buttons, the cleared password and the emptied user list
            ' checked.
            h.WaitFor(Function() h.Form.UsbStatus.Text = English.GetString("systr8"))
            Assert.False(h.Form.Button3Read.Enabled)
            Assert.False(h.Form.Button4Write.Enabled)
            Assert.Equal("", h.Form.PasswordTextbox1.Text)
            Assert.Equal(0, h.Form.SmsUsersPanel1.UsersCount)
        End Using
    End Sub

    <Fact>
    Public Sub Job04_ReadFillsTheTabsAndAReadErrorKeepsTheEarlierData()
        Using h As New Harness()
            ' Opening the form with the unit present has already done a read: the status tab, the
            ' three users and the running status timer show it.
            Assert.Equal("356938035643809", Ctl(Of Label)(h.Form.Sinottico1, "LabelImei").Text)
            Assert.Equal(3, h.Form.SmsUsersPanel1.UsersCount)
            Assert.True(h.Form.TimerStatus.Enabled)
            ' The unit's files can't be reached inside a report, as when it goes away midway.
            Using gone As New FileStream(h.DeviceFile(Harness.Unit, "eeprom.bin"), FileMode.Open, FileAccess.ReadWrite, FileShare.None)
                ' The exclusive FileShare.None handle keeps eeprom.bin from being opened while
                ' Read runs. The wait for a message stays inside the Using, so the lock is held
                ' until the failure is reported.
                h.Form.Button3Read.PerformClick()
                h.WaitFor(Function() h.Messages.Count > 0)
            End Using
            ' After the failed read, the first message is the read error, and the password and
            ' user count still hold the values of the earlier good read.
            Assert.Equal("READING ERROR!!", h.Messages(0))
            Assert.Equal("1234", h.Form.PasswordTextbox1.Text)
            Assert.Equal(3, h.Form.SmsUsersPanel1.UsersCount)
            ' The unit is still there, so the form is not left locked.
            h.WaitFor(Function() h.Form.Button4Write.Enabled AndAlso h.Form.XtraTabControl1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Job05_WriteSendsTheTabsAndMarksChanges()
        Using h As New Harness()
            ' The IMEI is captured from bytes 1 to 15 of page 0 before writing, so the test can
            ' show below that the write keeps it.
            Dim imei As String = Text(h.UnitPage(0), 1, 15)
            h.Form.PasswordTextbox1.Text = "4321"
            ' Editing a field marks the Write button orange. The wait confirms that the change was
            ' noticed before Write is clicked.
            h.WaitFor(Function() h.Form.Button4Write.BackColor = Color.Orange)
            h.Form.Button4Write.PerformClick()
            ' The pages are read only after the log shows cmd 0x07 and Write is enabled again, so
            ' the checks do not run against a write still in progress.
            h.WaitFor(Function() h.Log.Contains("cmd 0x07"))
            h.WaitFor(Function() h.Form.Button4Write.Enabled)
            ' The password is held in bytes 0 to 3 of page 1.
            Assert.Equal("4321", Text(h.UnitPage(1), 0, 4))
            ' The first write stamps the purchase date into page 0 and keeps the IMEI.
            Assert.Equal(imei, Text(h.UnitPage(0), 1, 15))
            ' The date takes bytes 16 to 23 of page 0: eight characters in dd/MM/yy form, right
            ' after the 15-byte IMEI that starts at byte 1.
            Assert.Equal(Now.ToString("dd/MM/yy"), Text(h.UnitPage(0), 16, 8))
            Assert.Contains("address 22400 eeprom write", h.Log)
            ' Once written, the Write button returns to the system control color, clearing the
            ' change mark.
            h.WaitFor(Function() h.Form.Button4Write.BackColor = SystemColors.Control)
        End Using
    End Sub

    <Fact>
    Public Sub Job06_LoadAndSaveDataFiles()
        Using h As New Harness()
            Dim saved As String = Path.Combine(h.Folder, "saved.bin")
            h.Form.PasswordTextbox1.Text = "5678"
            h.FileName = saved
            h.Form.Button2Save.PerformClick()
            ' The saved image is 131072 bytes, 2048 pages of 64 bytes. The password therefore sits
            ' at offset 64, byte 0 of page 1, and page 42 occupies bytes 2688 to 2751, which must
            ' equal the unit's page 42.
            Dim image As Byte() = File.ReadAllBytes(saved)
            Assert.Equal(131072, image.Length)
            Assert.Equal("5678", Text(image, 64, 4))
            Assert.Equal(h.UnitPage(42), image.Skip(42 * 64).Take(64))
            ' A file of another length is refused: the tabs keep their data.
            Dim tooShort As String = Path.Combine(h.Folder, "short.bin")
            ' In Visual Basic the array bound is the last index, so this makes 131071 bytes, one
            ' byte short of a full image.
            File.WriteAllBytes(tooShort, New Byte(131071 - 1) {})
            h.Form.PasswordTextbox1.Text = "1111"
            h.FileName = tooShort
            h.Form.Button1Load.PerformClick()
            ' The password still reads "1111", which shows that the short file changed nothing.
            Assert.Equal("1111", h.Form.PasswordTextbox1.Text)
            h.FileName = saved
            ' The menu item loads the same way as the button, bringing back the saved password.
            h.Form.LoadToolStripMenuItem.PerformClick()
            Assert.Equal("5678", h.Form.PasswordTextbox1.Text)
            ' The saved image's page 0 is blank: the unit's IMEI stays, on the status tab and through the next Write.
            Dim imei As String = Text(h.UnitPage(0), 1, 15)
            Assert.Equal(imei, Ctl(Of Label)(h.Form.Sinottico1, "LabelImei").Text)
            h.Form.Button4Write.PerformClick()
            h.WaitFor(Function() h.Log.Contains("cmd 0x07"))
            Assert.Equal(imei, Text(h.UnitPage(0), 1, 15))
            Assert.Equal("5678", Text(h.UnitPage(1), 0, 4))
        End Using
    End Sub

    <Fact>
    Public Sub Job07_StatusTabShowsTheFrameSwitchesRelaysCalibratesAndLogsSms()
        Using h As New Harness()
            Dim s As TALLENIA.sinottico = h.Form.Sinottico1
            ' Both the expected voltage and the expected temperature are formatted with the
            ' current culture, so the comparison holds whatever decimal separator the test machine
            ' uses.
            h.WaitFor(Function() Ctl(Of Label)(s, "Label3").Text = 12.5.ToString("0.00V"))
            Assert.Equal("AN1: " & 21.5.ToString("F1") & "°C", Ctl(Of Label)(s, "Label1").Text)
            ' The incoming SMS is logged with the user's name after the number.
            Dim grid As DataGridView = Ctl(Of DataGridView)(s, "DataGridView1")
            ' Cell 1 of a log row is searched for the sender number, one space and the name of the
            ' first user in the list.
            h.WaitFor(Function() grid.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells(1).Value).Contains("+393331234567 " & h.Form.SmsUsersPanel1.GetUsersList(0).Name)))
            Ctl(Of CheckBox)(s, "CheckBox2").Checked = True
            ' The private click handler is called through reflection with no sender, after
            ' CheckBox2 is checked. The test then waits for the logged command with value 0x02 and
            ' for byte 7 of status.bin to become 2; ElementAtOrDefault gives 0 while the file is
            ' shorter than eight bytes, so the wait keeps polling.
            GetType(TALLENIA.sinottico).GetMethod("CheckBox1_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(s, {Nothing, EventArgs.Empty})
            h.WaitFor(Function() h.Log.Contains("cmd 0x19 value 0x02"))
            h.WaitFor(Function() Harness.ReadShared(h.DeviceFile(Harness.Unit, "status.bin")).ElementAtOrDefault(7) = 2)
            ' Calibration is clicked only once Button1 is both enabled and visible.
            h.WaitFor(Function() Ctl(Of Button)(s, "Button1").Enabled AndAlso Ctl(Of Button)(s, "Button1").Visible)
            Ctl(Of Button)(s, "Button1").PerformClick()
            h.WaitFor(Function() h.Log.Contains("cmd 0x14"))
            h.WaitFor(Function() h.Messages.Contains("AN1 PT100 Calibration: OK!"))
            ' A command the unit can't carry out shows no OK.
            Using gone As New FileStream(h.DeviceFile(Harness.Unit, "log.txt"), FileMode.Open, FileAccess.ReadWrite, FileShare.None)
                ' With log.txt locked, the command cannot complete. Waiting for the status control
                ' to be enabled again marks the end of the attempt, and Assert.Single then proves
                ' that the only OK message is the one from the successful run.
                Ctl(Of Button)(s, "Button1").PerformClick()
                h.WaitFor(Function() s.Enabled)
            End Using
            Assert.Single(h.Messages, "AN1 PT100 Calibration: OK!")
        End Using
    End Sub

    <Fact>
    Public Sub Job08_SmsUsersAreAddedEditedMovedAndDeleted()
        Using h As New Harness()
            Dim p As TALLENIA.SmsUsersPanel = h.Form.SmsUsersPanel1
            Dim number = Ctl(Of TextBox)(p, "TextBox2_numero"), name = Ctl(Of TextBox)(p, "TextBox3_nome")
            ' The error provider is a non-public property, so it is read through reflection to
            ' check the validation texts.
            Dim errors = DirectCast(GetType(TALLENIA.SmsUsersPanel).GetProperty("ErrorProvider1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(p), ErrorProvider)
            h.Form.XtraTabControl1.SelectedTabPage = h.Form.XtraTabPage2
            ' The users tab is selected and given time through Pump before its boxes and buttons
            ' are used.
            h.Pump(300)
            name.Text = "Anna"
            Ctl(Of Button)(p, "Button1").PerformClick()
            ' Add with an empty number puts the urstr1 error on the number box. With the number
            ' filled but the name empty, urstr2 goes on the name box. With both filled, the user
            ' count goes from 3 to 4.
            Assert.Equal(English.GetString("urstr1"), errors.GetError(number))
            number.Text = "+39555"
            name.Text = ""
            Ctl(Of Button)(p, "Button1").PerformClick()
            Assert.Equal(English.GetString("urstr2"), errors.GetError(name))
            name.Text = "Anna"
            Ctl(Of Button)(p, "Button1").PerformClick()
            Assert.Equal(4, p.UsersCount)
            ' The digital inputs' user boxes follow the list: user 4 can now be chosen.
            Assert.True(Ctl(Of CheckBox)(h.Form.Inputs1.DigitalInput1, "CheckBox5_user4").Enabled)
            ' Move the new user up, then delete it after confirmation.
            Dim grid = Ctl(Of DataGridView)(p, "DataGridView1")
            grid.ClearSelection()
            ' Button4 moves the selected fourth row up one place, so the new user becomes index 2,
            ' and "+39555" appears in bytes 0 to 15 of written page 10.
            grid.Rows(3).Selected = True
            Ctl(Of Button)(p, "Button4").PerformClick()
            Assert.Equal("Anna", p.GetUsersList(2).Name)
            Assert.Equal("+39555", Text(h.WrittenPage(10), 0, 16))
            ' Yes is preset as the answer to the confirmation before deleting, bringing the count
            ' back to 3.
            h.Answer = DialogResult.Yes
            Ctl(Of Button)(p, "Button2").PerformClick()
            Assert.Equal(3, p.UsersCount)
            ' Edit the third user, delete the first: Add then puts the contact at the end.
            grid.ClearSelection()
            grid.Rows(2).Selected = True
            ' The counts show that Edit takes row 2 out of the list: 3 users, then 2 after Edit,
            ' then 1 after deleting row 0. So Bruno lands at index 1, six more adds reach 8, and
            ' at 8 Add is disabled.
            Ctl(Of Button)(p, "Button3").PerformClick()
            grid.ClearSelection()
            grid.Rows(0).Selected = True
            Ctl(Of Button)(p, "Button2").PerformClick()
            number.Text = "+39777"
            name.Text = "Bruno"
            Ctl(Of Button)(p, "Button1").PerformClick()
            Assert.Equal("Bruno", p.GetUsersList(1).Name)
            For i = 1 To 6
                number.Text = "+3900" & i
                name.Text = "U" & i
                Ctl(Of Button)(p, "Button1").PerformClick()
            Next
            Assert.Equal(8, p.UsersCount)
            Assert.False(Ctl(Of Button)(p, "Button1").Enabled)
        End Using
    End Sub

End Class
