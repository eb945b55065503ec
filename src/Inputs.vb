''' <summary>
''' Holds eight digital-input editors on tab pages and passes each operation to all of them, packing
''' their state into flat byte layouts. GetSettings and SetSettings share a 64-byte block in which
''' input k owns seven bytes starting at (k-1)*7. GetLogicByte and SetLogicByte share a single byte
''' with one field per input. SetLanguage numbers the editors and labels their tabs.
''' </summary>
Public Class Inputs
    Public Sub Clear()
        DigitalInput1.Clear()
        DigitalInput2.Clear()
        DigitalInput3.Clear()
        DigitalInput4.Clear()
        DigitalInput5.Clear()
        DigitalInput6.Clear()
        DigitalInput7.Clear()
        DigitalInput8.Clear()
    End Sub
    Public Function GetSettings() As Byte()
        ' Indexes run 0 to 63, but eight inputs of seven bytes fill only 0 to 55, so bytes 56 to
        ' 63 are always returned as zero.
        Dim values(63) As Byte
        ' Each pass copies byte i of every input to its slot; for example, DigitalInput3 byte 2
        ' lands at 2 + 14 = 16. Only the first seven bytes of each GetInputsSettings result are
        ' read.
        For i As Integer = 0 To 6
            values(i) = DigitalInput1.GetInputsSettings()(i)
            values(i + 7) = DigitalInput2.GetInputsSettings()(i)
            values(i + 14) = DigitalInput3.GetInputsSettings()(i)
            values(i + 21) = DigitalInput4.GetInputsSettings()(i)
            values(i + 28) = DigitalInput5.GetInputsSettings()(i)
            values(i + 35) = DigitalInput6.GetInputsSettings()(i)
            values(i + 42) = DigitalInput7.GetInputsSettings()(i)
            values(i + 49) = DigitalInput8.GetInputsSettings()(i)
        Next
        Return values
    End Function
    Public Sub SetSettings(ByVal bset() As Byte)
        ' Nothing, or any length other than 64, is ignored without an error and leaves every input
        ' unchanged. The offsets match GetSettings, and bytes 56 to 63 are never read.
        If (bset IsNot Nothing AndAlso bset.Length = 64) Then
            DigitalInput1.SetInputSettings(ByteConversion.SubBytes(bset, 0, 7))
            DigitalInput2.SetInputSettings(ByteConversion.SubBytes(bset, 7, 7))
            DigitalInput3.SetInputSettings(ByteConversion.SubBytes(bset, 14, 7))
            DigitalInput4.SetInputSettings(ByteConversion.SubBytes(bset, 21, 7))
            DigitalInput5.SetInputSettings(ByteConversion.SubBytes(bset, 28, 7))
            DigitalInput6.SetInputSettings(ByteConversion.SubBytes(bset, 35, 7))
            DigitalInput7.SetInputSettings(ByteConversion.SubBytes(bset, 42, 7))
            DigitalInput8.SetInputSettings(ByteConversion.SubBytes(bset, 49, 7))
        End If
    End Sub
    ''' <summary>
    ''' The same list object is handed to all eight editors.
    ''' </summary>
    Public Sub SetSMSUsers(ByVal users As List(Of SmsUsersPanel.User))
        DigitalInput1.SetUsers(users)
        DigitalInput2.SetUsers(users)
        DigitalInput3.SetUsers(users)
        DigitalInput4.SetUsers(users)
        DigitalInput5.SetUsers(users)
        DigitalInput6.SetUsers(users)
        DigitalInput7.SetUsers(users)
        DigitalInput8.SetUsers(users)
    End Sub
    Public Sub SetLanguage(ByVal man As System.Resources.ResourceManager)
        DigitalInput1.SetInputIndex(1)
        DigitalInput2.SetInputIndex(2)
        DigitalInput3.SetInputIndex(3)
        DigitalInput4.SetInputIndex(4)
        DigitalInput5.SetInputIndex(5)
        DigitalInput6.SetInputIndex(6)
        DigitalInput7.SetInputIndex(7)
        DigitalInput8.SetInputIndex(8)
        ' Each caption is the "distr5" resource string, a space and the input number, so tab 4
        ' ends in " 4".
        XtraTabPage1.Text = man.GetString("distr5") & " " & 1
        XtraTabPage2.Text = man.GetString("distr5") & " " & 2
        XtraTabPage3.Text = man.GetString("distr5") & " " & 3
        XtraTabPage4.Text = man.GetString("distr5") & " " & 4
        XtraTabPage5.Text = man.GetString("distr5") & " " & 5
        XtraTabPage6.Text = man.GetString("distr5") & " " & 6
        XtraTabPage7.Text = man.GetString("distr5") & " " & 7
        XtraTabPage8.Text = man.GetString("distr5") & " " & 8
        DigitalInput1.SetLanguage(man)
        DigitalInput2.SetLanguage(man)
        DigitalInput3.SetLanguage(man)
        DigitalInput4.SetLanguage(man)
        DigitalInput5.SetLanguage(man)
        DigitalInput6.SetLanguage(man)
        DigitalInput7.SetLanguage(man)
        DigitalInput8.SetLanguage(man)
    End Sub
    Public Sub SetLogicByte(ByVal value As Byte)
        ' ByteVal exposes the whole byte as Val and one field per input, b0 to b7. After Val is
        ' assigned, field bn drives the logic mode of input n+1; for example, b3 drives
        ' DigitalInput4.
        Dim bv As New ByteConversion.ByteVal
        bv.Val = value
        DigitalInput1.SetLogicMode(bv.b0)
        DigitalInput2.SetLogicMode(bv.b1)
        DigitalInput3.SetLogicMode(bv.b2)
        DigitalInput4.SetLogicMode(bv.b3)
        DigitalInput5.SetLogicMode(bv.b4)
        DigitalInput6.SetLogicMode(bv.b5)
        DigitalInput7.SetLogicMode(bv.b6)
        DigitalInput8.SetLogicMode(bv.b7)
    End Sub
    Public Function GetLogicByte() As Byte
        ' Val starts at 0, and then each field bn is taken from input n+1 using the same mapping
        ' as SetLogicByte.
        Dim bv As New ByteConversion.ByteVal With {.Val = 0}
        bv.b0 = DigitalInput1.GetLogicMode()
        bv.b1 = DigitalInput2.GetLogicMode()
        bv.b2 = DigitalInput3.GetLogicMode()
        bv.b3 = DigitalInput4.GetLogicMode()
        bv.b4 = DigitalInput5.GetLogicMode()
        bv.b5 = DigitalInput6.GetLogicMode()
        bv.b6 = DigitalInput7.GetLogicMode()
        bv.b7 = DigitalInput8.GetLogicMode()
        Return bv.Val
    End Function
End Class
