<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class credit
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
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TextBoxCreditNum = New System.Windows.Forms.TextBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TextBoxCreditText = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.LabelText = New System.Windows.Forms.Label()
        Me.LabelNumber = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(17, 84)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(75, 17)
        Me.RadioButton4.TabIndex = 28
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "With SMS"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(17, 61)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(88, 17)
        Me.RadioButton3.TabIndex = 27
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Call Number"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TextBoxCreditNum
        '
        Me.TextBoxCreditNum.Location = New System.Drawing.Point(17, 134)
        Me.TextBoxCreditNum.MaxLength = 20
        Me.TextBoxCreditNum.Name = "TextBoxCreditNum"
        Me.TextBoxCreditNum.Size = New System.Drawing.Size(167, 22)
        Me.TextBoxCreditNum.TabIndex = 29
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(17, 38)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(124, 17)
        Me.RadioButton2.TabIndex = 26
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Shortcut (eg *123#)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'TextBoxCreditText
        '
        Me.TextBoxCreditText.Location = New System.Drawing.Point(17, 186)
        Me.TextBoxCreditText.MaxLength = 20
        Me.TextBoxCreditText.Name = "TextBoxCreditText"
        Me.TextBoxCreditText.Size = New System.Drawing.Size(167, 22)
        Me.TextBoxCreditText.TabIndex = 30
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(17, 15)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton1.TabIndex = 25
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Disabled"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'LabelText
        '
        Me.LabelText.AutoSize = True
        Me.LabelText.BackColor = System.Drawing.Color.Transparent
        Me.LabelText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LabelText.Location = New System.Drawing.Point(14, 170)
        Me.LabelText.Name = "LabelText"
        Me.LabelText.Size = New System.Drawing.Size(61, 13)
        Me.LabelText.TabIndex = 96
        Me.LabelText.Text = "SMS TEXT"
        '
        'LabelNumber
        '
        Me.LabelNumber.AutoSize = True
        Me.LabelNumber.BackColor = System.Drawing.Color.Transparent
        Me.LabelNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNumber.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.LabelNumber.Location = New System.Drawing.Point(14, 118)
        Me.LabelNumber.Name = "LabelNumber"
        Me.LabelNumber.Size = New System.Drawing.Size(92, 13)
        Me.LabelNumber.TabIndex = 95
        Me.LabelNumber.Text = "PHONE NUMBER"
        '
        'credit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.LabelText)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.TextBoxCreditText)
        Me.Controls.Add(Me.TextBoxCreditNum)
        Me.Controls.Add(Me.LabelNumber)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "credit"
        Me.Size = New System.Drawing.Size(192, 219)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents RadioButton4 As RadioButton
    Public WithEvents RadioButton3 As RadioButton
    Public WithEvents TextBoxCreditNum As TextBox
    Public WithEvents RadioButton2 As RadioButton
    Public WithEvents TextBoxCreditText As TextBox
    Public WithEvents RadioButton1 As RadioButton
    Private WithEvents LabelText As Label
    Private WithEvents LabelNumber As Label
End Class
