' Drives a Windows Forms editor for one digital input: two ASCII message texts for the close and
' open events, their delays, an eight-user selection mask, a sequential flag with an event mode,
' and a link flag. SetInputSettings unpacks a seven-byte block into the controls and
' GetInputsSettings packs the controls back into one, while the texts move separately through the
' Get/Set byte and string methods. SetLanguage fills the captions from a ResourceManager and
' caches the four close/open captions that the sequential checkbox handler swaps in later.
' SetInputIndex should run before SetLanguage, because the captions that show the input number
' read it only there.
Imports System.Resources

Friend Class DigitalInput
    Private seq_enabled As Integer
    Private index As Integer
    Private input_number As Integer
    ''' <summary>
    ''' Close/open captions and their sequential variants, filled by SetLanguage and chosen by the
    ''' state of CheckBoxSequential.
    ''' </summary>
    Private closeCaption As String
    Private openCaption As String
    Private sequentialCloseCaption As String
    Private sequentialOpenCaption As String


    Public Sub New()
        InitializeComponent()
        ' The combo box must already hold at least one item here; SetLanguage later writes items 0
        ' and 1, so it needs two.
        ComboBoxSeqEvent.SelectedIndex = 0
        Clear()
    End Sub
    Private Sub TextBox01_inputclose_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox01_inputclose.KeyPress, TextBox02_inputopen.KeyPress
        ' And binds tighter than Or, so printable ASCII from space to tilde, or backspace, is
        ' accepted; any other typed character, such as an accented letter, is swallowed by setting
        ' Handled.
        If e.KeyChar >= " "c And e.KeyChar <= "~"c Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox01_inputclose_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox01_inputclose.TextChanged
        ' Shows the current length against 60, e.g. "12/60"; only the label changes, and nothing
        ' here limits the text.
        Label6_mtxtclose.Text = TextBox01_inputclose.TextLength & "/60"
    End Sub
    Private Sub TextBox02_inputopen_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox02_inputopen.TextChanged
        Label7_mtxtopen.Text = TextBox02_inputopen.TextLength & "/60"
    End Sub
    ''' <summary>
    ''' While the link box is unchecked, every toggle of sequential mode resets the event mode to
    ''' the first item. The labels show the close and open captions or their sequential ones,
    ''' which stay Nothing until SetLanguage runs, so they are blank before that.
    ''' </summary>
    Private Sub CheckBoxSequential_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxSequential.CheckedChanged
        Label1.Enabled = CheckBoxSequential.Checked
        If CheckBox1.Checked = False Then ComboBoxSeqEvent.SelectedIndex = 0
        ComboBoxSeqEvent.Enabled = CheckBoxSequential.Checked
        If CheckBoxSequential.Checked = False Then

            Me.Label4_sms_close.Text = Me.closeCaption
            Me.Label5_sms_open.Text = Me.openCaption
        Else
            Me.Label4_sms_close.Text = Me.sequentialCloseCaption
            Me.Label5_sms_open.Text = Me.sequentialOpenCaption
        End If
    End Sub
    ''' <summary>
    ''' Uses Char.ToUpper with the current culture on the first character only, so "delay" becomes
    ''' "Delay" and the rest of the string is untouched.
    ''' </summary>
    Function UppercaseFirstLetter(ByVal val As String) As String
        ' test for an empty string
        If String.IsNullOrEmpty(val) Then
            ' Nothing or an empty string is returned as is, which avoids indexing array(0) on a
            ' zero-length array.
            Return val
        End If
        ' convert to character array.
        Dim array() As Char = val.ToCharArray
        ' uppercase first character
        array(0) = Char.ToUpper(array(0))
        ' return new string
        Return New String(array)
    End Function
    Public Sub SetLanguage(ByVal man As ResourceManager)
        ' Layout is suspended so that the many caption changes below lay out once at ResumeLayout.
        Me.SuspendLayout()
        Me.Label1_input.Text = man.GetString("distr1") & " " & index
        Me.Label2_delay.Text = UppercaseFirstLetter(man.GetString("distr2"))
        Me.Label3_delay.Text = UppercaseFirstLetter(man.GetString("distr2"))
        ' The close caption comes from "distr4" and the open caption from "distr3"; the keys are
        ' not in ascending order.
        closeCaption = man.GetString("distr4")
        openCaption = man.GetString("distr3")
        sequentialCloseCaption = man.GetString("var14")
        sequentialOpenCaption = man.GetString("var15")
        ' Repeats the label choice from CheckBoxSequential_CheckedChanged so that a language
        ' change shows the new texts without toggling the box.
        If CheckBoxSequential.Checked = False Then

            Me.Label4_sms_close.Text = Me.closeCaption
            Me.Label5_sms_open.Text = Me.openCaption
        Else
            Me.Label4_sms_close.Text = Me.sequentialCloseCaption
            Me.Label5_sms_open.Text = Me.sequentialOpenCaption
        End If
        ' Uses input_number, so the caption reflects whatever SetInputIndex stored before this
        ' call; a later SetInputIndex does not refresh it.
        Me.Label1_input.Text = man.GetString("distr1") & " " & input_number
        Me.GroupBox1.Text = man.GetString("mastr1")
        Me.GroupBox2.Text = man.GetString("mastr2")
        Me.GroupBox3.Text = man.GetString("var03") & " " & input_number
        Me.GroupBox4.Text = man.GetString("var01")
        Me.GroupBox5.Text = man.GetString("var02")
        Me.Label1.Text = man.GetString("var16")
        ' Items 0 and 1 are replaced in place, so their positions keep the event-mode meaning that
        ' GetSequential and GetLogicMode read.
        Me.ComboBoxSeqEvent.Items.Item(0) = man.GetString("var06").ToUpper
        Me.ComboBoxSeqEvent.Items.Item(1) = man.GetString("var05").ToUpper
        Me.CheckBoxSequential.Text = man.GetString("mastr3")
        Me.ResumeLayout()
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Resets texts and both delays to 2, and disables every user box through SetUsers(Nothing); it
    ''' does not uncheck the users or touch the sequential and link flags.
    ''' </summary>
    Public Sub Clear()
        TextBox01_inputclose.Clear()
        TextBox02_inputopen.Clear()
        Me.NumericUpDown1_cclose.Value = 2
        Me.NumericUpDown2_copen.Value = 2
        SetUsers(Nothing)
    End Sub
    Public Sub SetInputIndex(ByVal value As Integer)
        input_number = value
        ' Only 1 to 8 have an image; any other value is still stored in input_number but leaves
        ' the picture as it was.
        Select Case value
            Case 1
                PictureEdit1.Image = My.Resources.dinput1
            Case 2
                PictureEdit1.Image = My.Resources.dinput2
            Case 3
                PictureEdit1.Image = My.Resources.dinput3
            Case 4
                PictureEdit1.Image = My.Resources.dinput4
            Case 5
                PictureEdit1.Image = My.Resources.dinput5
            Case 6
                PictureEdit1.Image = My.Resources.dinput6
            Case 7
                PictureEdit1.Image = My.Resources.dinput7
            Case 8
                PictureEdit1.Image = My.Resources.dinput8
        End Select
    End Sub
    Public Function GetInputOpenBytes() As Byte()
        ' The text goes through ByteConversion.AsciiToBytes with 64 as its length argument; the
        ' close text below is handled the same way.
        Return ByteConversion.AsciiToBytes(TextBox02_inputopen.Text, 64)
    End Function
    Public Function GetInputOpenString() As String
        Return TextBox02_inputopen.Text
    End Function
    Public Function GetInputCloseBytes() As Byte()
        Return ByteConversion.AsciiToBytes(TextBox01_inputclose.Text, 64)
    End Function
    Public Function GetInputCloseString() As String
        Return TextBox01_inputclose.Text
    End Function
    Public Sub SetInputOpenBytes(ByVal bytearr As Byte())
        TextBox02_inputopen.Text = ByteConversion.BytesToAscii(bytearr)
    End Sub
    Public Sub SetInputCloseBytes(ByVal bytearr As Byte())
        TextBox01_inputclose.Text = ByteConversion.BytesToAscii(bytearr)
    End Sub
    Public Sub SetInputSettings(ByVal bset As Byte())
        ' Input that is Nothing, or whose length is anything but 7, is ignored without error and
        ' leaves the controls unchanged.
        If bset Is Nothing = False Then
            If bset.Length = 7 Then
                ' Byte layout: 0 close delay, 1 open delay, 2 user mask, 3 sequential flags, 4
                ' link; bytes 5 and 6 are not read.
                Utilità.set_numeric_safevalue(Me.NumericUpDown1_cclose, bset(0))
                Utilità.set_numeric_safevalue(Me.NumericUpDown2_copen, bset(1))
                SetEnabledUsers(bset(2))
                ' SetSequential runs before SetLink, so the checkbox handler it may trigger sees
                ' the link box still in its previous state.
                SetSequential(bset(3))
                SetLink(bset(4))
            End If
        End If
    End Sub
    Public Function GetInputsSettings() As Byte()
        ' New Byte(6) gives seven elements; bytes 5 and 6 are left at 0 to match the length
        ' SetInputSettings demands.
        Dim ret As Byte() = New Byte(6) {}
        Me.NumericUpDown1_cclose.Update()
        Me.NumericUpDown2_copen.Update()
        Me.NumericUpDown1_cclose.Refresh()
        Me.NumericUpDown2_copen.Refresh()
        ' CByte rounds the decimal value and throws OverflowException for values outside 0 to 255.
        ret(0) = CByte(Me.NumericUpDown1_cclose.Value)
        ret(1) = CByte(Me.NumericUpDown2_copen.Value)
        ret(2) = GetUsers()
        ret(3) = GetSequential()
        ret(4) = GetLink()
        Return ret
    End Function
    ''' <summary>
    ''' Sequential is the enabled bit (b0) of the flag byte alone; the OPEN event-mode bit (b1) does
    ''' not count.
    ''' </summary>
    Public Function GetInputsSet() As InputSettings
        Return New InputSettings With {.CloseDelay = CInt(Me.NumericUpDown1_cclose.Value), _
                                       .OpenDelay = CInt(Me.NumericUpDown2_copen.Value), _
                                       .EnabledUsers = ByteConversion.Byte2Bits(GetUsers), _
                                       .Sequential = CBool(GetSequential() And 1), _
                                       .Link = GetLink()}
    End Function
    Private Sub CheckBox10_userall_Click(sender As Object, e As System.EventArgs) Handles CheckBox10_userall.Click
        ' The box is cleared at once so it behaves like a button; only user boxes that SetUsers
        ' enabled get checked.
        Me.CheckBox10_userall.Checked = False
        If Me.CheckBox2_user1.Enabled Then Me.CheckBox2_user1.Checked = True
        If Me.CheckBox3_user2.Enabled Then Me.CheckBox3_user2.Checked = True
        If Me.CheckBox4_user3.Enabled Then Me.CheckBox4_user3.Checked = True
        If Me.CheckBox5_user4.Enabled Then Me.CheckBox5_user4.Checked = True
        If Me.CheckBox6_user5.Enabled Then Me.CheckBox6_user5.Checked = True
        If Me.CheckBox7_user6.Enabled Then Me.CheckBox7_user6.Checked = True
        If Me.CheckBox8_user7.Enabled Then Me.CheckBox8_user7.Checked = True
        If Me.CheckBox9_user8.Enabled Then Me.CheckBox9_user8.Checked = True
    End Sub
    Private Sub CheckBox11_usernone_Click(sender As Object, e As System.EventArgs) Handles CheckBox11_usernone.Click
        ' Unlike the select-all handler, this one unchecks every user box, disabled ones included.
        Me.CheckBox11_usernone.Checked = False
        Me.CheckBox2_user1.Checked = False
        Me.CheckBox3_user2.Checked = False
        Me.CheckBox4_user3.Checked = False
        Me.CheckBox5_user4.Checked = False
        Me.CheckBox6_user5.Checked = False
        Me.CheckBox7_user6.Checked = False
        Me.CheckBox8_user7.Checked = False
        Me.CheckBox9_user8.Checked = False
    End Sub
    ''' <summary>
    ''' Each checked box ORs in one bit, user1 as 1 up to user8 as 128; with users 1 and 3 checked
    ''' the result is 1 Or 4 = 5. Disabled boxes still count if they stay checked.
    ''' </summary>
    Public Function GetUsers() As Byte
        Dim z As New Byte
        z = 0
        If Me.CheckBox2_user1.Checked = True Then z = z Or CByte(1)
        If Me.CheckBox3_user2.Checked = True Then z = z Or CByte(2)
        If Me.CheckBox4_user3.Checked = True Then z = z Or CByte(4)
        If Me.CheckBox5_user4.Checked = True Then z = z Or CByte(8)
        If Me.CheckBox6_user5.Checked = True Then z = z Or CByte(16)
        If Me.CheckBox7_user6.Checked = True Then z = z Or CByte(32)
        If Me.CheckBox8_user7.Checked = True Then z = z Or CByte(64)
        If Me.CheckBox9_user8.Checked = True Then z = z Or CByte(128)
        Return z
    End Function
    Public Sub SetUsers(ByVal users As List(Of SmsUsersPanel.User))
        ' Nothing is treated as an empty list, so every label and box is disabled.
        If users Is Nothing Then users = New List(Of SmsUsersPanel.User)
        ' Label n is enabled only when at least n users exist; users past the eighth are ignored.
        Me.LabelU1.Enabled = (users.Count > 0)
        Me.LabelU2.Enabled = (users.Count > 1)
        Me.LabelU3.Enabled = (users.Count > 2)
        Me.LabelU4.Enabled = (users.Count > 3)
        Me.LabelU5.Enabled = (users.Count > 4)
        Me.LabelU6.Enabled = (users.Count > 5)
        Me.LabelU7.Enabled = (users.Count > 6)
        Me.LabelU8.Enabled = (users.Count > 7)
        Me.CheckBox2_user1.Enabled = Me.LabelU1.Enabled
        Me.CheckBox3_user2.Enabled = Me.LabelU2.Enabled
        Me.CheckBox4_user3.Enabled = Me.LabelU3.Enabled
        Me.CheckBox5_user4.Enabled = Me.LabelU4.Enabled
        Me.CheckBox6_user5.Enabled = Me.LabelU5.Enabled
        Me.CheckBox7_user6.Enabled = Me.LabelU6.Enabled
        Me.CheckBox8_user7.Enabled = Me.LabelU7.Enabled
        Me.CheckBox9_user8.Enabled = Me.LabelU8.Enabled
        ' Tooltips are set only for existing users; labels beyond the count keep any tooltip set
        ' by an earlier call.
        If users.Count >= 1 Then ToolTip1.SetToolTip(Me.LabelU1, users(0).Name)
        If users.Count >= 2 Then ToolTip1.SetToolTip(Me.LabelU2, users(1).Name)
        If users.Count >= 3 Then ToolTip1.SetToolTip(Me.LabelU3, users(2).Name)
        If users.Count >= 4 Then ToolTip1.SetToolTip(Me.LabelU4, users(3).Name)
        If users.Count >= 5 Then ToolTip1.SetToolTip(Me.LabelU5, users(4).Name)
        If users.Count >= 6 Then ToolTip1.SetToolTip(Me.LabelU6, users(5).Name)
        If users.Count >= 7 Then ToolTip1.SetToolTip(Me.LabelU7, users(6).Name)
        If users.Count >= 8 Then ToolTip1.SetToolTip(Me.LabelU8, users(7).Name)
        If users.Count >= 1 Then ToolTip1.SetToolTip(Me.CheckBox2_user1, users(0).Name)
        If users.Count >= 2 Then ToolTip1.SetToolTip(Me.CheckBox3_user2, users(1).Name)
        If users.Count >= 3 Then ToolTip1.SetToolTip(Me.CheckBox4_user3, users(2).Name)
        If users.Count >= 4 Then ToolTip1.SetToolTip(Me.CheckBox5_user4, users(3).Name)
        If users.Count >= 5 Then ToolTip1.SetToolTip(Me.CheckBox6_user5, users(4).Name)
        If users.Count >= 6 Then ToolTip1.SetToolTip(Me.CheckBox7_user6, users(5).Name)
        If users.Count >= 7 Then ToolTip1.SetToolTip(Me.CheckBox8_user7, users(6).Name)
        If users.Count >= 8 Then ToolTip1.SetToolTip(Me.CheckBox9_user8, users(7).Name)
    End Sub
    Private Sub SetEnabledUsers(ByVal value As Byte)
        ' Bits b0 to b7 map to users 1 to 8 in the same order GetUsers builds them, so a mask read
        ' and written back is unchanged.
        Dim m As New ByteConversion.ByteVal
        m.Val = value
        Me.CheckBox2_user1.Checked = m.b0
        Me.CheckBox3_user2.Checked = m.b1
        Me.CheckBox4_user3.Checked = m.b2
        Me.CheckBox5_user4.Checked = m.b3
        Me.CheckBox6_user5.Checked = m.b4
        Me.CheckBox7_user6.Checked = m.b5
        Me.CheckBox8_user7.Checked = m.b6
        Me.CheckBox9_user8.Checked = m.b7
    End Sub
    Private Function GetSequential() As Byte
        Dim x As New ByteConversion.ByteVal
        ' Bit b0 carries the sequential checkbox, and b1 is set only when the event mode is item
        ' 1.
        x.b0 = Me.CheckBoxSequential.Checked
        x.b1 = False
        If ComboBoxSeqEvent.SelectedIndex = 1 Then x.b1 = True
        Return x.Val
    End Function
    Private Sub SetSequential(ByVal value As Byte)
        Dim x As New ByteConversion.ByteVal
        x.Val = value
        ' The checkbox is set first because its CheckedChanged handler may reset the combo to item
        ' 0 when the link box is unchecked; setting the combo afterwards keeps the stored mode.
        Me.CheckBoxSequential.Checked = x.b0
        If x.b1 Then
            Me.ComboBoxSeqEvent.SelectedIndex = 1
        Else
            Me.ComboBoxSeqEvent.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Enables or disables the whole group whose caption shows the input number; the checked state
    ''' of its boxes is kept.
    ''' </summary>
    Public Property LinkEnabled As Boolean
        Set(value As Boolean)
            Me.GroupBox3.Enabled = value
        End Set
        Get
            Return GroupBox3.Enabled
        End Get
    End Property
    Private Function GetLink() As Byte
        Dim x As New ByteConversion.ByteVal
        ' Starts from zero so only b0, taken from CheckBox1, can be set in the returned byte.
        x.Val = 0
        x.b0 = Me.CheckBox1.Checked
        Return x.Val
    End Function
    Private Sub SetLink(ByVal value As Byte)
        Dim x As New ByteConversion.ByteVal
        x.Val = value
        ' Only b0 of the stored byte is read; any other bits are ignored.
        Me.CheckBox1.Checked = x.b0
    End Sub
    ''' <summary>
    ''' False selects item 0 and True item 1, the same choice that bit b1 of the sequential byte
    ''' records.
    ''' </summary>
    Public Sub SetLogicMode(ByVal value As Boolean)
        If value = False Then
            Me.ComboBoxSeqEvent.SelectedIndex = 0
        Else
            Me.ComboBoxSeqEvent.SelectedIndex = 1
        End If
    End Sub
    Public Function GetLogicMode() As Boolean
        ' Any index other than 1, including -1 with nothing selected, reads as False.
        If Me.ComboBoxSeqEvent.SelectedIndex = 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub ZoomTrackBarControl1_EditValueChanged(sender As Object, e As System.EventArgs) Handles ZoomTrackBarControl1.EditValueChanged
        ' Copies the track bar value straight into the picture's zoom percentage.
        Me.PictureEdit1.Properties.ZoomPercent = Me.ZoomTrackBarControl1.Value
    End Sub

    Private Sub PictureEdit1_EditValueChanged(sender As Object, e As System.EventArgs) Handles PictureEdit1.EditValueChanged

    End Sub

    ''' <summary>
    ''' Value type returned by GetInputsSet; Link holds the raw byte from GetLink rather than a
    ''' Boolean.
    ''' </summary>
    Public Structure InputSettings
        Public Property CloseDelay As Integer
        Public Property OpenDelay As Integer
        Public Property EnabledUsers As ByteConversion.EightBits
        Public Property Sequential As Boolean
        Public Property Link As Byte
    End Structure
End Class
