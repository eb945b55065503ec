<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class logic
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.I1_inv = New System.Windows.Forms.RadioButton()
        Me.Bit1Normal = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.I8_inv = New System.Windows.Forms.RadioButton()
        Me.Bit8Normal = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.I7_inv = New System.Windows.Forms.RadioButton()
        Me.Bit7Normal = New System.Windows.Forms.RadioButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.I6_inv = New System.Windows.Forms.RadioButton()
        Me.Bit6Normal = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.I5_inv = New System.Windows.Forms.RadioButton()
        Me.Bit5Normal = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.I4_inv = New System.Windows.Forms.RadioButton()
        Me.Bit4Normal = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.I3_inv = New System.Windows.Forms.RadioButton()
        Me.Bit3Normal = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.I2_inv = New System.Windows.Forms.RadioButton()
        Me.Bit2Normal = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Normal"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(3, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Inverted"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(74, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "IN1"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(107, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "IN2"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(140, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "IN3"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(173, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "IN4"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(206, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "IN5"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(239, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "IN6"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(272, 1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "IN7"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(305, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "IN8"
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.I1_inv)
        Me.Panel1.Controls.Add(Me.Bit1Normal)
        Me.Panel1.Location = New System.Drawing.Point(77, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(20, 42)
        Me.Panel1.TabIndex = 10
        '
        'I1_inv
        '
        Me.I1_inv.AutoSize = True
        Me.I1_inv.Location = New System.Drawing.Point(3, 26)
        Me.I1_inv.Name = "I1_inv"
        Me.I1_inv.Size = New System.Drawing.Size(14, 13)
        Me.I1_inv.TabIndex = 1
        Me.I1_inv.UseVisualStyleBackColor = True
        '
        'Bit1Normal
        '
        Me.Bit1Normal.AutoSize = True
        Me.Bit1Normal.Checked = True
        Me.Bit1Normal.Location = New System.Drawing.Point(3, 3)
        Me.Bit1Normal.Name = "Bit1Normal"
        Me.Bit1Normal.Size = New System.Drawing.Size(14, 13)
        Me.Bit1Normal.TabIndex = 0
        Me.Bit1Normal.TabStop = True
        Me.Bit1Normal.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Panel9, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 4, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(335, 64)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'Panel9
        '
        Me.Panel9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel9.AutoSize = True
        Me.Panel9.Controls.Add(Me.I8_inv)
        Me.Panel9.Controls.Add(Me.Bit8Normal)
        Me.Panel9.Location = New System.Drawing.Point(308, 18)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(20, 42)
        Me.Panel9.TabIndex = 11
        '
        'I8_inv
        '
        Me.I8_inv.AutoSize = True
        Me.I8_inv.Location = New System.Drawing.Point(3, 26)
        Me.I8_inv.Name = "I8_inv"
        Me.I8_inv.Size = New System.Drawing.Size(14, 13)
        Me.I8_inv.TabIndex = 1
        Me.I8_inv.UseVisualStyleBackColor = True
        '
        'Bit8Normal
        '
        Me.Bit8Normal.AutoSize = True
        Me.Bit8Normal.Checked = True
        Me.Bit8Normal.Location = New System.Drawing.Point(3, 3)
        Me.Bit8Normal.Name = "Bit8Normal"
        Me.Bit8Normal.Size = New System.Drawing.Size(14, 13)
        Me.Bit8Normal.TabIndex = 0
        Me.Bit8Normal.TabStop = True
        Me.Bit8Normal.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel8.AutoSize = True
        Me.Panel8.Controls.Add(Me.I7_inv)
        Me.Panel8.Controls.Add(Me.Bit7Normal)
        Me.Panel8.Location = New System.Drawing.Point(275, 18)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(20, 42)
        Me.Panel8.TabIndex = 11
        '
        'I7_inv
        '
        Me.I7_inv.AutoSize = True
        Me.I7_inv.Location = New System.Drawing.Point(3, 26)
        Me.I7_inv.Name = "I7_inv"
        Me.I7_inv.Size = New System.Drawing.Size(14, 13)
        Me.I7_inv.TabIndex = 1
        Me.I7_inv.UseVisualStyleBackColor = True
        '
        'Bit7Normal
        '
        Me.Bit7Normal.AutoSize = True
        Me.Bit7Normal.Checked = True
        Me.Bit7Normal.Location = New System.Drawing.Point(3, 3)
        Me.Bit7Normal.Name = "Bit7Normal"
        Me.Bit7Normal.Size = New System.Drawing.Size(14, 13)
        Me.Bit7Normal.TabIndex = 0
        Me.Bit7Normal.TabStop = True
        Me.Bit7Normal.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel7.AutoSize = True
        Me.Panel7.Controls.Add(Me.I6_inv)
        Me.Panel7.Controls.Add(Me.Bit6Normal)
        Me.Panel7.Location = New System.Drawing.Point(242, 18)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(20, 42)
        Me.Panel7.TabIndex = 12
        '
        'I6_inv
        '
        Me.I6_inv.AutoSize = True
        Me.I6_inv.Location = New System.Drawing.Point(3, 26)
        Me.I6_inv.Name = "I6_inv"
        Me.I6_inv.Size = New System.Drawing.Size(14, 13)
        Me.I6_inv.TabIndex = 1
        Me.I6_inv.UseVisualStyleBackColor = True
        '
        'Bit6Normal
        '
        Me.Bit6Normal.AutoSize = True
        Me.Bit6Normal.Checked = True
        Me.Bit6Normal.Location = New System.Drawing.Point(3, 3)
        Me.Bit6Normal.Name = "Bit6Normal"
        Me.Bit6Normal.Size = New System.Drawing.Size(14, 13)
        Me.Bit6Normal.TabIndex = 0
        Me.Bit6Normal.TabStop = True
        Me.Bit6Normal.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel6.AutoSize = True
        Me.Panel6.Controls.Add(Me.I5_inv)
        Me.Panel6.Controls.Add(Me.Bit5Normal)
        Me.Panel6.Location = New System.Drawing.Point(209, 18)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(20, 42)
        Me.Panel6.TabIndex = 12
        '
        'I5_inv
        '
        Me.I5_inv.AutoSize = True
        Me.I5_inv.Location = New System.Drawing.Point(3, 26)
        Me.I5_inv.Name = "I5_inv"
        Me.I5_inv.Size = New System.Drawing.Size(14, 13)
        Me.I5_inv.TabIndex = 1
        Me.I5_inv.UseVisualStyleBackColor = True
        '
        'Bit5Normal
        '
        Me.Bit5Normal.AutoSize = True
        Me.Bit5Normal.Checked = True
        Me.Bit5Normal.Location = New System.Drawing.Point(3, 3)
        Me.Bit5Normal.Name = "Bit5Normal"
        Me.Bit5Normal.Size = New System.Drawing.Size(14, 13)
        Me.Bit5Normal.TabIndex = 0
        Me.Bit5Normal.TabStop = True
        Me.Bit5Normal.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel5.AutoSize = True
        Me.Panel5.Controls.Add(Me.I4_inv)
        Me.Panel5.Controls.Add(Me.Bit4Normal)
        Me.Panel5.Location = New System.Drawing.Point(176, 18)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(20, 42)
        Me.Panel5.TabIndex = 11
        '
        'I4_inv
        '
        Me.I4_inv.AutoSize = True
        Me.I4_inv.Location = New System.Drawing.Point(3, 26)
        Me.I4_inv.Name = "I4_inv"
        Me.I4_inv.Size = New System.Drawing.Size(14, 13)
        Me.I4_inv.TabIndex = 1
        Me.I4_inv.UseVisualStyleBackColor = True
        '
        'Bit4Normal
        '
        Me.Bit4Normal.AutoSize = True
        Me.Bit4Normal.Checked = True
        Me.Bit4Normal.Location = New System.Drawing.Point(3, 3)
        Me.Bit4Normal.Name = "Bit4Normal"
        Me.Bit4Normal.Size = New System.Drawing.Size(14, 13)
        Me.Bit4Normal.TabIndex = 0
        Me.Bit4Normal.TabStop = True
        Me.Bit4Normal.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel4.AutoSize = True
        Me.Panel4.Controls.Add(Me.I3_inv)
        Me.Panel4.Controls.Add(Me.Bit3Normal)
        Me.Panel4.Location = New System.Drawing.Point(143, 18)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(20, 42)
        Me.Panel4.TabIndex = 12
        '
        'I3_inv
        '
        Me.I3_inv.AutoSize = True
        Me.I3_inv.Location = New System.Drawing.Point(3, 26)
        Me.I3_inv.Name = "I3_inv"
        Me.I3_inv.Size = New System.Drawing.Size(14, 13)
        Me.I3_inv.TabIndex = 1
        Me.I3_inv.UseVisualStyleBackColor = True
        '
        'Bit3Normal
        '
        Me.Bit3Normal.AutoSize = True
        Me.Bit3Normal.Checked = True
        Me.Bit3Normal.Location = New System.Drawing.Point(3, 3)
        Me.Bit3Normal.Name = "Bit3Normal"
        Me.Bit3Normal.Size = New System.Drawing.Size(14, 13)
        Me.Bit3Normal.TabIndex = 0
        Me.Bit3Normal.TabStop = True
        Me.Bit3Normal.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel3.AutoSize = True
        Me.Panel3.Controls.Add(Me.I2_inv)
        Me.Panel3.Controls.Add(Me.Bit2Normal)
        Me.Panel3.Location = New System.Drawing.Point(110, 18)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(20, 42)
        Me.Panel3.TabIndex = 11
        '
        'I2_inv
        '
        Me.I2_inv.AutoSize = True
        Me.I2_inv.Location = New System.Drawing.Point(3, 26)
        Me.I2_inv.Name = "I2_inv"
        Me.I2_inv.Size = New System.Drawing.Size(14, 13)
        Me.I2_inv.TabIndex = 1
        Me.I2_inv.UseVisualStyleBackColor = True
        '
        'Bit2Normal
        '
        Me.Bit2Normal.AutoSize = True
        Me.Bit2Normal.Checked = True
        Me.Bit2Normal.Location = New System.Drawing.Point(3, 3)
        Me.Bit2Normal.Name = "Bit2Normal"
        Me.Bit2Normal.Size = New System.Drawing.Size(14, 13)
        Me.Bit2Normal.TabIndex = 0
        Me.Bit2Normal.TabStop = True
        Me.Bit2Normal.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.AutoSize = True
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(4, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(63, 42)
        Me.Panel2.TabIndex = 12
        '
        'logic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "logic"
        Me.Size = New System.Drawing.Size(343, 79)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents I1_inv As System.Windows.Forms.RadioButton
    Friend WithEvents Bit1Normal As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents I8_inv As System.Windows.Forms.RadioButton
    Friend WithEvents Bit8Normal As System.Windows.Forms.RadioButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents I7_inv As System.Windows.Forms.RadioButton
    Friend WithEvents Bit7Normal As System.Windows.Forms.RadioButton
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents I6_inv As System.Windows.Forms.RadioButton
    Friend WithEvents Bit6Normal As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents I5_inv As System.Windows.Forms.RadioButton
    Friend WithEvents Bit5Normal As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents I4_inv As System.Windows.Forms.RadioButton
    Friend WithEvents Bit4Normal As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents I3_inv As System.Windows.Forms.RadioButton
    Friend WithEvents Bit3Normal As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents I2_inv As System.Windows.Forms.RadioButton
    Friend WithEvents Bit2Normal As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
