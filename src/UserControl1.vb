Imports System.Resources

''' <summary>
''' Size stays 611 by 415, since the designer sets minimum and maximum to it.
''' One analog input: its mode and two thresholds, T1 and T2. The fields show the threshold that
''' RadioButtonT1 or RadioButtonT2 selects; the other one waits in its slot.
''' </summary>
Public Class UserControl1

    ''' <summary>
    ''' Decimals and unit per mode (0 disabled, 1 volts, 2 milliamperes, 3 PT100, 4 PT1000): the raw
    ''' values are those of the status frame, mV, hundredths of a mA and tenths of a degree.
    ''' </summary>
    Private Shared ReadOnly decimals As Integer() = {0, 3, 2, 1, 1}
    Private Shared ReadOnly units As String() = {"", "V", "mA", "°C", "°C"}
    Private mode As Integer
    Private shown As Integer
    Private slots As Byte()() = {New Byte(6) {}, New Byte(6) {}}
    Private closeTexts As String() = {"", ""}
    Private openTexts As String() = {"", ""}
    Private overUsers, belowUsers As CheckBox()

    Public Sub New()
        InitializeComponent()
        ' Both follow the grids' columns U1..U8, as the user sees them.
        overUsers = {CheckBox4_user3, CheckBox3_user2, CheckBox2_user1, CheckBox5_user4, CheckBox6_user5, CheckBox7_user6, CheckBox8_user7, CheckBox9_user8}
        belowUsers = {CheckBox3, CheckBox4, CheckBox6, CheckBox5, CheckBox7, CheckBox8, CheckBox9, CheckBox10}
        ComboBoxMode.SelectedIndex = 0
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label05_t1_title_over_Click(sender As Object, e As EventArgs) Handles Label05_t1_title_over.Click

    End Sub

    Private Sub UserControl1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Sub SetLanguage(ByVal man As ResourceManager, ByVal number As Integer)
        GroupBox3.Text = UCase(man.GetString("aistr1")) & " " & number
        Label1.Text = UCase(man.GetString("aistr2"))
        Label02_threshold1.Text = UCase(man.GetString("var04"))
        RadioButtonT1.Text = man.GetString("aistr2") & " 1"
        RadioButtonT2.Text = man.GetString("aistr2") & " 2"
        ComboBoxMode.Items(0) = man.GetString("crstr1")
        For i = 1 To 4
            ComboBoxMode.Items(i) = man.GetString("anstr" & i)
        Next
        GroupBox2.Text = man.GetString("var01")
        Label05_t1_title_over.Text = man.GetString("var12")
        Label10.Text = man.GetString("var13")
        Label12.Text = man.GetString("mastr1")
        GroupBox1.Text = UCase(man.GetString("opstr05"))
        Label13.Text = UCase(man.GetString("restr1"))
        Label14.Text = UCase(man.GetString("opstr06"))
        CheckBox11.Text = man.GetString("opstr03")
        CheckBox12.Text = man.GetString("opstr04")
    End Sub

    ''' <summary>
    ''' This input's 32 bytes of page 4: byte 0 the mode, bytes 1..7 T1, bytes 8..14 T2, the rest zero.
    ''' A threshold is its value and its hysteresis as signed words (high, low) in raw units, the
    ''' users of its close SMS, the users of its open SMS (bit n-1 for user n) and its relay byte
    ''' (b0..b2 relay 1..4 or 0 for none, b4 switch on close, b5 to ON, b6 switch on open, b7 to ON).
    ''' </summary>
    Public Function GetSettings() As Byte()
        StoreShown()
        Dim r(31) As Byte
        r(0) = CByte(mode)
        slots(0).CopyTo(r, 1)
        slots(1).CopyTo(r, 8)
        Return r
    End Function

    Public Sub SetSettings(ByVal bset As Byte())
        ComboBoxMode.SelectedIndex = If(bset(0) <= 4, bset(0), 0)
        slots = {SubBytes(bset, 1, 7), SubBytes(bset, 8, 7)}
        ShowSlot()
    End Sub

    ''' <summary>
    ''' Mode disabled, both thresholds zero and without texts, T1 on view.
    ''' </summary>
    Public Sub Clear()
        RadioButtonT1.Checked = True
        SetSettings(New Byte(31) {})
        Dim blank(63) As Byte
        T1_set_smsbody(blank, blank)
        T2_set_smsbody(blank, blank)
    End Sub

    ''' <summary>
    ''' close is sent when the value rises above the threshold, open when it falls back below.
    ''' </summary>
    Public Sub T1_set_smsbody(ByVal close As Byte(), ByVal open As Byte())
        SetTexts(0, close, open)
    End Sub

    Public Sub T2_set_smsbody(ByVal close As Byte(), ByVal open As Byte())
        SetTexts(1, close, open)
    End Sub

    Public Function T1_get_smsbody_close() As Byte()
        Return TextBytes(closeTexts, 0)
    End Function

    Public Function T1_get_smsbody_open() As Byte()
        Return TextBytes(openTexts, 0)
    End Function

    Public Function T2_get_smsbody_close() As Byte()
        Return TextBytes(closeTexts, 1)
    End Function

    Public Function T2_get_smsbody_open() As Byte()
        Return TextBytes(openTexts, 1)
    End Function

    Private Sub SetTexts(ByVal t As Integer, ByVal close As Byte(), ByVal open As Byte())
        StoreShown()
        closeTexts(t) = BytesToAscii(close)
        openTexts(t) = BytesToAscii(open)
        ShowSlot()
    End Sub

    Private Function TextBytes(ByVal texts As String(), ByVal t As Integer) As Byte()
        StoreShown()
        Return AsciiToBytes(texts(t), 64)
    End Function

    ''' <summary>
    ''' Copies the fields into the slot of the threshold on view.
    ''' </summary>
    Private Sub StoreShown()
        Dim s As Decimal = 10 ^ decimals(mode)
        Dim th As Integer = T1_min.Value * s
        Dim hy As Integer = T1_max.Value * s
        Dim relay As New ByteConversion.ByteVal
        Dim radios As RadioButton() = {RadioButton1, RadioButton2, RadioButton3, RadioButton4}
        For n = 1 To 4
            If radios(n - 1).Checked Then relay.Val = n
        Next
        relay.b4 = CheckBox11.Checked
        relay.b5 = ToggleSwitch1.IsOn
        relay.b6 = CheckBox12.Checked
        relay.b7 = ToggleSwitch2.IsOn
        slots(shown) = {HighByte(th), LowByte(th), HighByte(hy), LowByte(hy), GetMask(overUsers), GetMask(belowUsers), relay.Val}
        closeTexts(shown) = T1_inputclose_text.Text
        openTexts(shown) = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Puts the slot of the threshold on view into the fields; values outside the mode's range are
    ''' clamped.
    ''' </summary>
    Private Sub ShowSlot()
        Dim b As Byte() = slots(shown)
        Dim s As Decimal = 10 ^ decimals(mode)
        T1_min.Value = Math.Min(T1_min.Maximum, Math.Max(T1_min.Minimum, BytesToSignedWord(b(0), b(1)) / s))
        T1_max.Value = Math.Min(T1_max.Maximum, Math.Max(T1_max.Minimum, BytesToSignedWord(b(2), b(3)) / s))
        SetMask(overUsers, b(4))
        SetMask(belowUsers, b(5))
        Dim relay As New ByteConversion.ByteVal With {.Val = b(6)}
        RadioButton1.Checked = (b(6) And 7) = 1
        RadioButton2.Checked = (b(6) And 7) = 2
        RadioButton3.Checked = (b(6) And 7) = 3
        RadioButton4.Checked = (b(6) And 7) = 4
        CheckBox11.Checked = relay.b4
        ToggleSwitch1.IsOn = relay.b5
        CheckBox12.Checked = relay.b6
        ToggleSwitch2.IsOn = relay.b7
        T1_inputclose_text.Text = closeTexts(shown)
        TextBox1.Text = openTexts(shown)
    End Sub

    Private Function GetMask(ByVal boxes As CheckBox()) As Byte
        Dim m As Integer = 0
        For i = 0 To 7
            If boxes(i).Checked Then m = m Or (1 << i)
        Next
        Return m
    End Function

    Private Sub SetMask(ByVal boxes As CheckBox(), ByVal m As Byte)
        For i = 0 To 7
            boxes(i).Checked = (m And (1 << i)) <> 0
        Next
    End Sub

    ''' <summary>
    ''' A new mode keeps the raw values and shows them in its own unit and range.
    ''' </summary>
    Private Sub ComboBoxMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxMode.SelectedIndexChanged
        StoreShown()
        mode = Math.Max(ComboBoxMode.SelectedIndex, 0)
        Dim s As Decimal = 10 ^ decimals(mode)
        For Each box In {T1_min, T1_max}
            box.DecimalPlaces = decimals(mode)
            box.Minimum = -32768 / s
            box.Maximum = 32767 / s
        Next
        T1_max.Minimum = 0
        Label15.Text = units(mode)
        ShowSlot()
    End Sub

    Private Sub RadioButtonT_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonT1.CheckedChanged, RadioButtonT2.CheckedChanged
        Dim t As Integer = If(RadioButtonT2.Checked, 1, 0)
        If t = shown Then Return
        StoreShown()
        shown = t
        ShowSlot()
    End Sub

    ''' <summary>
    ''' The all (column 8) and none (column 9) buttons of both user grids act as push buttons.
    ''' </summary>
    Private Sub UsersAllNone_Click(sender As Object, e As EventArgs) Handles CheckBox10_userall.Click, CheckBox11_usernone.Click, CheckBox2.Click, CheckBox1.Click
        Dim box As CheckBox = sender
        box.Checked = False
        SetMask(If(box Is CheckBox10_userall Or box Is CheckBox11_usernone, overUsers, belowUsers), If(box Is CheckBox10_userall Or box Is CheckBox2, 255, 0))
    End Sub

    Private Sub Texts_TextChanged(sender As Object, e As EventArgs) Handles T1_inputclose_text.TextChanged, TextBox1.TextChanged
        T1_textlength_max.Text = T1_inputclose_text.TextLength & "/60"
        Label11.Text = TextBox1.TextLength & "/60"
    End Sub

    ''' <summary>
    ''' Printable ASCII and Backspace only, as on the digital inputs: Enter would add line breaks
    ''' that the 64-byte page does not keep.
    ''' </summary>
    Private Sub Texts_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T1_inputclose_text.KeyPress, TextBox1.KeyPress
        e.Handled = Not (e.KeyChar >= " "c And e.KeyChar <= "~"c Or e.KeyChar = ControlChars.Back)
    End Sub
End Class
