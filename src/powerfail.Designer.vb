<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class powerfail
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1_down = New System.Windows.Forms.Label()
        Me.TextBox1_down = New System.Windows.Forms.TextBox()
        Me.Label3_downlen = New System.Windows.Forms.Label()
        Me.Label2_up = New System.Windows.Forms.Label()
        Me.TextBox2_up = New System.Windows.Forms.TextBox()
        Me.Label4_uplen = New System.Windows.Forms.Label()
        Me.Matrix1 = New TALLENIA.matrix()
        Me.SuspendLayout()
        '
        'Label1_down
        '
        Me.Label1_down.AutoSize = True
        Me.Label1_down.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_down.Location = New System.Drawing.Point(3, 6)
        Me.Label1_down.Name = "Label1_down"
        Me.Label1_down.Size = New System.Drawing.Size(203, 13)
        Me.Label1_down.TabIndex = 0
        Me.Label1_down.Text = "Send this SMS when the mains power fails"
        '
        'TextBox1_down
        '
        Me.TextBox1_down.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1_down.Location = New System.Drawing.Point(6, 22)
        Me.TextBox1_down.MaxLength = 60
        Me.TextBox1_down.Name = "TextBox1_down"
        Me.TextBox1_down.Size = New System.Drawing.Size(400, 21)
        Me.TextBox1_down.TabIndex = 1
        '
        'Label3_downlen
        '
        Me.Label3_downlen.AutoSize = True
        Me.Label3_downlen.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_downlen.Location = New System.Drawing.Point(412, 27)
        Me.Label3_downlen.Name = "Label3_downlen"
        Me.Label3_downlen.Size = New System.Drawing.Size(23, 12)
        Me.Label3_downlen.TabIndex = 2
        Me.Label3_downlen.Text = "0/60"
        '
        'Label2_up
        '
        Me.Label2_up.AutoSize = True
        Me.Label2_up.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_up.Location = New System.Drawing.Point(3, 52)
        Me.Label2_up.Name = "Label2_up"
        Me.Label2_up.Size = New System.Drawing.Size(216, 13)
        Me.Label2_up.TabIndex = 3
        Me.Label2_up.Text = "Send this SMS when the mains power returns"
        '
        'TextBox2_up
        '
        Me.TextBox2_up.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2_up.Location = New System.Drawing.Point(6, 68)
        Me.TextBox2_up.MaxLength = 60
        Me.TextBox2_up.Name = "TextBox2_up"
        Me.TextBox2_up.Size = New System.Drawing.Size(400, 21)
        Me.TextBox2_up.TabIndex = 4
        '
        'Label4_uplen
        '
        Me.Label4_uplen.AutoSize = True
        Me.Label4_uplen.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_uplen.Location = New System.Drawing.Point(412, 73)
        Me.Label4_uplen.Name = "Label4_uplen"
        Me.Label4_uplen.Size = New System.Drawing.Size(23, 12)
        Me.Label4_uplen.TabIndex = 5
        Me.Label4_uplen.Text = "0/60"
        '
        'Matrix1
        '
        Me.Matrix1.Location = New System.Drawing.Point(3, 100)
        Me.Matrix1.Name = "Matrix1"
        Me.Matrix1.sequential_visible = False
        Me.Matrix1.Size = New System.Drawing.Size(181, 93)
        Me.Matrix1.TabIndex = 6
        '
        'powerfail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Matrix1)
        Me.Controls.Add(Me.Label4_uplen)
        Me.Controls.Add(Me.TextBox2_up)
        Me.Controls.Add(Me.Label2_up)
        Me.Controls.Add(Me.Label3_downlen)
        Me.Controls.Add(Me.TextBox1_down)
        Me.Controls.Add(Me.Label1_down)
        Me.Name = "powerfail"
        Me.Size = New System.Drawing.Size(501, 198)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Label1_down As System.Windows.Forms.Label
    Private WithEvents TextBox1_down As System.Windows.Forms.TextBox
    Private WithEvents Label3_downlen As System.Windows.Forms.Label
    Private WithEvents Label2_up As System.Windows.Forms.Label
    Private WithEvents TextBox2_up As System.Windows.Forms.TextBox
    Private WithEvents Label4_uplen As System.Windows.Forms.Label
    Friend WithEvents Matrix1 As TALLENIA.matrix

End Class
