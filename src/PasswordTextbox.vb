''' <summary>
''' The system password box: four digits, written to page 1 and read back padded with '0'.
''' </summary>
Public Class PasswordTextbox

    ''' <summary>
    ''' Only the digits 0 to 9 and Backspace are typed in.
    ''' </summary>
    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        e.Handled = Not (e.KeyChar >= "0"c And e.KeyChar <= "9"c Or e.KeyChar = ControlChars.Back)
        MyBase.OnKeyPress(e)
    End Sub

End Class
