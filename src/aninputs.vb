Imports System.Resources

''' <summary>
''' The Analog Inputs tab: AN1 and AN2 on two pages. Page 4 holds input 1 in bytes 0..31 and input 2
''' in bytes 32..63, each laid out as UserControl1.GetSettings tells.
''' </summary>
Public Class aninputs

    Public Sub SetLanguage(ByVal man As ResourceManager)
        TabPage1.Text = man.GetString("aistr1") & " 1"
        TabPage2.Text = man.GetString("aistr1") & " 2"
        AnalogInput1.SetLanguage(man, 1)
        AnalogInput2.SetLanguage(man, 2)
    End Sub

    ''' <summary>
    ''' A block that is missing or not 64 bytes long is ignored, as Inputs does.
    ''' </summary>
    Public Sub SetSettings(ByVal bset As Byte())
        If bset IsNot Nothing AndAlso bset.Length = 64 Then
            AnalogInput1.SetSettings(SubBytes(bset, 0, 32))
            AnalogInput2.SetSettings(SubBytes(bset, 32, 32))
        End If
    End Sub

    Public Function GetSettings() As Byte()
        Return AnalogInput1.GetSettings().Concat(AnalogInput2.GetSettings()).ToArray()
    End Function

    Public Sub Clear()
        AnalogInput1.Clear()
        AnalogInput2.Clear()
    End Sub

End Class
