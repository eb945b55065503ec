''' <summary>
''' Holds eight text fields, arranged in four numbered group boxes with two fields each, and
''' exchanges their contents with callers as byte arrays. Keystrokes typed into any field are
''' limited to printable ASCII, and each field has its own label counting characters against 35. The
''' Get_ functions encode a field's text through ByteConversion.AsciiToBytes, and the matching Set_
''' subs decode bytes back into text through ByteConversion.BytesToAscii. The clear sub empties
''' every field, and SetLanguage fills the captions from a ResourceManager supplied by the caller.
''' </summary>
Public Class Outputs
    ''' <summary>
    ''' One handler serves all eight fields. Setting Handled to True makes the TextBox drop the
    ''' character, so only space through tilde (0x20 to 0x7E) and Backspace get through. For
    ''' example, 'é' or Tab is rejected. Text assigned in code, such as by the Set_ subs, never
    ''' passes through this filter.
    ''' </summary>
    Private Sub TextBox01_R1close_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox01_R1close.KeyPress, TextBox02_R1open.KeyPress, TextBox03_R2close.KeyPress, TextBox04_R2open.KeyPress, TextBox05_R3close.KeyPress, TextBox06_R3open.KeyPress, TextBox07_R4close.KeyPress, TextBox08_R4open.KeyPress
        If (e.KeyChar >= " "c And e.KeyChar <= "~"c) Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox01_R1close_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox01_R1close.TextChanged
        ' The sender is read late-bound, so this relies on it being a TextBox. The counter
        ' refreshes on every change, including changes made by Set_R1close and clear. The 35 is
        ' only shown here and is not enforced by this code; typing 40 characters would display
        ' "40/35".
        Label09_R1closed.Text = sender.TextLength & "/35"
    End Sub
    Private Sub TextBox02_R1open_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox02_R1open.TextChanged
        Label10_R1open.Text = sender.TextLength & "/35"
    End Sub
    Private Sub TextBox03_R2close_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox03_R2close.TextChanged
        Label11_R2closed.Text = sender.TextLength & "/35"
    End Sub
    Private Sub TextBox04_R2open_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox04_R2open.TextChanged
        Label12_R2open.Text = sender.TextLength & "/35"
    End Sub
    Private Sub TextBox05_R3close_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox05_R3close.TextChanged
        Label13_R3closed.Text = sender.TextLength & "/35"
    End Sub
    Private Sub TextBox06_R3open_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox06_R3open.TextChanged
        Label14_R3open.Text = sender.TextLength & "/35"
    End Sub
    Private Sub TextBox07_R4close_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox07_R4close.TextChanged
        Label15_R4closed.Text = sender.TextLength & "/35"
    End Sub
    Private Sub TextBox08_R4open_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox08_R4open.TextChanged
        Label16_R4open.Text = sender.TextLength & "/35"
    End Sub
    ''' <summary>
    ''' Pairs with Set_R1close. Every Get_ function passes the same 64 to AsciiToBytes, so all eight
    ''' fields are encoded the same way.
    ''' </summary>
    Public Function Get_R1close() As Byte()
        Return ByteConversion.AsciiToBytes(TextBox01_R1close.Text, 64)
    End Function

    Public Function Get_R1open() As Byte()
        Return ByteConversion.AsciiToBytes(TextBox02_R1open.Text, 64)
    End Function

    Public Function Get_R2close() As Byte()
        Return ByteConversion.AsciiToBytes(TextBox03_R2close.Text, 64)
    End Function

    Public Function Get_R2open() As Byte()
        Return ByteConversion.AsciiToBytes(TextBox04_R2open.Text, 64)
    End Function

    Public Function Get_R3close() As Byte()
        Return ByteConversion.AsciiToBytes(TextBox05_R3close.Text, 64)
    End Function

    Public Function Get_R3open() As Byte()
        Return ByteConversion.AsciiToBytes(TextBox06_R3open.Text, 64)
    End Function

    Public Function Get_R4close() As Byte()
        Return ByteConversion.AsciiToBytes(TextBox07_R4close.Text, 64)
    End Function

    Public Function Get_R4open() As Byte()
        Return ByteConversion.AsciiToBytes(TextBox08_R4open.Text, 64)
    End Function
    ''' <summary>
    ''' Assigning Text raises TextChanged, which updates this field's counter label. Whatever
    ''' BytesToAscii returns is shown as it is, because the KeyPress filter only sees typed keys.
    ''' </summary>
    Public Sub Set_R1close(ByVal data() As Byte)
        TextBox01_R1close.Text = ByteConversion.BytesToAscii(data)
    End Sub

    Public Sub Set_R1open(ByVal data() As Byte)
        TextBox02_R1open.Text = ByteConversion.BytesToAscii(data)
    End Sub

    Public Sub Set_R2close(ByVal data() As Byte)
        TextBox03_R2close.Text = ByteConversion.BytesToAscii(data)
    End Sub

    Public Sub Set_R2open(ByVal data() As Byte)
        TextBox04_R2open.Text = ByteConversion.BytesToAscii(data)
    End Sub

    Public Sub Set_R3close(ByVal data() As Byte)
        TextBox05_R3close.Text = ByteConversion.BytesToAscii(data)
    End Sub

    Public Sub Set_R3open(ByVal data() As Byte)
        TextBox06_R3open.Text = ByteConversion.BytesToAscii(data)
    End Sub

    Public Sub Set_R4close(ByVal data() As Byte)
        TextBox07_R4close.Text = ByteConversion.BytesToAscii(data)
    End Sub

    Public Sub Set_R4open(ByVal data() As Byte)
        TextBox08_R4open.Text = ByteConversion.BytesToAscii(data)
    End Sub

    ''' <summary>
    ''' TextChanged fires only for fields whose text actually changes. Fields that held text
    ''' therefore reset their counters to "0/35", and fields that were already empty leave their
    ''' labels unchanged.
    ''' </summary>
    Public Sub clear()
        TextBox01_R1close.Clear()
        TextBox02_R1open.Clear()
        TextBox03_R2close.Clear()
        TextBox04_R2open.Clear()
        TextBox05_R3close.Clear()
        TextBox06_R3open.Clear()
        TextBox07_R4close.Clear()
        TextBox08_R4open.Clear()
    End Sub

    ''' <summary>
    ''' Every group caption comes from the "restr1" string followed by a space and its number 1 to
    ''' 4. All four groups share "restr2" and "restr3" for their two labels. If a key is missing,
    ''' GetString returns Nothing, so a caption would read " 1" and a label would become empty.
    ''' </summary>
    Public Sub SetLanguage(ByVal man As System.Resources.ResourceManager)
        GroupBox1.Text = man.GetString("restr1") & " " & 1
        GroupBox2.Text = man.GetString("restr1") & " " & 2
        GroupBox3.Text = man.GetString("restr1") & " " & 3
        GroupBox4.Text = man.GetString("restr1") & " " & 4
        Label01_R1cclose.Text = man.GetString("restr2")
        Label02_R1copen.Text = man.GetString("restr3")
        Label03_R2cclose.Text = man.GetString("restr2")
        Label04_R2copen.Text = man.GetString("restr3")
        Label05_R3cclose.Text = man.GetString("restr2")
        Label06_R3copen.Text = man.GetString("restr3")
        Label07_R4cclose.Text = man.GetString("restr2")
        Label08_R4copen.Text = man.GetString("restr3")
    End Sub
End Class
