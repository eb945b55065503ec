Imports System.Resources

''' <summary>
''' The Power Failure options page: the SMS sent when the mains power fails (page 48) and when it
''' returns (page 49), and the users to warn (page 6 byte 0, bit n-1 for user n).
''' </summary>
Public Class powerfail

    Public Sub SetLanguage(ByVal man As ResourceManager)
        Label1_down.Text = man.GetString("opstr01")
        Label2_up.Text = man.GetString("opstr02")
        Matrix1.SetLanguage(man)
    End Sub

    Public Sub SetUserEnabled(ByVal users As Byte)
        Matrix1.SetUsers(users)
    End Sub

    Public Function GetUserEnabled() As Byte
        Return Matrix1.GetUsers()
    End Function

    ''' <summary>
    ''' The 64-byte page of the power failure text; it only needs the text box, so Form1's designer
    ''' can set it before the handle exists.
    ''' </summary>
    Public Property Power_down_text As Byte()
        Get
            Return AsciiToBytes(TextBox1_down.Text, 64)
        End Get
        Set(ByVal value As Byte())
            TextBox1_down.Text = BytesToAscii(value)
        End Set
    End Property

    ''' <summary>
    ''' The 64-byte page of the power return text.
    ''' </summary>
    Public Property Power_up_text As Byte()
        Get
            Return AsciiToBytes(TextBox2_up.Text, 64)
        End Get
        Set(ByVal value As Byte())
            TextBox2_up.Text = BytesToAscii(value)
        End Set
    End Property

    Private Sub Texts_TextChanged(sender As Object, e As EventArgs) Handles TextBox1_down.TextChanged, TextBox2_up.TextChanged
        Label3_downlen.Text = TextBox1_down.TextLength & "/60"
        Label4_uplen.Text = TextBox2_up.TextLength & "/60"
    End Sub

End Class
