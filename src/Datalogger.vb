Imports System.Resources
Public Class Datalogger

    ''' <summary>
    ''' Enabling re-runs the minimum check on the seconds box. Disabling turns the panel off first,
    ''' so the shared ValueChanged handler returns early while the fields are zeroed. It also drops
    ''' the seconds minimum to 0 before setting seconds to 0, because a value below Minimum would be
    ''' rejected.
    ''' </summary>
    Private Sub CheckBox1_enabled_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1_enabled.CheckedChanged
        If CheckBox1_enabled.Checked Then
            TableLayoutPanel1.Enabled = True
            Label2_sampling.Enabled = True
            seconds_ValueChanged(sender, e)
        Else
            Label2_sampling.Enabled = False
            TableLayoutPanel1.Enabled = False
            seconds.Minimum = 0
            DaysBox.Value = 0
            hours.Value = 0
            minutes.Value = 0
            seconds.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' Total period in seconds. For example, 1 day, 2 h, 3 min and 4 s gives 86400 + 7200 + 180 + 4
    ''' = 93784.
    ''' </summary>
    Public Function GetValue() As Integer

        Dim totsec As Integer = DaysBox.Value * 86400
        totsec += hours.Value * 3600
        totsec += minutes.Value * 60
        totsec += seconds.Value
        Return totsec

    End Function
    ''' <summary>
    ''' Ticks the checkbox only for positive values. Values 1–9 become 10, and values are capped at
    ''' 31535999, one second under 365 days. Each unit is peeled off largest first, so 93784 gives 1
    ''' day, 2 hours, 3 minutes and 4 seconds, and 0 leaves every field at 0.
    ''' </summary>
    Public Sub SetValue(ByVal value As Long)

        CheckBox1_enabled.Checked = (value > 0)

        If value > 0 And value < 10 Then value = 10
        If value > 31535999 Then value = 31535999

        Dim t_days As Integer
        If value >= 86400 Then
            ' Division gives a Double, so Fix truncates it to whole days. The same applies to
            ' hours and minutes below.
            t_days = Fix(value / 86400)
            value -= (86400 * t_days)
        End If
        Dim t_hours As Integer
        If value >= 3600 Then
            t_hours = Fix(value / 3600)
            value -= (3600 * t_hours)
        End If
        Dim t_mins As Integer
        If value >= 60 Then
            t_mins = Fix(value / 60)
            value -= (60 * t_mins)
        End If
        Dim t_secs As Integer = value

        DaysBox.Value = t_days
        hours.Value = t_hours
        minutes.Value = t_mins
        seconds.Value = t_secs

    End Sub

    ''' <summary>
    ''' Shared by all four fields: seconds may be 0 only when days, hours or minutes is nonzero,
    ''' which keeps the period at 10 seconds or more.
    ''' </summary>
    Private Sub seconds_ValueChanged(sender As Object, e As EventArgs) Handles seconds.ValueChanged, hours.ValueChanged, minutes.ValueChanged, DaysBox.ValueChanged
        If Not TableLayoutPanel1.Enabled Then Return
        If DaysBox.Value = 0 And hours.Value = 0 And minutes.Value = 0 Then
            seconds.Minimum = 10
        Else
            seconds.Minimum = 0
        End If
    End Sub
    ''' <summary>
    ''' Looks up resource keys dlstr1 to dlstr7, one per caption, in label order.
    ''' </summary>
    Public Sub SetLanguage(man As ResourceManager)
        Label1_title.Text = man.GetString("dlstr1")
        Label2_sampling.Text = man.GetString("dlstr2")
        Label3_dd.Text = man.GetString("dlstr3")
        Label4_hh.Text = man.GetString("dlstr4")
        Label5_mm.Text = man.GetString("dlstr5")
        Label6_ss.Text = man.GetString("dlstr6")
        CheckBox1_enabled.Text = man.GetString("dlstr7")
    End Sub
    ''' <summary>
    ''' Replaces the title and the sampling caption, for a page that edits another period with it.
    ''' </summary>
    Public Sub SetTitles(ByVal title As String, ByVal sampling As String)
        Label1_title.Text = title
        Label2_sampling.Text = sampling
    End Sub
End Class
