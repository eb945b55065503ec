Imports System.Resources

''' <summary>
''' The SMS Timer options page: how often the unit sends its periodic SMS (Datalogger1, in seconds,
''' zero when off) and to which users, one after another when sequential (Matrix1).
''' </summary>
Public Class periodic_sms

    ''' <summary>
    ''' index as Form1.SetLanguage gives it: 0 German, 1 English, 2 French, 3 Italian.
    ''' </summary>
    Public Sub SetLanguage(ByVal index As Integer)
        Dim man As ResourceManager = {My.Resources2.de.ResourceManager, My.Resources2.en.ResourceManager, My.Resources.fr.ResourceManager, My.Resources.it.ResourceManager}(index)
        Datalogger1.SetLanguage(man)
        Datalogger1.SetTitles(man.GetString("opstr13"), man.GetString("opstr14"))
        Matrix1.SetLanguage(man)
    End Sub

    ' Page 6 bytes 2..8: period days (high, low), hours, minutes, seconds (all zero: off), users mask, sequential flag.
    Public Sub SetPeriodicSms(ByVal b As Byte())
        Datalogger1.SetValue(BytesToWord(b(0), b(1)) * 86400L + b(2) * 3600L + b(3) * 60L + b(4))
        Matrix1.SetUsers(b(5))
        Matrix1.Sequential = b(6)
    End Sub

    Public Function GetPeriodicSms(ByVal i As Integer) As Byte
        Dim t As Integer = Datalogger1.GetValue()
        Dim days As Integer = t \ 86400
        Return {HighByte(days), LowByte(days), CByte((t \ 3600) Mod 24), CByte((t \ 60) Mod 60), CByte(t Mod 60), Matrix1.GetUsers(), Matrix1.Sequential}(i)
    End Function

End Class
