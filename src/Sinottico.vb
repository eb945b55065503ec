''' <summary>
''' Renders a device status panel from a byte frame and reports relay and calibration actions back
''' to the host. SetSinottico is the main entry: it checks the frame marker, then hands each field
''' to a private set* routine that updates one part of the panel, such as the signal bars, credit,
''' input lamps, relays, battery, analog readings or status icons. Clear resets every part to an
''' idle look, and the constructor calls it last, after the colored and gray icon pairs are built.
''' The four relay check boxes feed RSTATUS, which is kept in step with incoming frames. User clicks
''' on these boxes raise RelaysChanged, and the calibration buttons raise An1Calibrated and
''' An2Calibrated.
''' </summary>
Public Class sinottico
    Dim sim As Image
    Dim simgray As Image
    Dim sms As Image
    Dim smsgray As Image
    Dim clessidra As Image
    Dim clessidragray As Image
    Dim alert As Image
    Dim alertgray As Image
    Dim credit As Image
    Dim creditgray As Image
    ''' <summary>
    ''' Sprite sheet cached once and used by CheckBox1_CheckedChanged.
    ''' </summary>
    Dim outmatrix As Image
    Dim msgstatus As Integer
    Dim rinstatus As Integer
    Dim powerstatus As Image
    Dim powerstatusgray As Image

    ''' <summary>
    ''' Raised only by user clicks on a relay box, never by frames or set_outputs, because setting
    ''' Checked in code does not raise Click.
    ''' </summary>
    Public Event RelaysChanged(ByVal sender As Object, ByVal e As RelayEventArgs)
    Public Event Ring(ByVal sender As Object, ByRef e As System.EventArgs)

    ''' <summary>
    ''' False when status bit 1 is set and the SMS icon is lit; True otherwise.
    ''' </summary>
    Dim smsflag As Boolean
    ''' <summary>
    ''' Last mode bytes for AN1 and AN2, taken from frame bytes 13 and 16, and passed to
    ''' CalibrationEventArgs when a calibration button is pressed.
    ''' </summary>
    Dim An1calmod, An2calmod As Integer
    ''' <summary>
    ''' Mirror of the relay byte: frames and set_outputs write the whole byte, and clicks rebuild it
    ''' from the four boxes.
    ''' </summary>
    Dim RSTATUS As New ByteVal
    ''' <summary>
    ''' Carries the relay byte, with bits 0 to 3 for boxes 1 to 4, to RelaysChanged handlers.
    ''' </summary>
    Public Class RelayEventArgs
        Inherits EventArgs
        Public Sub New(ByVal value As Byte)
            RelaysStatus = value
        End Sub
        Public Property RelaysStatus As Byte
    End Class
    ''' <summary>
    ''' Each gray icon is computed once here, so later status updates only swap references. Clear
    ''' runs last, which needs the gray icons to exist already.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        sim = My.Resources.symb_sim
        simgray = image_to_gray(My.Resources.symb_sim)
        sms = My.Resources.sms
        smsgray = image_to_gray(My.Resources.sms)
        alert = My.Resources.symb_alert
        alertgray = image_to_gray(My.Resources.symb_alert)
        clessidra = My.Resources.symb_clessidra
        clessidragray = image_to_gray(My.Resources.symb_clessidra)
        credit = My.Resources.symb_credit
        creditgray = image_to_gray(My.Resources.symb_credit)

        PictureBox4_sms.Image = smsgray
        outmatrix = My.Resources.matrix_outputs
        PictureBox6_clessidra.Image = clessidragray
        PictureBox7_triangolo.Image = alertgray
        Clear()
    End Sub
    Public Sub SetLanguage(ByVal man As System.Resources.ResourceManager)
        ' Sets the log grid column headers from resource keys syn01 and syn02.
        Column1.HeaderText = man.GetString("syn01")
        Column2.HeaderText = man.GetString("syn02")
    End Sub
    Private Sub sinottico_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Forces a repaint whenever the panel is shown or hidden, so images swapped while it was
        ' hidden appear at once.
        Refresh()
        Update()
    End Sub
    ''' <summary>
    ''' Builds a new bitmap pixel by pixel and keeps alpha. Each color channel below 10 becomes the
    ''' matching LightGray component, and every other channel becomes 0, so near-black shapes turn
    ''' light gray.
    ''' </summary>
    Private Function image_to_gray(ByVal img As Bitmap) As Bitmap
        Dim i As Integer
        Dim ii As Integer
        Dim output As New Bitmap(img.Width, img.Height)
        For i = 0 To img.Width - 1
            For ii = 0 To img.Height - 1
                Dim p = img.GetPixel(i, ii)
                Dim r As Byte
                Dim g As Byte
                Dim b As Byte
                If p.R < 10 Then : r = Color.LightGray.R : End If
                If p.G < 10 Then : g = Color.LightGray.G : End If
                If p.B < 10 Then : b = Color.LightGray.B : End If
                Dim newpixel As Color = Color.FromArgb(p.A, r, g, b)
                output.SetPixel(i, ii, newpixel)
            Next
        Next
        Return output
    End Function
    Private Function signal_matrix(ByVal b As Byte) As Bitmap
        ' Crops one 86x49 frame from a horizontal strip. Frame b starts at x = b*86, so b = 2
        ' reads x 172 to 257.
        Dim signal_image As New Bitmap(86, 49)
        Dim gr As Graphics
        Dim segn As Bitmap
        segn = My.Resources.signal_matrix
        gr = Graphics.FromImage(signal_image)
        gr.DrawImage(segn, New Rectangle(0, 0, 86, 49), New Rectangle(b * 86, 0, 86, 49), GraphicsUnit.Pixel)
        ' The resource getter returns a fresh bitmap, so disposing it here does not affect later
        ' calls.
        segn.Dispose()
        gr.Dispose()
        gr = Nothing
        Return signal_image
    End Function
    Private Function inputs_matrix(ByVal c As Byte) As Bitmap
        Dim b As New ByteVal
        b.Val = c
        Dim temp As New Bitmap(308, 78)
        Dim sourceimage As Bitmap
        Dim lb As Integer
        Dim gr As Graphics
        Dim offsetx As Integer
        sourceimage = My.Resources.matrix_inputs
        gr = Graphics.FromImage(temp)
        lb = 39
        offsetx = lb
        ' Bits are inverted first, so c = 255 (as used by Clear) gives all zeros and every lamp
        ' uses the top row of its tile.
        b.Val = Not b.Val
        ' Tile n is read from x = 39*n, and its source row shifts by bit*25*(39/26) = 37.5 pixels
        ' depending on the inverted bit.
        gr.DrawImage(sourceimage, New Rectangle(0, 0, lb, lb), New Rectangle(0, -b.b0 * 25 * (39 / 26), lb, lb), GraphicsUnit.Pixel)
        gr.DrawImage(sourceimage, New Rectangle(lb, 0, lb, lb), New Rectangle(offsetx, -b.b1 * 25 * (39 / 26), lb, lb), GraphicsUnit.Pixel)
        gr.DrawImage(sourceimage, New Rectangle(lb * 2, 0, lb, lb), New Rectangle(offsetx * 2, -b.b2 * 25 * (39 / 26), lb, lb), GraphicsUnit.Pixel)
        gr.DrawImage(sourceimage, New Rectangle(lb * 3, 0, lb, lb), New Rectangle(offsetx * 3, -b.b3 * 25 * (39 / 26), lb, lb), GraphicsUnit.Pixel)
        gr.DrawImage(sourceimage, New Rectangle(lb * 4, 0, lb, lb), New Rectangle(offsetx * 4, -b.b4 * 25 * (39 / 26), lb, lb), GraphicsUnit.Pixel)
        gr.DrawImage(sourceimage, New Rectangle(lb * 5, 0, lb, lb), New Rectangle(offsetx * 5, -b.b5 * 25 * (39 / 26), lb, lb), GraphicsUnit.Pixel)
        gr.DrawImage(sourceimage, New Rectangle(lb * 6, 0, lb, lb), New Rectangle(offsetx * 6, -b.b6 * 25 * (39 / 26), lb, lb), GraphicsUnit.Pixel)
        gr.DrawImage(sourceimage, New Rectangle(lb * 7, 0, lb, lb), New Rectangle(offsetx * 7, -b.b7 * 25 * (39 / 26), lb, lb), GraphicsUnit.Pixel)
        sourceimage.Dispose()
        gr.Dispose()
        gr = Nothing
        Me.Update()
        Me.Refresh()
        Return temp
    End Function
    Private Sub setsignal(ByVal value As Byte)
        ' Values above 5 are ignored and the old image stays.
        If (value > 5) Then Exit Sub
        Dim previous As Image = LabelAntenna.Image
        ' Frames are stored in reverse order: value 5 shows frame 0 and value 0 shows frame 5.
        LabelAntenna.Image = signal_matrix(5 - value)
        ' The old bitmap is disposed only after the new one is assigned, so the label never paints
        ' a disposed image.
        If previous IsNot Nothing Then previous.Dispose()
    End Sub
    Private Sub setinputs(ByVal value As Byte)
        Dim previous As Image = PictureBox1_ingressi.Image
        PictureBox1_ingressi.Image = inputs_matrix(value)
        If previous IsNot Nothing Then previous.Dispose()
    End Sub
    Private Sub setrelays(ByVal value As Byte)
        ' Setting Checked here raises CheckedChanged, which redraws each box image, but it does
        ' not raise Click or RelaysChanged. Example: value 5 checks boxes 1 and 3.
        CheckBox1.Checked = Val(value And 1)
        CheckBox2.Checked = Val(value And 2)
        CheckBox3.Checked = Val(value And 4)
        CheckBox4.Checked = Val(value And 8)
    End Sub
    Private Sub setcredit(ByVal int As Byte, ByVal dec As Byte, ByVal credit_mode As Byte)
        ' Mode 0 hides the credit and grays its icon; any other mode shows it.
        If (credit_mode = 0) Then
            LabelCredit.Visible = False
            PictureBox9_credito.Image = creditgray
            LabelCredit.Text = 0
            Exit Sub
        End If
        LabelCredit.Visible = True
        PictureBox9_credito.Image = credit
        Dim daux As Single
        ' Joins whole and hundredths bytes: int 12 and dec 50 give 12.5.
        daux = int + dec / 100
        ' Only int = 255 can reach this, so that value shows a blank instead of a number.
        If (daux >= 255) Then
            LabelCredit.Text = " "
            Exit Sub
        End If
        LabelCredit.Text = daux
    End Sub
    Private Sub setbattery(ByVal value As Single)
        Dim index As Integer
        Dim percent As Integer
        Dim volts As Single
        ' Scales a 12-bit reading to 0 to 3.6 V. Example: 2048 gives about 1.80 V,
        ' Fix(1.80*100/2.1) = 85 %, and image index Fix(85*6/100) = 5.
        volts = value * 3.6 / 4095
        percent = Fix(volts * 100 / 2.1)
        ' The clamp keeps the index at 6 or below, so ImageList_battery needs images 0 to 6.
        If (percent > 100) Then percent = 100
        LabelBattery.Text = percent & "%"
        index = Fix(percent * 6 / 100)
        ' The exact voltage is shown only in the tooltip, while the label shows the percent.
        PictureBox3_batteria.Tag = volts.ToString("0.00") + "V"
        ToolTip1.SetToolTip(PictureBox3_batteria, PictureBox3_batteria.Tag)
        PictureBox3_batteria.Image = ImageList_battery.Images(index)
    End Sub
    Private Sub setanalog1(ByVal value As Integer, ByVal mode As Byte)
        ' Mode 1 treats the value as thousandths of a volt, mode 2 as hundredths of a mA, and
        ' modes 3 and 4 as tenths of a degree. Example: 2345 in mode 1 shows "AN1: 2.345V". Any
        ' other mode blanks the label.
        Select Case mode
            Case 1
                Label1.Text = String.Format("AN1: {0}V", (value / 1000).ToString("F3"))
            Case 2
                Label1.Text = String.Format("AN1: {0}mA", (value / 100).ToString("F2"))
            Case 3
                Label1.Text = String.Format("AN1: {0}°C", (value / 10).ToString("F1"))
            Case 4
                Label1.Text = String.Format("AN1: {0}°C", (value / 10).ToString("F1"))
            Case Else
                Label1.Text = ""
        End Select
    End Sub
    Private Sub setanalog2(ByVal value As Integer, ByVal mode As Byte)
        ' Same mode rules as setanalog1, applied to the AN2 label.
        Select Case mode
            Case 1
                Label2.Text = String.Format("AN2: {0}V", (value / 1000).ToString("F3"))
            Case 2
                Label2.Text = String.Format("AN2: {0}mA", (value / 100).ToString("F2"))
            Case 3
                Label2.Text = String.Format("AN2: {0}°C", (value / 10).ToString("F1"))
            Case 4
                Label2.Text = String.Format("AN2: {0}°C", (value / 10).ToString("F1"))
            Case Else
                Label2.Text = ""
        End Select
    End Sub
    Private Sub setstatus(ByVal b As Byte)
        Dim bits As String
        ' The string is reversed so that bits(n) holds bit n of the status byte.
        bits = Convert.ToString(b, 2).PadLeft(8, "0")
        bits = StrReverse(bits)
        If (Val(bits(0))) Then
        End If
        ' Bit 1 set lights the SMS icon and label.
        If (Val(bits(1))) Then
            smsflag = False
            LabelSMS.Visible = True
            PictureBox4_sms.Image = sms
        Else
            smsflag = True
            LabelSMS.Visible = False
            PictureBox4_sms.Image = smsgray
        End If
        If (Val(bits(0)) And Not CBool(Val(bits(2)))) Then
        End If
        If (Val(bits(3))) Then
        End If
        ' Bit 4 set grays the SIM icon and shows LabelSim. Clear passes &H10 to reach this state.
        If (Val(bits(4)) <> 0) Then
            PictureBox5_sim.Image = simgray
            LabelSim.Visible = True
        Else
            PictureBox5_sim.Image = sim
            LabelSim.Visible = False
        End If
        If (Val(bits(5))) Then
            'have been wrong password
            'have been wrongs command
        End If
        If (Val(bits(6))) Then
            'ring on the line
        End If
        If (Val(bits(7))) Then
            'ping from platform
        End If
        ' Every status update resets the hourglass and alert icons to gray, whatever the bits are.
        PictureBox6_clessidra.Image = clessidragray
        PictureBox7_triangolo.Image = alertgray
    End Sub
    Public Sub setinfo(ByVal imei As String, ByVal purchase As String)
        LabelImei.Text = imei
        LabelPurchase.Text = purchase
    End Sub
    ''' <summary>
    ''' Shows the idle state: no signal bars (frame 5), all input lamps on the top row, relays off,
    ''' credit hidden, 0 % battery, blank analog labels, and a gray SIM icon.
    ''' </summary>
    Public Sub Clear()
        setsignal(0)
        setinputs(255)
        setrelays(0)
        setcredit(0, 0, 0)
        setbattery(0)
        setanalog1(0, 0)
        setanalog2(0, 0)
        setstatus(&H10)

        LabelVersion.Text = ""
        LabelImei.Text = ""
        LabelPurchase.Text = ""
        LabelAntenna.Text = ""
        LabelBattery.Text = ""
        LabelCredit.Text = ""
        LabelSim.Text = ""
        LabelSMS.Text = ""
        Label3.Text = ""
    End Sub
    Public Sub SetSinottico(ByVal value() As Byte)
        ' The frame is used only when byte 1 is '#'; any other frame is ignored with no change. A
        ' used frame must have at least 20 bytes, indices 0 to 19.
        If (value(1) = Asc("#")) Then
            'This function uses the byte-value data to make the changes to the display.
            setsignal(value(3))
            setcredit(value(4), value(5), value(6))
            ' RSTATUS is updated with the boxes, so the relay byte matches the device after each
            ' frame.
            RSTATUS.Val = value(7)
            setrelays(value(7))
            setinputs(value(8))
            setbattery(ByteConversion.BytesToWord(value(9), value(10)))
            setanalog1(ByteConversion.BytesToSignedWord(value(11), value(12)), value(13))
            An1calmod = value(13)
            An2calmod = value(16)
            ' Calibration buttons are enabled only for modes 3 and 4, the two modes
            ' CalibrationEventArgs maps to PT100 and PT1000.
            If value(13) = 3 Or value(13) = 4 Then
                Button1.Enabled = True
            Else
                Button1.Enabled = False
            End If
            If value(16) = 3 Or value(16) = 4 Then
                Button2.Enabled = True
            Else
                Button2.Enabled = False
            End If
            setanalog2(ByteConversion.BytesToSignedWord(value(14), value(15)), value(16))
            setstatus(value(17))
            Dim daux As Single
            ' Bytes 18 and 19 form a value in thousandths of a volt. Example: 12000 gives 12.00V,
            ' and the relay boxes are enabled only when it is above 10 V. This overrides
            ' ButtonEnabled on every frame.
            daux = ByteConversion.BytesToWord(value(18), value(19)) / 1000
            CheckBox1.Enabled = daux > 10
            CheckBox2.Enabled = daux > 10
            CheckBox3.Enabled = daux > 10
            CheckBox4.Enabled = daux > 10
            Label3.Text = daux.ToString("0.00V")
        End If
    End Sub
    Public Sub PrintLog(ByVal text As String)
        ' Inserts the newest entry at row 0 with a yy/MM/dd,HH.mm.ss timestamp; the grid edit is
        ' passed to Utilità.InvokeControl as a lambda.
        Utilità.InvokeControl(Of System.Windows.Forms.DataGridView)(DataGridView1, Sub(x)
                                                                                       x.Rows.Insert(0, Now.ToString("yy/MM/dd,HH.mm.ss"), text)
                                                                                   End Sub)
    End Sub
    Public Sub SetUsbInfo(ByVal model As String, ByVal hwver As String, ByVal fver As String)
        ' Each label is set through Utilità.InvokeControl, like the log in PrintLog.
        Utilità.InvokeControl(Of System.Windows.Forms.Label)(LabelModel, Sub(x)
                                                                             x.Text = model
                                                                         End Sub)
        Utilità.InvokeControl(Of System.Windows.Forms.Label)(LabelHwVersion, Sub(x)
                                                                                 x.Text = hwver
                                                                             End Sub)
        Utilità.InvokeControl(Of System.Windows.Forms.Label)(LabelVersion, Sub(x)
                                                                               x.Text = fver
                                                                           End Sub)
    End Sub

    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView1.RowsAdded
        Dim row As DataGridViewRow
        ' Clears any selection and then selects row 0, which is the entry PrintLog just inserted.
        For Each row In DataGridView1.SelectedRows
            row.Selected = False
        Next
        DataGridView1.Rows(0).Selected = True
    End Sub

    ''' <summary>
    ''' One handler serves all four boxes. It runs after Checked has toggled, so it rebuilds the
    ''' whole byte with the high nibble zeroed. Example: boxes 1 and 4 checked send 9.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.Click, CheckBox3.Click, CheckBox2.Click, CheckBox1.Click
        RSTATUS.b0 = CheckBox1.Checked
        RSTATUS.b1 = CheckBox2.Checked
        RSTATUS.b2 = CheckBox3.Checked
        RSTATUS.b3 = CheckBox4.Checked
        RSTATUS.b4 = 0
        RSTATUS.b5 = 0
        RSTATUS.b6 = 0
        RSTATUS.b7 = 0
        RaiseEvent RelaysChanged(Me, New RelayEventArgs(RSTATUS.Val))
    End Sub

    Private Sub CheckBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.GotFocus, CheckBox2.GotFocus, CheckBox1.GotFocus, CheckBox4.GotFocus
        ' Moves focus to LabelAntenna so the relay boxes never keep the focus.
        LabelAntenna.Focus()
    End Sub

    Public Function GetRelayStatus() As Byte
        Dim Kb0 As Byte
        Dim Kb1 As Byte
        Dim Kb2 As Byte
        Dim Kb3 As Byte
        If (CheckBox1.Checked) Then
            Kb0 = 1
        Else
            Kb0 = 0
        End If
        If (CheckBox2.Checked) Then
            Kb1 = 1
        Else
            Kb1 = 0
        End If
        If (CheckBox3.Checked) Then
            Kb2 = 1
        Else
            Kb2 = 0
        End If
        If (CheckBox4.Checked) Then
            Kb3 = 1
        Else
            Kb3 = 0
        End If
        ' Each term is 2^n when its box is checked and 0 otherwise. Example: all four checked give
        ' 1+2+4+8 = 15.
        Return Kb0 + (2 * Kb1) ^ 1 + (2 * Kb2) ^ 2 + (2 * Kb3) ^ 3
    End Function
    Public WriteOnly Property ButtonEnabled() As Boolean
        Set(value As Boolean)
            ' Any later frame in SetSinottico resets these from its voltage check.
            CheckBox1.Enabled = value
            CheckBox2.Enabled = value
            CheckBox3.Enabled = value
            CheckBox4.Enabled = value
        End Set
    End Property

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        CheckBox1.SuspendLayout()
        Dim newimage As New Bitmap(39, 39)
        Dim sourceimage As Bitmap
        sourceimage = outmatrix
        Dim g As Graphics = Graphics.FromImage(newimage)
        ' In VB, -True is 1, so a checked box reads its tile 37.5 pixels lower (39/26*25) than an
        ' unchecked one.
        g.DrawImage(sourceimage, New Rectangle(0, 0, 39, 39), New Rectangle(0, -CheckBox1.Checked * 39 / 26 * 25, 39, 39), GraphicsUnit.Pixel)
        g.Dispose()
        g = Nothing
        CheckBox1.Image = newimage
        CheckBox1.ResumeLayout()
        CheckBox1.Refresh()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        CheckBox2.SuspendLayout()
        Dim newimage As New Bitmap(39, 39)
        Dim sourceimage As Bitmap
        ' Loads the sprite sheet on each call. Boxes 2 to 4 read tiles at x = 38, 77 and 116.
        sourceimage = My.Resources.matrix_outputs
        Dim g As Graphics = Graphics.FromImage(newimage)
        g.DrawImage(sourceimage, New Rectangle(0, 0, 39, 39), New Rectangle(39 - 1, -CheckBox2.Checked * 39 / 26 * 25, 39, 39), GraphicsUnit.Pixel)
        g.Dispose()
        g = Nothing
        CheckBox2.Image = newimage
        CheckBox2.ResumeLayout()
        CheckBox2.Refresh()
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        CheckBox3.SuspendLayout()
        Dim newimage As New Bitmap(39, 39)
        Dim sourceimage As Bitmap
        sourceimage = My.Resources.matrix_outputs
        Dim g As Graphics = Graphics.FromImage(newimage)
        g.DrawImage(sourceimage, New Rectangle(0, 0, 39, 39), New Rectangle(39 * 2 - 1, -CheckBox3.Checked * 39 / 26 * 25, 39, 39), GraphicsUnit.Pixel)
        g.Dispose()
        g = Nothing
        CheckBox3.Image = newimage
        CheckBox3.ResumeLayout()
        CheckBox3.Refresh()
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        CheckBox4.SuspendLayout()
        Dim newimage As New Bitmap(39, 39)
        Dim sourceimage As Bitmap
        sourceimage = My.Resources.matrix_outputs
        Dim g As Graphics = Graphics.FromImage(newimage)
        g.DrawImage(sourceimage, New Rectangle(0, 0, 39, 39), New Rectangle(39 * 3 - 1, -CheckBox4.Checked * 39 / 26 * 25, 39, 39), GraphicsUnit.Pixel)
        g.Dispose()
        g = Nothing
        CheckBox4.Image = newimage
        CheckBox4.ResumeLayout()
        CheckBox4.Refresh()
    End Sub

    Private Sub sinottico_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Toggling on then off makes CheckedChanged fire, so each box gets its unchecked tile
        ' image even though it starts unchecked.
        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = True
        CheckBox4.Checked = True
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
    End Sub
    ''' <summary>
    ''' Sets the relay state from the host without raising RelaysChanged, because a Checked change
    ''' in code raises no Click.
    ''' </summary>
    Public Sub set_outputs(ByVal value As Byte)
        Me.RSTATUS.Val = value
        setrelays(value)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Writes the image as ff.bmp to the desktop, replacing any file of that name.
        PictureBox1.Image.Save(IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Desktop, "ff.bmp"), Imaging.ImageFormat.Bmp)
    End Sub

    Public Class CalibrationEventArgs
        Inherits EventArgs
        Public Enum Cmode
            PT100
            PT1000
        End Enum
        ''' <summary>
        ''' Mode 3 maps to PT100 and mode 4 to PT1000. Any other mode leaves the default, PT100, the
        ''' enum's first value.
        ''' </summary>
        Public Sub New(ByVal mode As Integer)
            If (mode = 3) Then
                calib_mode = Cmode.PT100
            End If
            If (mode = 4) Then
                calib_mode = Cmode.PT1000
            End If
        End Sub
        Public Property calib_mode As Cmode
    End Class
    Public Event An1Calibrated(ByVal sender As Object, ByVal e As CalibrationEventArgs)
    Public Event An2Calibrated(ByVal sender As Object, ByVal e As CalibrationEventArgs)
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Passes the mode saved from the last frame, not the current label text.
        RaiseEvent An1Calibrated(sender, New CalibrationEventArgs(An1calmod))
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        RaiseEvent An2Calibrated(sender, New CalibrationEventArgs(An2calmod))
    End Sub
    Public WriteOnly Property EnableCalibration As Boolean
        Set(value As Boolean)
            ' Showing the buttons also disables them, and they stay disabled until a frame reports
            ' mode 3 or 4 for that channel.
            Button1.Visible = value
            Button2.Visible = value
            Button1.Enabled = False
            Button2.Enabled = False
        End Set
    End Property
End Class
