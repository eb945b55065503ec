''' <summary>
''' Edits a 65-byte credit record in a form: byte 0 holds a mode picked with four radio buttons (0
''' disabled, 1 shortcut, 2 call number, 3 number plus text), and two 20-byte character fields start
''' at offsets 1 and 21. SetCredit loads a record into the controls, and GetCredit builds a new
''' record from them. The CheckedChanged handlers enable only the fields the selected mode uses and
''' clear both boxes.
''' </summary>
Public Class credit
    'COMMANDS
    Private strcomando As String
    'NUMBERS FOR REGISTRATION
    Private strnumero As String

    Public Sub New()

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim res(64) As Byte
        Call SetCredit(res)

    End Sub

    Public Sub SetCredit(ByVal data() As Byte)
        ' Any mode byte above 3 falls back to disabled.
        Select Case data(0)
            Case &H0 '0-Disabled 
                RadioButton1.Checked = True
            Case &H1 '1-Shortcut
                RadioButton2.Checked = True
            Case &H2 '2-Call Number 
                RadioButton3.Checked = True
            Case &H3 '3-Number + text  
                RadioButton4.Checked = True
            Case Else
                RadioButton1.Checked = True
        End Select
        ' The mode is set first because a radio button that becomes checked raises its handler,
        ' which clears both boxes; filling the text afterwards keeps it from being wiped. The
        ' offsets and lengths match the layout GetCredit writes.
        TextBoxCreditNum.Text = ByteConversion.BytesToSubString(data, 1, 20)
        TextBoxCreditText.Text = ByteConversion.BytesToSubString(data, 21, 20)
    End Sub

    Public Function GetCredit() As Byte()
        Dim data(64) As Byte
        'Disabled=0;
        If (RadioButton1.Checked = True) Then
            data(0) = &H0
        End If
        ' shortcut text-no numero= 1
        If (RadioButton2.Checked = True) Then
            data(0) = &H1
        End If
        ' numero pure no text =2
        If (RadioButton3.Checked = True) Then
            data(0) = &H2
        End If
        ' number and text  =3
        If (RadioButton4.Checked = True) Then
            data(0) = &H3
        End If
        ' Each character becomes one byte through Asc, and unused bytes stay zero. For example,
        ' "123" fills bytes 1–3 and leaves bytes 4–20 at 0.
        Dim index As Integer = 1
        For Each C As Char In TextBoxCreditNum.Text
            data(index) = CByte(Asc(C))
            index += 1
        Next
        ' The text field always starts at offset 21, whatever the number's length.
        index = 21
        For Each C As Char In TextBoxCreditText.Text
            data(index) = CByte(Asc(C))
            index += 1
        Next
        Return data
    End Function

    ''' <summary>
    ''' Disabled mode empties both boxes, so GetCredit then writes zeros after the mode byte.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        LabelNumber.Enabled = False
        TextBoxCreditNum.Enabled = False
        LabelText.Enabled = False
        TextBoxCreditText.Enabled = False
        TextBoxCreditNum.Clear()
        TextBoxCreditText.Clear()
    End Sub
    ''' <summary>
    ''' Shortcut mode uses only the number box.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        LabelNumber.Enabled = True
        TextBoxCreditNum.Enabled = True
        LabelText.Enabled = False
        TextBoxCreditText.Enabled = False
        TextBoxCreditNum.Clear()
        TextBoxCreditText.Clear()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        LabelNumber.Enabled = True
        TextBoxCreditNum.Enabled = True
        LabelText.Enabled = False
        TextBoxCreditText.Enabled = False
        TextBoxCreditNum.Clear()
        TextBoxCreditText.Clear()
    End Sub

    ''' <summary>
    ''' Only this mode enables the text box.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        LabelNumber.Enabled = True
        TextBoxCreditNum.Enabled = True
        LabelText.Enabled = True
        TextBoxCreditText.Enabled = True
        TextBoxCreditNum.Clear()
        TextBoxCreditText.Clear()
    End Sub

    Private Sub credit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Resource keys crstr1–crstr4 label the modes, and crstr5 and crstr6 label the two fields.
    ''' </summary>
    Public Sub SetLanguage(ByVal man As System.Resources.ResourceManager)
        RadioButton1.Text = man.GetString("crstr1")
        RadioButton2.Text = man.GetString("crstr2")
        RadioButton3.Text = man.GetString("crstr3")
        RadioButton4.Text = man.GetString("crstr4")
        LabelNumber.Text = man.GetString("crstr5")
        LabelText.Text = man.GetString("crstr6")
    End Sub
End Class
