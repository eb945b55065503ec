' A Windows Forms panel that holds up to eight phone-number and name pairs in a grid and lets the
' user add, delete, edit and reorder them. Each grid row holds an icon, a 1-based position, the
' number and the name in cells 0 to 3, and every change to the row order is followed by a
' renumbering pass over cell 1. Entries leave as fixed 64-byte records through GetUsers and come
' back through Add_UserBytes into UsersList, which Populate_Users then copies into the grid. The
' row-added and row-removed handlers keep the "n/8" counter and the add button in step and raise
' UsersChanged. The handlers read messages from lng, so SetLanguage needs to run before the
' buttons are used.
Imports System.Resources
Public Class SmsUsersPanel
    ''' <summary>
    ''' One entry as handed out by GetUsersList and staged in UsersList.
    ''' </summary>
    Public Class User
        Public Property Name As String
        Public Property Number As String

        ''' <summary>
        ''' The number comes first and the name second, which is the reverse of the property order
        ''' above.
        ''' </summary>
        Public Sub New(ByVal num As String, ByVal nam As String)
            MyClass.Name = nam
            MyClass.Number = num
        End Sub
    End Class

    ''' <summary>
    ''' Raised from the row-added and row-removed handlers, so it fires on each insertion or removal
    ''' of grid rows, including the remove-then-insert done by the move buttons.
    ''' </summary>
    Public Event UsersChanged(ByVal sender As Object, ByRef e As System.EventArgs)
    Private icoimage As Drawing.Image = My.Resources2.Resources.worker_16
    Private lng As ResourceManager
    Dim test As Integer
    ''' <summary>
    ''' Set by the edit button and consumed by the next AddUser call, which then reinserts the row
    ''' at lastmodifyindex instead of appending it.
    ''' </summary>
    Dim modifyenabled As Boolean
    Dim lastmodifyindex As Integer
    ''' <summary>
    ''' Staging list filled by Add_UserBytes and emptied by ClearUserList; the grid only reflects it
    ''' after Populate_Users, and GetUsersList reads the grid rather than this list.
    ''' </summary>
    Dim UsersList As New List(Of User)()

    'Appliqua le lingue appropriate ai controlli
    Public Sub SetLanguage(ByVal man As ResourceManager)
        Column1.HeaderText = ""
        DataGridViewTextBoxColumn1.HeaderText = "n°"
        DataGridViewTextBoxColumn2.HeaderText = man.GetString("urstr3")
        DataGridViewTextBoxColumn3.HeaderText = man.GetString("urstr4")
        Label1_number.Text = man.GetString("urstr3")
        Label2_name.Text = man.GetString("urstr4")
        Button1.Text = man.GetString("urstr5")
        Button2.Text = man.GetString("urstr7")
        Button3.Text = man.GetString("urstr6")
        lng = man
    End Sub

#Region "Aggiunta Cancellazione Modifica"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The number field is checked first and the handler stops there, so only one error
            ' icon shows at a time; a field that passes has its old error cleared.
            If TextBox2_numero.Text = "" Then
                ErrorProvider1.SetError(TextBox2_numero, lng.GetString("urstr1"))

                Exit Sub
            Else
                ErrorProvider1.SetError(TextBox2_numero, "")
            End If
            If TextBox3_nome.Text = "" Then
                ErrorProvider1.SetError(TextBox3_nome, lng.GetString("urstr2"))
                Exit Sub
            Else
                ErrorProvider1.SetError(TextBox3_nome, "")
            End If
            ' AddUser does nothing once eight rows exist, and in that case the text boxes keep
            ' their contents.
            AddUser(TextBox2_numero.Text, TextBox3_nome.Text)
            test += 1
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        If MessageBox.Show(Me, lng.GetString("urstrr10"), lng.GetString("urstrr11"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            For Each row As DataGridViewRow In Me.DataGridView1.SelectedRows
                Me.DataGridView1.Rows.Remove(row)
            Next
            ' Removal leaves gaps in the position column (deleting the second of 1,2,3 leaves
            ' 1,3), so the remaining rows are renumbered from 1.
            For Each row In DataGridView1.Rows
                i += 1
                row.Cells(1).Value = i
            Next
            TextBox2_numero.Clear()
            TextBox3_nome.Clear()
            ErrorProvider1.SetError(TextBox2_numero, "")
            ErrorProvider1.SetError(TextBox3_nome, "")
        End If
    End Sub

    ''' <summary>
    ''' Editing loads the selected row into the text boxes and removes it from the grid. The saved
    ''' index lets the next add put it back in the same place, but if no add follows, the row stays
    ''' removed.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim dgv As DataGridView = Me.DataGridView1
        If dgv.SelectedRows.Count = 1 Then
            Me.lastmodifyindex = dgv.SelectedRows(0).Index
            TextBox2_numero.Text = dgv.SelectedRows.Item(0).Cells(2).Value
            TextBox3_nome.Text = dgv.SelectedRows.Item(0).Cells(3).Value
            dgv.Rows.Remove(dgv.SelectedRows(0))
            modifyenabled = True
        End If
        dgv = Nothing
        ' Stays disabled until SelectionChanged sees exactly one selected row again.
        Button3.Enabled = False
    End Sub

    Private Sub AddUser(ByVal Numero As String, ByVal Nome As String)
        Dim rowCount As Integer
        Dim row As System.Windows.Forms.DataGridViewRow
        With DataGridView1
            .SuspendLayout()
            rowCount = DataGridView1.Rows.Count
            ' Eight is the panel's capacity, and the same limit drives the counter and add button
            ' in the row handlers.
            If rowCount < 8 Then
                row = New System.Windows.Forms.DataGridViewRow
                row.Resizable = DataGridViewTriState.False
                ' Values fill the cells in column order: icon, position, number, name. The
                ' position is provisional and gets rewritten by the renumbering loop below.
                row.CreateCells(DataGridView1, icoimage, rowCount + 1, Numero, Nome)
                row.Height = 18
                'Se è attivo il modifica usa il punto della modifica come indice
                If Me.modifyenabled Then
                    ' The index is clamped because rows may have been deleted since the edit
                    ' began; for example, a saved index of 6 with 3 rows left inserts at 3, the
                    ' end of the list.
                    .Rows.Insert(Math.Min(Me.lastmodifyindex, .Rows.Count), row)
                    Me.modifyenabled = False
                Else
                    DataGridView1.Rows.Add(row)
                End If
                ' An insert in the middle shifts every later row, so all positions are rewritten;
                ' inserting at index 1 into 1,2,3 gives 1,2,3,4 again.
                rowCount = 0
                For Each row In DataGridView1.Rows
                    rowCount += 1
                    row.Cells(1).Value = rowCount
                Next
                Dim lastIndex As Integer = .Rows.Count - 1
                ' Scrolls to the newest row only when there is more than one row.
                If lastIndex > 0 Then
                    DataGridView1.FirstDisplayedScrollingRowIndex = lastIndex
                End If
                ' Both input boxes are emptied only after a row was really added.
                Utilità.InvokeControl(TextBox2_numero, Sub(x) x.Clear())
                Utilità.InvokeControl(TextBox3_nome, Sub(x) x.Clear())
            End If
            .ResumeLayout()
            .Refresh()
        End With

    End Sub


    Private Sub DataGridView1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.EnabledChanged

        If DataGridView1.Enabled Then
            Me.DataGridView1.ForeColor = Color.Black
            Me.DataGridView1.ColumnHeadersDefaultCellStyle.ForeColor = Color.Black
        Else
            Me.DataGridView1.ForeColor = Color.Gray
            Me.DataGridView1.ColumnHeadersDefaultCellStyle.ForeColor = Color.LightGray

        End If
    End Sub

    ''' <summary>
    ''' Shows the count as "n/8" and disables the add button exactly at eight rows.
    ''' </summary>
    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView1.RowsAdded
        LabelA.Text = DataGridView1.Rows.Count & "/" & "8"
        If DataGridView1.Rows.Count = 8 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
        RaiseEvent UsersChanged(Me, New EventArgs)
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        LabelA.Text = DataGridView1.Rows.Count & "/" & "8"
        If DataGridView1.Rows.Count = 8 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
        RaiseEvent UsersChanged(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Enter moves focus to the name box, and suppressing the key stops it from reaching KeyPress
    ''' and the text box.
    ''' </summary>
    Private Sub TextBox2_numero_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2_numero.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            TextBox3_nome.Focus()
        End If
    End Sub

    Private Sub TextBox2_numero_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2_numero.KeyPress
        ' Accepts digits and backspace, plus a single "+" only while the box is empty, so "+12"
        ' can be typed but "1+2" cannot.
        If (e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = Chr(8) Or ((TextBox2_numero.TextLength = 0) And (e.KeyChar = "+"c)) Then
            e.Handled = False ' Accetta questo carattere
        Else
            e.Handled = True ' Rifiuta questo carattere
        End If
    End Sub

    ''' <summary>
    ''' Catches text that skips KeyPress, such as a paste: any character outside "+" and the digits
    ''' clears the whole box. A "+" anywhere in the text passes this check.
    ''' </summary>
    Private Sub TextBox2_numero_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2_numero.TextChanged
        For Each C As Char In TextBox2_numero.Text
            If Not "+1234567890".Contains(C) Then
                sender.clear()
            End If
        Next
    End Sub
    Private Sub TextBox3_nome_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3_nome.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Enter in the name box submits the pair through the add handler and puts focus back
            ' on the number box for the next entry.
            Button1_Click(Me, New EventArgs)
            TextBox2_numero.Focus()
        End If
    End Sub

    Private Sub TextBox3_nome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3_nome.KeyPress
        ' Limits names to characters whose Asc code is 31 to 255 plus control keys, which fits the
        ' one-byte-per-character packing in GetUsers.
        If (Asc(e.KeyChar) >= 31) And (Asc(e.KeyChar) <= 255) Or Char.IsControl(e.KeyChar) Then
            e.Handled = False ' Accetta questo carattere
        Else
            e.Handled = True ' Rifiuta questo carattere
        End If
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Edit, up and down are enabled only for a single selection, but other selection counts
        ' disable only edit; the move handlers check the selection themselves.
        If Me.DataGridView1.SelectedRows.Count = 1 Then
            Me.Button3.Enabled = True
            Me.Button4.Enabled = True
            Me.Button5.Enabled = True

        Else
            Me.Button3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shared by the first three buttons; sender is used late-bound to recolour the flat border of
    ''' whichever button changed.
    ''' </summary>
    Private Sub Button1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.EnabledChanged, Button2.EnabledChanged, Button1.EnabledChanged
        If sender.enabled Then
            sender.FlatAppearance.BorderColor = Color.DarkOrange
        Else
            sender.FlatAppearance.BorderColor = Color.LightGray
        End If
    End Sub
#End Region

#Region "Aggiunta Cancellazione Modifica Metodi"
    ''' <summary>
    ''' Packs one row into 64 bytes: the number in bytes 0–15 and the name in 16–31, each
    ''' NUL-padded, with 32–63 left zero. "+12" gives '+','1','2' followed by 13 zeros, and any text
    ''' past 16 characters is cut off. An index past the last row returns all zeros, which the
    ''' readers treat as an empty slot.
    ''' </summary>
    Public Function GetUsers(ByVal index As Integer) As Byte()
        Dim data(63) As Byte
        If DataGridView1.RowCount > index Then
            Dim number As String = Me.DataGridView1.Rows.Item(index).Cells(2).Value
            Dim userName As String = Me.DataGridView1.Rows.Item(index).Cells(3).Value

            number = number.PadRight(16, Chr(0))
            userName = userName.PadRight(16, Chr(0))

            For i As Integer = 0 To 15
                data(i) = Asc(number.Chars(i))
                data(i + 16) = Asc(userName.Chars(i))
            Next

            Return data
        Else
            Return data
        End If
    End Function

    ''' <summary>
    ''' Built from the grid rows in display order, so it reflects reordering and edits.
    ''' </summary>
    Public Function GetUsersList() As List(Of User)
        Dim users As New List(Of User)()
        For Each row As DataGridViewRow In Me.DataGridView1.Rows
            users.Add(New User(row.Cells(2).Value, row.Cells(3).Value))
        Next
        Return users
    End Function

    ''' <summary>
    ''' Decodes one 64-byte record straight into the grid through AddUser, so the eight-row limit
    ''' and edit position apply; a zero first byte marks an empty slot and is skipped.
    ''' </summary>
    Private Sub AddUsers(ByVal data As Byte())
        If data.Length() <> 64 Then
            Exit Sub
        End If
        Dim buffernum As Byte() = ByteConversion.SubBytes(data, 0, 16)
        Dim buffernam As Byte() = ByteConversion.SubBytes(data, 16, 16)

        If Not buffernum(0) = 0 Then
            AddUser(ByteConversion.BytesToAscii(buffernum), ByteConversion.BytesToAscii(buffernam))
        End If
    End Sub

    Public Sub ClearUserList()
        UsersList.Clear()
    End Sub

    ''' <summary>
    ''' Same decoding as AddUsers, but it only appends to UsersList. The expected order is
    ''' ClearUserList, this call once per record, then Populate_Users.
    ''' </summary>
    Public Sub Add_UserBytes(ByVal data As Byte())
        If data.Length() <> 64 Then
            Exit Sub
        End If
        Dim buffernum As Byte() = ByteConversion.SubBytes(data, 0, 16)
        Dim buffernam As Byte() = ByteConversion.SubBytes(data, 16, 16)

        If Not buffernum(0) = 0 Then
            UsersList.Add(New User(ByteConversion.BytesToAscii(buffernum), ByteConversion.BytesToAscii(buffernam)))
        End If
    End Sub

    ''' <summary>
    ''' Replaces all grid rows with UsersList, numbered 1 upward in list order. The eight-row limit
    ''' is not applied here, and UsersList is not cleared, so calling it again rebuilds the same
    ''' rows.
    ''' </summary>
    Public Sub Populate_Users()
        Dim cnt As Integer
        Dim newusers As List(Of DataGridViewRow)
        Dim row As DataGridViewRow

        With DataGridView1
            .SuspendLayout()
            .Rows.Clear()
            newusers = New List(Of DataGridViewRow)()
            For Each i As User In UsersList
                cnt += 1
                row = New DataGridViewRow()
                row.Resizable = DataGridViewTriState.False
                row.CreateCells(DataGridView1, icoimage, cnt, i.Number, i.Name)
                row.Height = 18
                newusers.Add(row)
            Next
            DataGridView1.Rows.AddRange(newusers.ToArray())

            Utilità.InvokeControl(TextBox2_numero, Sub(x) x.Clear())
            Utilità.InvokeControl(TextBox3_nome, Sub(x) x.Clear())
            .ResumeLayout()
            .Refresh()
        End With

    End Sub
#End Region

    ''' <summary>
    ''' Empties the grid only; UsersList keeps its entries.
    ''' </summary>
    Public Sub Clear()
        DataGridView1.Rows.Clear()
    End Sub

    Private Sub DataGridView1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.VisibleChanged
        ' Drops any selection when the grid is shown or hidden, so SelectionChanged turns off the
        ' edit button.
        For Each row As DataGridViewRow In Me.DataGridView1.SelectedRows
            row.Selected = False
        Next
    End Sub

    Public Function UsersCount() As Integer
        Return DataGridView1.RowCount
    End Function


    ''' <summary>
    ''' Moves the selected row up by removing it and reinserting it one place higher, then renumbers
    ''' and reselects it. A row at index 2 (shown as 3) ends at index 1, shown as 2, and the top row
    ''' does not move.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click

        If DataGridView1.SelectedRows.Count > 0 Then
            Dim row As DataGridViewRow = DataGridView1.SelectedRows(0)
            Dim index As Integer = row.Index
            If index > 0 Then
                DataGridView1.Rows.RemoveAt(index)
                DataGridView1.Rows.Insert(index - 1, row)
                Dim RowN As Integer
                For Each r As DataGridViewRow In DataGridView1.Rows
                    RowN += 1
                    r.Cells(1).Value = RowN
                    r.Selected = False
                Next
                DataGridView1.Rows(index - 1).Selected = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Mirror of the up button: the row is reinserted one place lower, and the last row stays where
    ''' it is.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        If DataGridView1.SelectedRows.Count > 0 Then
            Dim row As DataGridViewRow = DataGridView1.SelectedRows(0)
            Dim index As Integer = row.Index
            If index < DataGridView1.Rows.Count - 1 Then
                DataGridView1.Rows.RemoveAt(index)
                DataGridView1.Rows.Insert(index + 1, row)
                Dim RowN As Integer
                For Each r As DataGridViewRow In DataGridView1.Rows
                    RowN += 1
                    r.Cells(1).Value = RowN
                    r.Selected = False
                Next

                DataGridView1.Rows(index + 1).Selected = True
            End If
        End If
    End Sub

End Class
