''' <summary>
''' Shows a byte as eight pairs of check controls, one pair per bit, where the I_inv control checked
''' means 1 and the BitNormal control checked means 0. The Array setter clears all sixteen controls
''' and then checks one control of each pair. The getter rebuilds the byte from the I_inv controls
''' alone.
''' </summary>
Public Class logic

    ''' <summary>
    ''' Clears every control so that a new value leaves no earlier checks behind.
    ''' </summary>
    Private Sub UncheckAll()
        Me.Bit1Normal.Checked = False
        Me.I1_inv.Checked = False
        Me.I2_inv.Checked = False
        Me.Bit2Normal.Checked = False
        Me.I3_inv.Checked = False
        Me.Bit3Normal.Checked = False
        Me.I4_inv.Checked = False
        Me.Bit4Normal.Checked = False
        Me.I5_inv.Checked = False
        Me.Bit5Normal.Checked = False
        Me.I6_inv.Checked = False
        Me.Bit6Normal.Checked = False
        Me.I7_inv.Checked = False
        Me.Bit7Normal.Checked = False
        Me.I8_inv.Checked = False
        Me.Bit8Normal.Checked = False
    End Sub

    Public Property Array As Byte

        Get
            ' b starts at 0, so with no I_inv checked the result is 0. Each checked I_inv ORs in
            ' its bit's weight; for example, I1 and I3 give 1 Or 4 = 5.
            Dim b As Byte
            If I1_inv.Checked Then b = 1
            If I2_inv.Checked Then b = b Or 2
            If I3_inv.Checked Then b = b Or 4
            If I4_inv.Checked Then b = b Or 8
            If I5_inv.Checked Then b = b Or 16
            If I6_inv.Checked Then b = b Or 32
            If I7_inv.Checked Then b = b Or 64
            If I8_inv.Checked Then b = b Or 128
            Return b
        End Get
        Set(value As Byte)
            Dim s As String
            ' Padding to eight characters keeps the string index fixed to the bit: index 0 is
            ' weight 128 and index 7 is weight 1. For example, 5 becomes "00000101".
            s = Convert.ToString(value, 2).PadLeft(8, "0"c)
            Me.UncheckAll()

            ' s(0) is the 128 bit, so it drives the eighth pair.
            If s(0) = "0" Then
                Me.Bit8Normal.Checked = True
            Else
                Me.I8_inv.Checked = True
            End If

            If s(1) = "0" Then
                Me.Bit7Normal.Checked = True
            Else
                Me.I7_inv.Checked = True
            End If

            If s(2) = "0" Then
                Me.Bit6Normal.Checked = True
            Else
                Me.I6_inv.Checked = True
            End If

            If s(3) = "0" Then
                Me.Bit5Normal.Checked = True
            Else
                Me.I5_inv.Checked = True
            End If

            If s(4) = "0" Then
                Me.Bit4Normal.Checked = True
            Else
                Me.I4_inv.Checked = True
            End If

            If s(5) = "0" Then
                Me.Bit3Normal.Checked = True
            Else
                Me.I3_inv.Checked = True
            End If

            If s(6) = "0" Then
                Me.Bit2Normal.Checked = True
            Else
                Me.I2_inv.Checked = True
            End If

            ' s(7) is the 1 bit. With value 5, only I1_inv and I3_inv end up checked, so the
            ' getter reads back 5.
            If s(7) = "0" Then
                Me.Bit1Normal.Checked = True
            Else
                Me.I1_inv.Checked = True
            End If

        End Set
    End Property
End Class
