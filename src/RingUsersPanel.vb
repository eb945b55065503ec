''' <summary>
''' Keeps a list of up to 300 phone-number and name entries in DataGridView1, plus a ring-mode
''' setting, and converts both to and from 64-byte records. Entries reach the grid one at a time
''' through the two text boxes and AddUser, or in bulk: Add_UserBytes gathers decoded records into
''' UsersList, and Populate_Users then rebuilds the grid from that list. GetUsers reads one row back
''' out as a record, and SetRingMode and GetRingMode map a Ringmode record onto the radio buttons,
''' the pulse count, the reply check box and the SMS text. The RowsAdded and RowsRemoved handlers
''' keep the "n/300" counter and the Add button in step and raise UsersChanged. Column 1 holds a
''' 1-based position that is renumbered after each insert, delete or move.
''' </summary>
Public Class RingUsersPanel


    ''' <summary>
    ''' Raised only from the RowsAdded and RowsRemoved handlers, with an empty EventArgs, so
    ''' listeners learn that the grid changed but not which rows.
    ''' </summary>
    Public Event UsersChanged(ByVal sender As Object, ByRef e As EventArgs)

    Private icoimage As Image = My.Resources.worker_16
    ''' <summary>
    ''' Record layout: byte 0 is the mode, bytes 1 and 2 are the pulse count as high then low byte,
    ''' byte 3 is the reply flag, and bytes 4 to 38 are the 35-byte SMS text.
    ''' </summary>
    Public Structure Ringmode
        Property mode As Byte
        Property pulsehb As Byte
        Property pulselb As Byte
        Property reply As Byte
        Property smspulse As Byte()
        ''' <summary>
        ''' Rejects Nothing and any length other than 64 by returning False, which leaves every
        ''' field at its default; SetRingMode ignores this result and applies whatever the fields
        ''' hold.
        ''' </summary>
        Function FromBytes(ByVal data As Byte()) As Boolean
            If data Is Nothing Then Return False
            If data.Length <> 64 Then Return False
            mode = data(0)
            pulsehb = data(1)
            pulselb = data(2)
            reply = data(3)
            smspulse = ByteConversion.SubBytes(data, 4, 35)
            Return True
        End Function
        ''' <summary>
        ''' smspulse is copied from offset 4 onward; GetRingMode always supplies 35 bytes, so bytes
        ''' 39 to 63 stay zero.
        ''' </summary>
        Function ToBytes() As Byte()
            Dim bytes(63) As Byte
            bytes(0) = mode
            bytes(1) = pulsehb
            bytes(2) = pulselb
            bytes(3) = reply
            Dim i As Integer = 0
            For Each c As Byte In smspulse
                bytes(4 + i) = smspulse(i)
                i += 1
            Next
            Return bytes
        End Function
    End Structure
    ''' <summary>
    ''' Stores the manager in lng, so this must run before the Add or Delete handlers, which read
    ''' their messages from lng.
    ''' </summary>
    Sub SetLanguage(ByVal man As Resources.ResourceManager)
        Me.Column1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.HeaderText = "n°"
        Me.DataGridViewTextBoxColumn2.HeaderText = man.GetString("urstr3")
        Me.DataGridViewTextBoxColumn3.HeaderText = man.GetString("urstr4")
        Me.Label1_number.Text = man.GetString("urstr3")
        Me.Label2_name.Text = man.GetString("urstr4")
        Me.Button1.Text = man.GetString("urstr5")
        Me.Button2.Text = man.GetString("urstr7")
        Me.Button3.Text = man.GetString("urstr6")
        Me.RadioButton1.Text = man.GetString("var08")
        Me.RadioButton2.Text = man.GetString("var09")
        Me.CheckBoxReply.Text = man.GetString("var10")
        Me.GroupBox1.Text = man.GetString("var07")
        Me.GroupBox2.Text = man.GetString("urstr6")
        Me.GroupBox3.Text = man.GetString("var11")
        Me.Label1.Text = man.GetString("urstr6")
        Me.Label2.Text = man.GetString("urstr6")
        Me.lng = man
    End Sub
    Private lng As Resources.ResourceManager
    Private test As Integer 'temp var        
    ''' <summary>
    ''' Set by the Edit button and consumed by the next AddUser, which puts the edited row back at
    ''' lastmodifyindex instead of appending it.
    ''' </summary>
    Private modifyenabled As Boolean
    Private lastmodifyindex As Integer
    ''' <summary>
    ''' Checks the number first and then the name, marks only the first empty field through
    ''' ErrorProvider, and stops there; a field that passes has its old error mark cleared.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If TextBox2_numero.Text = "" Then
                ErrorProvider1.SetError(TextBox2_numero, lng.GetString("urstr1")) 'devi inserire il numero
                Exit Sub
            Else
                ErrorProvider1.SetError(TextBox2_numero, "")
            End If
            If TextBox3_nome.Text = "" Then
                ErrorProvider1.SetError(TextBox3_nome, lng.GetString("urstr2")) 'devi inserire il nome
                Exit Sub
            Else
                ErrorProvider1.SetError(TextBox3_nome, "")
            End If

            AddUser(TextBox2_numero.Text, TextBox3_nome.Text)
            test += 1

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' After a Yes answer, all selected rows are removed and column 1 is renumbered from 1, so
    ''' deleting row 2 of 3 leaves positions 1 and 2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MessageBox.Show(Me, lng.GetString("urstrr10"), lng.GetString("urstrr11"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            For Each row As DataGridViewRow In Me.DataGridView1.SelectedRows
                Me.DataGridView1.Rows.Remove(row)
            Next
            Dim i As Integer
            For Each row In Me.DataGridView1.Rows
                i += 1
                row.Cells(1).Value = i
            Next
            Me.TextBox2_numero.Clear()
            Me.TextBox3_nome.Clear()
            ErrorProvider1.SetError(TextBox2_numero, "")
            ErrorProvider1.SetError(TextBox3_nome, "")
        End If
    End Sub
    ''' <summary>
    ''' Edit copies the number (cell 2) and name (cell 3) into the text boxes and removes the row at
    ''' once; the entry exists again only when Add is pressed. The button stays disabled until the
    ''' selection changes back to exactly one row.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        With Me.DataGridView1
            If .SelectedRows.Count = 1 Then
                lastmodifyindex = .SelectedRows(0).Index
                Me.TextBox2_numero.Text = .SelectedRows(0).Cells(2).Value
                Me.TextBox3_nome.Text = .SelectedRows(0).Cells(3).Value
                .Rows.Remove(.SelectedRows(0))
                modifyenabled = True
            End If
        End With
        Me.Button3.Enabled = False
    End Sub
    ''' <summary>
    ''' Does nothing once the grid holds 300 rows. Cells are icon, position, number, name; the
    ''' position Rowcount + 1 is provisional, because the loop below renumbers every row after an
    ''' insert.
    ''' </summary>
    Private Sub AddUser(ByVal Numero As String, ByVal Nome As String)
        With Me.DataGridView1
            .SuspendLayout()
            Dim Rowcount As Integer = DataGridView1.Rows.Count
            If Rowcount < 300 Then
                Dim row As New DataGridViewRow
                row.Resizable = DataGridViewTriState.False
                row.CreateCells(Me.DataGridView1, icoimage, Rowcount + 1, Numero, Nome)
                row.Height = 18
                ' After Edit, the row goes back at the index it was taken from, or at the end when
                ' rows deleted since leave fewer rows than that.
                If modifyenabled = True Then
                    .Rows.Insert(Math.Min(lastmodifyindex, .Rows.Count), row)
                    modifyenabled = False
                Else
                    Me.DataGridView1.Rows.Add(row)
                End If
                Dim i As Integer
                For Each row In DataGridView1.Rows
                    i += 1
                    row.Cells(1).Value = i
                Next
                ' Scrolls so the last row is visible; with a single row the target is 0, and the
                ' assignment is skipped.
                Dim target As Integer = .Rows.Count - 1
                If target > 0 Then Me.DataGridView1.FirstDisplayedScrollingRowIndex = target
                Utilità.InvokeControl(Me.TextBox2_numero, Sub(x) x.Clear())
                Utilità.InvokeControl(Me.TextBox3_nome, Sub(x) x.Clear())
            End If
            .ResumeLayout()
            .Refresh()
        End With

    End Sub
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click

    End Sub
    ''' <summary>
    ''' Greys the text and headers while the grid is disabled and restores black when it is enabled.
    ''' </summary>
    Private Sub DataGridView1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.EnabledChanged
        If Me.DataGridView1.Enabled Then
            DataGridView1.ForeColor = Color.Black
            DataGridView1.ColumnHeadersDefaultCellStyle.ForeColor = Color.Black
        Else
            DataGridView1.ForeColor = Color.Gray
            DataGridView1.ColumnHeadersDefaultCellStyle.ForeColor = Color.LightGray
        End If
    End Sub
    Private Sub DataGridView1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Enter
        DataGridView1.ScrollBars = ScrollBars.None
        DataGridView1.ScrollBars = ScrollBars.Both
    End Sub

    ''' <summary>
    ''' Shows the count as "n/300" and disables Add exactly at 300, which matches AddUser's limit.
    ''' </summary>
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView1.RowsAdded
        LabelA.Text = DataGridView1.Rows.Count & "/300"
        If DataGridView1.Rows.Count = 300 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
        RaiseEvent UsersChanged(Me, New EventArgs)
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        LabelA.Text = DataGridView1.Rows.Count & "/300"
        If DataGridView1.Rows.Count = 300 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
        RaiseEvent UsersChanged(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Enter in the number box moves focus to the name box; SuppressKeyPress keeps the key from
    ''' reaching KeyPress.
    ''' </summary>
    Private Sub TextBox2_numero_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2_numero.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Me.TextBox3_nome.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Lets through digits, backspace, and '+' only while the box is empty, so "+39" can be typed
    ''' but the '+' in "3+" is refused.
    ''' </summary>
    Private Sub TextBox2_numero_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox2_numero.KeyPress
        '48 -> 57,  0-9
        '43 -> +
        '08 -> BACKSPACE
        If (e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = ChrW(8) Or (TextBox2_numero.TextLength = 0 And e.KeyChar = "+"c) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Catches text that bypasses KeyPress, such as pasted text: any character outside digits and
    ''' '+' empties the whole box. A '+' in a later position passes this check, so a pasted "12+3"
    ''' is kept.
    ''' </summary>
    Private Sub TextBox2_numero_TextChanged(sender As Object, e As EventArgs) Handles TextBox2_numero.TextChanged
        For Each ch As Char In TextBox2_numero.Text
            If "+1234567890".Contains(ch) = False Then
                sender.clear()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Enter in the name box runs the same path as the Add button and returns focus to the number
    ''' box for the next entry.
    ''' </summary>
    Private Sub TextBox3_nome_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3_nome.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Button1_Click(Me, New EventArgs)
            Me.TextBox2_numero.Focus()
        End If
    End Sub
    Private Sub TextBox3_nome_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox3_nome.KeyPress
        ' And binds tighter than Or, so this accepts codes 31 to 255 from Asc, or any control
        ' character.
        If Asc(e.KeyChar) >= 31 And Asc(e.KeyChar) <= 255 Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Edit, Up and Down are enabled when exactly one row is selected, but only Edit is disabled
    ''' otherwise; Up and Down act on the first selected row.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.SelectedRows.Count = 1 Then
            Me.Button3.Enabled = True
            Me.Button4.Enabled = True
            Me.Button5.Enabled = True
        Else
            Me.Button3.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Shared by Buttons 1 to 3, and reached through late binding on sender: an orange border while
    ''' enabled, light grey while disabled.
    ''' </summary>
    Private Sub Button1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.EnabledChanged, Button2.EnabledChanged, Button3.EnabledChanged
        If sender.enabled Then
            sender.FlatAppearance.BorderColor = Color.DarkOrange
        Else
            sender.FlatAppearance.BorderColor = Color.LightGray
        End If
    End Sub


    ''' <summary>
    ''' Holds one entry as decoded strings; the constructor takes the number first and the name
    ''' second.
    ''' </summary>
    Public Class User
        Property Name As String
        Property Number As String
        Sub New(ByVal num As String, ByVal nam As String)
            Me.Name = nam
            Me.Number = num
        End Sub
    End Class
    ''' <summary>
    ''' Staging list filled by Add_UserBytes and shown by Populate_Users; edits in the grid are
    ''' never written back to it, and only ClearUserList empties it.
    ''' </summary>
    Private UsersList As New List(Of User)

    ''' <summary>
    ''' Builds a record with the number in bytes 0 to 15 and the name in bytes 16 to 31, each padded
    ''' with NUL, and bytes 32 to 63 left zero. Only the first 16 characters of each are kept. An
    ''' index past the last row returns an all-zero record, so "+39" gives '+', '3', '9' followed by
    ''' thirteen zeros.
    ''' </summary>
    Public Function GetUsers(ByVal index As Integer) As Byte()
        Dim data(63) As Byte
        If Me.DataGridView1.RowCount > index Then
            Dim numero As String = Me.DataGridView1.Rows(index).Cells(2).Value
            Dim nome As String = Me.DataGridView1.Rows(index).Cells(3).Value
            numero = numero.PadRight(16, ChrW(0))
            nome = nome.PadRight(16, ChrW(0))
            For i As Integer = 0 To 15
                data(i) = Asc(numero(i))
                data(i + 16) = Asc(nome(i))
            Next
            Return data
        Else
            Return data
        End If
    End Function
    ''' <summary>
    ''' Uses the same layout as GetUsers and skips a record whose first number byte is 0, an empty
    ''' slot; the rest go straight into the grid through AddUser, under its 300-row limit.
    ''' </summary>
    Private Sub AddUsers(ByVal data() As Byte)
        If data.Length <> 64 Then Exit Sub
        Dim numero() As Byte = ByteConversion.SubBytes(data, 0, 16)
        Dim nome() As Byte = ByteConversion.SubBytes(data, 16, 16)
        If numero(0) <> 0 Then
            AddUser(ByteConversion.BytesToAscii(numero), ByteConversion.BytesToAscii(nome))

        End If
    End Sub
    Public Sub ClearUserList()
        UsersList.Clear()
    End Sub
    ''' <summary>
    ''' Ignores records that are not 64 bytes long. A record is kept only when the number's first
    ''' byte is a digit (48 to 57) or '+' (43), which also meets the containnumber test, so empty
    ''' slots with a leading zero are skipped.
    ''' </summary>
    Public Sub Add_UserBytes(ByVal data() As Byte)
        If data.Length <> 64 Then Exit Sub
        Dim numero() As Byte = ByteConversion.SubBytes(data, 0, 16)
        Dim nome() As Byte = ByteConversion.SubBytes(data, 16, 16)

        Dim containnumber As Boolean
        For Each bnum As Byte In numero
            If bnum >= 48 And bnum <= 57 Or bnum = 43 Then
                containnumber = True
            End If
        Next
        If containnumber Then
            If (numero(0) >= 48 And numero(0) <= 57 Or numero(0) = 43) Then ' C'è il numero
                UsersList.Add(New User(ByteConversion.BytesToAscii(numero), ByteConversion.BytesToAscii(nome)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces every grid row with one row per UsersList entry, in list order and numbered 1 to n.
    ''' Unlike AddUser, this path has no 300 limit and makes rows resizable.
    ''' </summary>
    Public Sub Populate_Users()
        With Me.DataGridView1
            .SuspendLayout()
            .Rows.Clear()
            Dim i As Integer
            Dim rowlist As New List(Of DataGridViewRow)
            For Each us As User In UsersList
                i += 1
                Dim row As New DataGridViewRow
                row.Resizable = DataGridViewTriState.True
                row.CreateCells(Me.DataGridView1, icoimage, i, us.Number, us.Name)
                row.Height = 18
                rowlist.Add(row)
            Next
            DataGridView1.Rows.AddRange(rowlist.ToArray)
            Utilità.InvokeControl(Me.TextBox2_numero, Sub(x) x.Clear())
            Utilità.InvokeControl(Me.TextBox3_nome, Sub(x) x.Clear())
        End With
        Me.DataGridView1.ResumeLayout()
        Me.DataGridView1.Refresh()
        Me.DataGridView1.Update()
    End Sub

    ''' <summary>
    ''' Empties only the grid; UsersList keeps its entries, so a later Populate_Users shows them
    ''' again.
    ''' </summary>
    Public Sub Clear()
        Me.DataGridView1.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Deselects all rows whenever visibility changes, so the selection-driven buttons see a fresh
    ''' selection next time.
    ''' </summary>
    Private Sub DataGridView1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.VisibleChanged
        For Each row As DataGridViewRow In Me.DataGridView1.SelectedRows
            row.Selected = False
        Next
    End Sub
    ''' <summary>
    ''' Counts grid rows, including typed entries, not the entries in UsersList.
    ''' </summary>
    Public Function UsersCount() As Integer
        Return Me.DataGridView1.RowCount
    End Function

    ''' <summary>
    ''' Moves the first selected row up by one: for example, the row at index 3 goes to 2 and the
    ''' old 2 becomes 3. It then renumbers the rows and reselects the moved row. The RemoveAt and
    ''' Insert pair raises UsersChanged twice; a row already at index 0 stays put.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.DataGridView1.SelectedRows.Count > 0 Then
            Dim row As DataGridViewRow = Me.DataGridView1.SelectedRows(0)
            Dim index As Integer = row.Index
            If index > 0 Then
                Me.DataGridView1.Rows.RemoveAt(index)
                Me.DataGridView1.Rows.Insert(index - 1, row)
                Dim i As Integer
                For Each r As DataGridViewRow In Me.DataGridView1.Rows
                    i += 1
                    r.Cells(1).Value = i
                    r.Selected = False
                Next
                Me.DataGridView1.Rows.Item(index - 1).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of Up: the row moves down by one, and the last row stays put.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Me.DataGridView1.SelectedRows.Count > 0 Then
            Dim row As DataGridViewRow = Me.DataGridView1.SelectedRows(0)
            Dim index As Integer = row.Index
            If index < Me.DataGridView1.Rows.Count - 1 Then
                Me.DataGridView1.Rows.RemoveAt(index)
                Me.DataGridView1.Rows.Insert(index + 1, row)
                Dim i As Integer
                For Each r As DataGridViewRow In Me.DataGridView1.Rows
                    i += 1
                    r.Cells(1).Value = i
                    r.Selected = False
                Next
                Me.DataGridView1.Rows.Item(index + 1).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the grid and then adds 300 generated entries through AddUser; clearing first keeps
    ''' all of them under its 300-row limit. The numbers run from "+0001" to "+0300".
    ''' </summary>
    Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
        DataGridView1.Rows.Clear()
        For i As Integer = 1 To 300
            AddUser(i.ToString("+0000"), i.ToString("NOME:0000"))
        Next
    End Sub

    ''' <summary>
    ''' Mode 0 selects RadioButton1 and disables GroupBox3; any other value selects RadioButton2 and
    ''' enables it. A pulse count outside NumericUpDown2's range leaves the control's value
    ''' unchanged, and only a reply byte of exactly 1 ticks the check box.
    ''' </summary>
    Public Sub SetRingMode(ByVal data() As Byte)
        Dim nfo As New Ringmode
        nfo.FromBytes(data)
        If nfo.mode = 0 Then
            Me.GroupBox3.Enabled = False
            Me.RadioButton1.Checked = True
            Me.RadioButton2.Checked = False
        Else
            Me.GroupBox3.Enabled = True
            Me.RadioButton1.Checked = False
            Me.RadioButton2.Checked = True
        End If
        Dim imp As Integer = ByteConversion.BytesToWord(nfo.pulsehb, nfo.pulselb)
        If imp >= Me.NumericUpDown2.Minimum And imp <= Me.NumericUpDown2.Maximum Then
            Me.NumericUpDown2.Value = imp
        Else
            imp = Me.NumericUpDown2.Minimum
        End If
        If nfo.reply = 1 Then
            Me.CheckBoxReply.Checked = True
        Else
            Me.CheckBoxReply.Checked = False
        End If
        Me.TextBox1.Text = ByteConversion.BytesToAscii(nfo.smspulse)
    End Sub
    ''' <summary>
    ''' Mode stays 0 unless RadioButton2 is checked. The pulse value is split into high and low
    ''' bytes, and the SMS text is converted to exactly 35 bytes to fit the record.
    ''' </summary>
    Public Function GetRingMode() As Ringmode
        Dim nfo As New Ringmode
        If RadioButton1.Checked Then nfo.mode = 0
        If RadioButton2.Checked Then nfo.mode = 1
        nfo.pulsehb = ByteConversion.HighByte(NumericUpDown2.Value)
        nfo.pulselb = ByteConversion.LowByte(NumericUpDown2.Value)
        If CheckBoxReply.Checked Then nfo.reply = 1 Else nfo.reply = 0
        nfo.smspulse = ByteConversion.AsciiToBytes(TextBox1.Text, 35)
        Return nfo
    End Function
    Public Function GetRingModeBytes() As Byte()
        Return GetRingMode.ToBytes
    End Function


    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        Me.GroupBox3.Enabled = False
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        Me.GroupBox3.Enabled = True
    End Sub

    ''' <summary>
    ''' Allows only printable ASCII from space to '~', plus backspace.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar >= " "c And e.KeyChar <= "~"c Or e.KeyChar = ChrW(8) Then

            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' The "n/35" counter matches the 35-byte SMS field of the record.
        LabelSmsCount.Text = sender.TextLength & "/35"
    End Sub
    ''' <summary>
    ''' Shows the current 64-byte ring-mode record as dash-separated hex pairs, in the form
    ''' "00-0A-...".
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        TextBox2.Text = BitConverter.ToString(GetRingModeBytes)



    End Sub
    ''' <summary>
    ''' Loads 300 sample entries, "+0001"/"name0001" through "+0300"/"name0300", through the
    ''' UsersList path, so Populate_Users rebuilds the grid from them.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ClearUserList()
        For i As Integer = 1 To 300
            UsersList.Add(New User("+" & i.ToString("0000"), "name" & i.ToString("0000")))
        Next
        Populate_Users()
    End Sub
End Class
