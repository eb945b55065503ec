Imports System.Text

''' <summary>
''' The rules that the jobs rest on, where a fault would fail no job test.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub ByteConversionWordsSignedWordsAndTextFields()
        Assert.Equal(&H1234, TALLENIA.ByteConversion.BytesToWord(&H12, &H34))
        Assert.Equal(65535, TALLENIA.ByteConversion.BytesToWord(&HFF, &HFF))
        ' Analog values below zero.
        Assert.Equal(-1, TALLENIA.ByteConversion.BytesToSignedWord(&HFF, &HFF))
        Assert.Equal(-32768, TALLENIA.ByteConversion.BytesToSignedWord(&H80, 0))
        Assert.Equal(32767, TALLENIA.ByteConversion.BytesToSignedWord(&H7F, &HFF))
        Assert.Equal(New Byte() {&HFF, &H38}, {TALLENIA.ByteConversion.HighByte(-200), TALLENIA.ByteConversion.LowByte(-200)})
        ' Text fields are cut or padded with zero bytes to their length, and read back without the padding.
        Assert.Equal(Encoding.ASCII.GetBytes("ABCD"), TALLENIA.ByteConversion.AsciiToBytes("ABCDEF", 4))
        Assert.Equal(New Byte() {65, 66, 0, 0}, TALLENIA.ByteConversion.AsciiToBytes("AB", 4))
        Assert.Equal("AB", TALLENIA.ByteConversion.BytesToAscii(TALLENIA.ByteConversion.AsciiToBytes("AB", 64)))
    End Sub

    <Fact>
    Public Sub AnalogThresholdsScaleToTheUnitOfTheirMode()
        ' Raw units: mV (V), hundredths of a mA (mA), tenths of a degree (PT100, PT1000).
        Dim scale As Integer() = {0, 1000, 100, 10, 10}
        For mode = 1 To 4
            Using a As New TALLENIA.UserControl1
                Dim bset(31) As Byte
                bset(0) = mode
                bset(1) = &HFF : bset(2) = &H38 ' T1 at -200 raw
                a.SetSettings(bset)
                Dim threshold As NumericUpDown = JobTests.Ctl(Of NumericUpDown)(a, "T1_min")
                Assert.Equal(-200D / scale(mode), threshold.Value)
                threshold.Value = 12.5D
                Dim stored As Byte() = a.GetSettings
                Assert.Equal(mode, stored(0))
                Assert.Equal(CInt(12.5 * scale(mode)), TALLENIA.ByteConversion.BytesToSignedWord(stored(1), stored(2)))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub SmsTimerPeriodIsSplitAndBounded()
        Using d As New TALLENIA.Datalogger
            Dim enabled As CheckBox = JobTests.Ctl(Of CheckBox)(d, "CheckBox1_enabled")
            Dim seconds As NumericUpDown = JobTests.Ctl(Of NumericUpDown)(d, "seconds")
            ' A period under 10 seconds is raised to 10; seconds stay at least 10 while the rest is zero.
            d.SetValue(5)
            Assert.True(enabled.Checked)
            Assert.Equal(10, d.GetValue)
            Assert.Equal(10D, seconds.Minimum)
            d.SetValue(60)
            Assert.Equal(0D, seconds.Minimum)
            Assert.Equal(60, d.GetValue)
            ' At most 364 days 23:59:59.
            d.SetValue(40000000)
            Assert.Equal(31535999, d.GetValue)
            ' Off: disabled and zero.
            d.SetValue(0)
            Assert.False(enabled.Checked)
            Assert.Equal(0, d.GetValue)
        End Using
    End Sub

End Class
