''' <summary>
''' Byte helpers for the unit's 64-byte EEPROM pages and USB reports: text fields are padded with
''' zero bytes, words travel as a high and a low byte.
''' </summary>
Module ByteConversion

    Public Structure EightBits
        Public b0, b1, b2, b3, b4, b5, b6, b7 As Boolean
    End Structure

    ''' <summary>
    ''' A byte whose bits can be read and set one at a time: b0 is the lowest bit.
    ''' </summary>
    Public Structure ByteVal
        Public Property Val As Byte
        Public Property b0 As Boolean
            Get
                Return GetBit(0)
            End Get
            Set(value As Boolean)
                SetBit(0, value)
            End Set
        End Property
        Public Property b1 As Boolean
            Get
                Return GetBit(1)
            End Get
            Set(value As Boolean)
                SetBit(1, value)
            End Set
        End Property
        Public Property b2 As Boolean
            Get
                Return GetBit(2)
            End Get
            Set(value As Boolean)
                SetBit(2, value)
            End Set
        End Property
        Public Property b3 As Boolean
            Get
                Return GetBit(3)
            End Get
            Set(value As Boolean)
                SetBit(3, value)
            End Set
        End Property
        Public Property b4 As Boolean
            Get
                Return GetBit(4)
            End Get
            Set(value As Boolean)
                SetBit(4, value)
            End Set
        End Property
        Public Property b5 As Boolean
            Get
                Return GetBit(5)
            End Get
            Set(value As Boolean)
                SetBit(5, value)
            End Set
        End Property
        Public Property b6 As Boolean
            Get
                Return GetBit(6)
            End Get
            Set(value As Boolean)
                SetBit(6, value)
            End Set
        End Property
        Public Property b7 As Boolean
            Get
                Return GetBit(7)
            End Get
            Set(value As Boolean)
                SetBit(7, value)
            End Set
        End Property
        Private Function GetBit(ByVal bit As Integer) As Boolean
            Return (Val And (1 << bit)) <> 0
        End Function
        Private Sub SetBit(ByVal bit As Integer, ByVal value As Boolean)
            If value Then
                Val = CByte(Val Or (1 << bit))
            Else
                Val = CByte(Val And Not (1 << bit) And &HFF)
            End If
        End Sub
    End Structure

    Public Function SubBytes(ByVal data As Byte(), ByVal start As Integer, ByVal length As Integer) As Byte()
        Dim result(length - 1) As Byte
        Array.Copy(data, start, result, 0, length)
        Return result
    End Function

    ''' <summary>
    ''' The text of a zero-padded field: zero bytes and control characters are left out.
    ''' </summary>
    Public Function BytesToAscii(ByVal data As Byte()) As String
        Return BytesToText(data, False)
    End Function

    ''' <summary>
    ''' As BytesToAscii, but carriage returns and line feeds are kept.
    ''' </summary>
    Public Function BytesToAsciiWithReturn(ByVal data As Byte()) As String
        Return BytesToText(data, True)
    End Function

    Private Function BytesToText(ByVal data As Byte(), ByVal keepReturns As Boolean) As String
        Dim text As New System.Text.StringBuilder
        For Each b As Byte In data
            If b >= 32 OrElse (keepReturns AndAlso (b = 13 OrElse b = 10)) Then text.Append(ChrW(b))
        Next
        Return text.ToString
    End Function

    Public Function BytesToSubString(ByVal data As Byte(), ByVal start As Integer, ByVal length As Integer) As String
        Return BytesToAscii(SubBytes(data, start, length))
    End Function

    ''' <summary>
    ''' The text as one byte a character, cut or padded with zero bytes to length.
    ''' </summary>
    Public Function AsciiToBytes(ByVal text As String, ByVal length As Integer) As Byte()
        Dim result(length - 1) As Byte
        For i As Integer = 0 To Math.Min(text.Length, length) - 1
            result(i) = CByte(AscW(text(i)) And &HFF)
        Next
        Return result
    End Function

    Public Function BytesToWord(ByVal high As Byte, ByVal low As Byte) As Integer
        Return high * 256 + low
    End Function

    Public Function BytesToSignedWord(ByVal high As Byte, ByVal low As Byte) As Integer
        Return CShort(If(high >= 128, BytesToWord(high, low) - 65536, BytesToWord(high, low)))
    End Function

    Public Function HighByte(ByVal value As Integer) As Byte
        Return CByte((value >> 8) And &HFF)
    End Function

    Public Function LowByte(ByVal value As Integer) As Byte
        Return CByte(value And &HFF)
    End Function

    ''' <summary>
    ''' True when the first length bytes of both arrays are equal.
    ''' </summary>
    Public Function ByteArrayCompare(ByVal a As Byte(), ByVal b As Byte(), ByVal length As Integer) As Boolean
        For i As Integer = 0 To length - 1
            If a(i) <> b(i) Then Return False
        Next
        Return True
    End Function

    Public Function Byte2Bits(ByVal value As Byte) As EightBits
        Dim v As New ByteVal With {.Val = value}
        Return New EightBits With {.b0 = v.b0, .b1 = v.b1, .b2 = v.b2, .b3 = v.b3, .b4 = v.b4, .b5 = v.b5, .b6 = v.b6, .b7 = v.b7}
    End Function

End Module
