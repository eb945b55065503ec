''' <summary>
''' Presents eight numbered user tick boxes and one sequential tick box, and converts them to and
''' from byte values for callers. GetUsers packs the ticked boxes into a bitmask with user 1 as bit
''' 0, and SetUsers unpacks one back onto the boxes. SetUsersEnabled limits which boxes the user and
''' the all-users box can reach. SetLanguage and SetTooltipName supply display text from a resource
''' manager and a name array. The sequential row can be hidden while its value stays readable.
''' </summary>
Public Class matrix

#Region "funciones auxiliares"
    Private Sub CheckBox10_userall_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox10_userall.CheckedChanged
        ' Unticking itself makes the box act as a one-shot button. This raises CheckedChanged
        ' again, so the body runs a second time and repeats the same ticks. Disabled users are
        ' left untouched.
        CheckBox10_userall.Checked = False
        If CheckBox2_user1.Enabled = True Then CheckBox2_user1.Checked = True
        If CheckBox3_user2.Enabled = True Then CheckBox3_user2.Checked = True
        If CheckBox4_user3.Enabled = True Then CheckBox4_user3.Checked = True
        If CheckBox5_user4.Enabled = True Then CheckBox5_user4.Checked = True
        If CheckBox6_user5.Enabled = True Then CheckBox6_user5.Checked = True
        If CheckBox7_user6.Enabled = True Then CheckBox7_user6.Checked = True
        If CheckBox8_user7.Enabled = True Then CheckBox8_user7.Checked = True
        If CheckBox9_user8.Enabled = True Then CheckBox9_user8.Checked = True
    End Sub

    Private Sub CheckBox11_usernone_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox11_usernone.CheckedChanged
        ' Uses the same one-shot pattern as the all-users box, but clears every user, including
        ' disabled ones.
        CheckBox11_usernone.Checked = False
        CheckBox2_user1.Checked = False
        CheckBox3_user2.Checked = False
        CheckBox4_user3.Checked = False
        CheckBox5_user4.Checked = False
        CheckBox6_user5.Checked = False
        CheckBox7_user6.Checked = False
        CheckBox8_user7.Checked = False
        CheckBox9_user8.Checked = False
    End Sub

    ''' <summary>
    ''' The first count users are enabled. For example, 3 enables U1 to U3, and 8 or more
    ''' enables all. Ticks are left as they are, so GetUsers can still report disabled users.
    ''' </summary>
    Public Sub SetUsersEnabled(ByVal count As Byte)
        LabelU1.Enabled = count > 0
        LabelU2.Enabled = count > 1
        LabelU3.Enabled = count > 2
        LabelU4.Enabled = count > 3
        LabelU5.Enabled = count > 4
        LabelU6.Enabled = count > 5
        LabelU7.Enabled = count > 6
        LabelU8.Enabled = count > 7
        CheckBox2_user1.Enabled = count > 0
        CheckBox3_user2.Enabled = count > 1
        CheckBox4_user3.Enabled = count > 2
        CheckBox5_user4.Enabled = count > 3
        CheckBox6_user5.Enabled = count > 4
        CheckBox7_user6.Enabled = count > 5
        CheckBox8_user7.Enabled = count > 6
        CheckBox9_user8.Enabled = count > 7
    End Sub

    Public Sub clear()
        ' Clearing here means disabling all eight rows; the bits that GetUsers returns are
        ' unchanged.
        SetUsersEnabled(0)
    End Sub
#End Region

    ''' <summary>
    ''' Backs the sequential_visible getter, so it reports the value last set rather than the
    ''' control's Visible, which also depends on whether the parent is shown.
    ''' </summary>
    Private seq_vis As Boolean = True


    Public Property Sequential() As Byte
        Get
            ' Maps the tick to 1 or 0. The setter treats any nonzero byte as ticked, so setting 5
            ' reads back as 1.
            If CheckBoxSequential.Checked Then Return 1
            Return 0
        End Get
        Set(ByVal value As Byte)
            CheckBoxSequential.Checked = value > 0
        End Set
    End Property


    Public Function GetUsers() As Byte
        Dim u As Byte = 0
        ' Example: with users 1, 3 and 8 ticked, the result is 1 Or 4 Or 128 = 133.
        If CheckBox2_user1.Checked Then u = u Or 1
        If CheckBox3_user2.Checked Then u = u Or 2
        If CheckBox4_user3.Checked Then u = u Or 4
        If CheckBox5_user4.Checked Then u = u Or 8
        If CheckBox6_user5.Checked Then u = u Or 16
        If CheckBox7_user6.Checked Then u = u Or 32
        If CheckBox8_user7.Checked Then u = u Or 64
        If CheckBox9_user8.Checked Then u = u Or 128
        Return u
    End Function

    Public Sub SetUsers(ByVal value As Byte)
        ' Each And yields either its single bit or 0, and the implicit conversion turns nonzero
        ' into True. For example, 133 ticks users 1, 3 and 8 and unticks the rest, disabled boxes
        ' included.
        CheckBox2_user1.Checked = (value And 1)
        CheckBox3_user2.Checked = (value And 2)
        CheckBox4_user3.Checked = (value And 4)
        CheckBox5_user4.Checked = (value And 8)
        CheckBox6_user5.Checked = (value And 16)
        CheckBox7_user6.Checked = (value And 32)
        CheckBox8_user7.Checked = (value And 64)
        CheckBox9_user8.Checked = (value And 128)
    End Sub

    Public Sub SetLanguage(ByVal man As System.Resources.ResourceManager)
        Me.Label1_users.Text = man.GetString("mastr1")
        Me.Label2_sequential.Text = man.GetString("mastr2")
        Me.CheckBoxSequential.Text = man.GetString("mastr3")
    End Sub

    Public Sub SetTooltipName(ByVal array() As String)
        ' Index 0 names user 1. An array shorter than eight throws IndexOutOfRangeException, and
        ' the tooltips after that point are not set.
        Me.ToolTip1.SetToolTip(Me.LabelU1, array(0))
        Me.ToolTip1.SetToolTip(Me.LabelU2, array(1))
        Me.ToolTip1.SetToolTip(Me.LabelU3, array(2))
        Me.ToolTip1.SetToolTip(Me.LabelU4, array(3))
        Me.ToolTip1.SetToolTip(Me.LabelU5, array(4))
        Me.ToolTip1.SetToolTip(Me.LabelU6, array(5))
        Me.ToolTip1.SetToolTip(Me.LabelU7, array(6))
        Me.ToolTip1.SetToolTip(Me.LabelU8, array(7))
    End Sub

    Public Property sequential_visible() As Boolean
        Get
            Return seq_vis
        End Get
        Set(ByVal value As Boolean)
            ' The label and box are shown or hidden together; the tick, and so Sequential, keeps
            ' its value while hidden.
            Me.Label2_sequential.Visible = value
            Me.CheckBoxSequential.Visible = value
            seq_vis = value
        End Set
    End Property
End Class
