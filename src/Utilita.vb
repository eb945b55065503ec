''' <summary>
''' Provides Windows Forms helpers: raising a delegate's handlers on their targets' threads, running
''' an action synchronously on a control's thread, and clamping a value into a NumericUpDown's
''' range.
''' </summary>
Module Utilità

    Public Sub Raise(ByVal [event] As [Delegate], ByVal ParamArray data As Object())

        ' A null delegate means no handlers are attached, so nothing runs.
        If [event] Is Nothing Then Return
        For Each d As [Delegate] In [event].GetInvocationList()
            Dim se As ComponentModel.ISynchronizeInvoke = TryCast(d.Target, ComponentModel.ISynchronizeInvoke)
            If se IsNot Nothing AndAlso se.InvokeRequired Then
                ' BeginInvoke returns without waiting, so handlers on UI targets run later, while
                ' the others run inline before Raise returns.
                se.BeginInvoke(d, data)
            Else
                d.DynamicInvoke(data)
            End If
        Next
    End Sub


    ''' <summary>
    ''' Runs action on the control's UI thread and waits for it, so the caller can read what it set.
    ''' </summary>
    Public Sub InvokeControl(Of T As Control)(ByVal control As T, ByVal action As Action(Of T))
        If control.InvokeRequired Then
            control.Invoke(action, control)
        Else
            action(control)
        End If
    End Sub

    Public Sub set_numeric_safevalue(ByVal numupdown As NumericUpDown, ByVal val As Integer)
        ' Out-of-range values are clamped: with a range of 0–10, 15 sets 10 and -3 sets 0.
        If val >= numupdown.Minimum AndAlso val <= numupdown.Maximum Then
            numupdown.Value = val
        ElseIf val > numupdown.Maximum Then
            numupdown.Value = numupdown.Maximum
        Else
            numupdown.Value = numupdown.Minimum
        End If
    End Sub

End Module
