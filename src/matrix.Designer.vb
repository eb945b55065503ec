<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class matrix
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(matrix))
        Me.CheckBox11_usernone = New System.Windows.Forms.CheckBox()
        Me.CheckBox10_userall = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel2_sequsers = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelU4 = New System.Windows.Forms.Label()
        Me.LabelU3 = New System.Windows.Forms.Label()
        Me.LabelU2 = New System.Windows.Forms.Label()
        Me.CheckBox2_user1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3_user2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5_user4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4_user3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6_user5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7_user6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8_user7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9_user8 = New System.Windows.Forms.CheckBox()
        Me.LabelU5 = New System.Windows.Forms.Label()
        Me.LabelU6 = New System.Windows.Forms.Label()
        Me.LabelU7 = New System.Windows.Forms.Label()
        Me.LabelU8 = New System.Windows.Forms.Label()
        Me.LabelU1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2_sequential = New System.Windows.Forms.Label()
        Me.Label1_users = New System.Windows.Forms.Label()
        Me.CheckBoxSequential = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel2_sequsers.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBox11_usernone
        '
        Me.CheckBox11_usernone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox11_usernone.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox11_usernone.Image = CType(resources.GetObject("CheckBox11_usernone.Image"), System.Drawing.Image)
        Me.CheckBox11_usernone.Location = New System.Drawing.Point(154, 12)
        Me.CheckBox11_usernone.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox11_usernone.Name = "CheckBox11_usernone"
        Me.CheckBox11_usernone.Size = New System.Drawing.Size(18, 20)
        Me.CheckBox11_usernone.TabIndex = 1
        Me.CheckBox11_usernone.UseVisualStyleBackColor = True
        '
        'CheckBox10_userall
        '
        Me.CheckBox10_userall.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox10_userall.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox10_userall.Image = CType(resources.GetObject("CheckBox10_userall.Image"), System.Drawing.Image)
        Me.CheckBox10_userall.Location = New System.Drawing.Point(136, 12)
        Me.CheckBox10_userall.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox10_userall.Name = "CheckBox10_userall"
        Me.CheckBox10_userall.Size = New System.Drawing.Size(18, 20)
        Me.CheckBox10_userall.TabIndex = 0
        Me.CheckBox10_userall.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2_sequsers
        '
        Me.TableLayoutPanel2_sequsers.AutoSize = True
        Me.TableLayoutPanel2_sequsers.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2_sequsers.ColumnCount = 10
        Me.TableLayoutPanel2_sequsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2_sequsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2_sequsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2_sequsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2_sequsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2_sequsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2_sequsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2_sequsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2_sequsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2_sequsers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox11_usernone, 9, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU4, 3, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox10_userall, 8, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU3, 2, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU2, 1, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox2_user1, 0, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox3_user2, 1, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox5_user4, 3, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox4_user3, 2, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox6_user5, 4, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox7_user6, 5, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox8_user7, 6, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox9_user8, 7, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU5, 4, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU6, 5, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU7, 6, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU8, 7, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU1, 0, 0)
        Me.TableLayoutPanel2_sequsers.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2_sequsers.Location = New System.Drawing.Point(3, 13)
        Me.TableLayoutPanel2_sequsers.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel2_sequsers.Name = "TableLayoutPanel2_sequsers"
        Me.TableLayoutPanel2_sequsers.RowCount = 2
        Me.TableLayoutPanel2_sequsers.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2_sequsers.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2_sequsers.Size = New System.Drawing.Size(172, 32)
        Me.TableLayoutPanel2_sequsers.TabIndex = 1
        '
        'LabelU4
        '
        Me.LabelU4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelU4.AutoSize = True
        Me.LabelU4.Location = New System.Drawing.Point(51, 0)
        Me.LabelU4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelU4.Name = "LabelU4"
        Me.LabelU4.Size = New System.Drawing.Size(17, 12)
        Me.LabelU4.TabIndex = 6
        Me.LabelU4.Text = "U4"
        '
        'LabelU3
        '
        Me.LabelU3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelU3.AutoSize = True
        Me.LabelU3.Location = New System.Drawing.Point(34, 0)
        Me.LabelU3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelU3.Name = "LabelU3"
        Me.LabelU3.Size = New System.Drawing.Size(17, 12)
        Me.LabelU3.TabIndex = 2
        Me.LabelU3.Text = "U3"
        '
        'LabelU2
        '
        Me.LabelU2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelU2.AutoSize = True
        Me.LabelU2.Location = New System.Drawing.Point(17, 0)
        Me.LabelU2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelU2.Name = "LabelU2"
        Me.LabelU2.Size = New System.Drawing.Size(17, 12)
        Me.LabelU2.TabIndex = 1
        Me.LabelU2.Text = "U2"
        '
        'CheckBox2_user1
        '
        Me.CheckBox2_user1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox2_user1.AutoSize = True
        Me.CheckBox2_user1.Location = New System.Drawing.Point(1, 15)
        Me.CheckBox2_user1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox2_user1.Name = "CheckBox2_user1"
        Me.CheckBox2_user1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2_user1.TabIndex = 4
        Me.CheckBox2_user1.UseVisualStyleBackColor = True
        '
        'CheckBox3_user2
        '
        Me.CheckBox3_user2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox3_user2.AutoSize = True
        Me.CheckBox3_user2.Location = New System.Drawing.Point(18, 15)
        Me.CheckBox3_user2.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox3_user2.Name = "CheckBox3_user2"
        Me.CheckBox3_user2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3_user2.TabIndex = 5
        Me.CheckBox3_user2.UseVisualStyleBackColor = True
        '
        'CheckBox5_user4
        '
        Me.CheckBox5_user4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox5_user4.AutoSize = True
        Me.CheckBox5_user4.Location = New System.Drawing.Point(52, 15)
        Me.CheckBox5_user4.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox5_user4.Name = "CheckBox5_user4"
        Me.CheckBox5_user4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5_user4.TabIndex = 7
        Me.CheckBox5_user4.UseVisualStyleBackColor = True
        '
        'CheckBox4_user3
        '
        Me.CheckBox4_user3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox4_user3.AutoSize = True
        Me.CheckBox4_user3.Location = New System.Drawing.Point(35, 15)
        Me.CheckBox4_user3.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox4_user3.Name = "CheckBox4_user3"
        Me.CheckBox4_user3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4_user3.TabIndex = 11
        Me.CheckBox4_user3.UseVisualStyleBackColor = True
        '
        'CheckBox6_user5
        '
        Me.CheckBox6_user5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox6_user5.AutoSize = True
        Me.CheckBox6_user5.Location = New System.Drawing.Point(69, 15)
        Me.CheckBox6_user5.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox6_user5.Name = "CheckBox6_user5"
        Me.CheckBox6_user5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6_user5.TabIndex = 12
        Me.CheckBox6_user5.UseVisualStyleBackColor = True
        '
        'CheckBox7_user6
        '
        Me.CheckBox7_user6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox7_user6.AutoSize = True
        Me.CheckBox7_user6.Location = New System.Drawing.Point(86, 15)
        Me.CheckBox7_user6.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox7_user6.Name = "CheckBox7_user6"
        Me.CheckBox7_user6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7_user6.TabIndex = 13
        Me.CheckBox7_user6.UseVisualStyleBackColor = True
        '
        'CheckBox8_user7
        '
        Me.CheckBox8_user7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox8_user7.AutoSize = True
        Me.CheckBox8_user7.Location = New System.Drawing.Point(103, 15)
        Me.CheckBox8_user7.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox8_user7.Name = "CheckBox8_user7"
        Me.CheckBox8_user7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8_user7.TabIndex = 14
        Me.CheckBox8_user7.UseVisualStyleBackColor = True
        '
        'CheckBox9_user8
        '
        Me.CheckBox9_user8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox9_user8.AutoSize = True
        Me.CheckBox9_user8.Location = New System.Drawing.Point(120, 15)
        Me.CheckBox9_user8.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox9_user8.Name = "CheckBox9_user8"
        Me.CheckBox9_user8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9_user8.TabIndex = 15
        Me.CheckBox9_user8.UseVisualStyleBackColor = True
        '
        'LabelU5
        '
        Me.LabelU5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelU5.AutoSize = True
        Me.LabelU5.Location = New System.Drawing.Point(68, 0)
        Me.LabelU5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelU5.Name = "LabelU5"
        Me.LabelU5.Size = New System.Drawing.Size(17, 12)
        Me.LabelU5.TabIndex = 8
        Me.LabelU5.Text = "U5"
        '
        'LabelU6
        '
        Me.LabelU6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelU6.AutoSize = True
        Me.LabelU6.Location = New System.Drawing.Point(85, 0)
        Me.LabelU6.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelU6.Name = "LabelU6"
        Me.LabelU6.Size = New System.Drawing.Size(17, 12)
        Me.LabelU6.TabIndex = 9
        Me.LabelU6.Text = "U6"
        '
        'LabelU7
        '
        Me.LabelU7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelU7.AutoSize = True
        Me.LabelU7.Location = New System.Drawing.Point(102, 0)
        Me.LabelU7.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelU7.Name = "LabelU7"
        Me.LabelU7.Size = New System.Drawing.Size(17, 12)
        Me.LabelU7.TabIndex = 10
        Me.LabelU7.Text = "U7"
        '
        'LabelU8
        '
        Me.LabelU8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelU8.AutoSize = True
        Me.LabelU8.Location = New System.Drawing.Point(119, 0)
        Me.LabelU8.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelU8.Name = "LabelU8"
        Me.LabelU8.Size = New System.Drawing.Size(17, 12)
        Me.LabelU8.TabIndex = 11
        Me.LabelU8.Text = "U8"
        '
        'LabelU1
        '
        Me.LabelU1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelU1.AutoSize = True
        Me.LabelU1.Location = New System.Drawing.Point(0, 0)
        Me.LabelU1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelU1.Name = "LabelU1"
        Me.LabelU1.Size = New System.Drawing.Size(17, 12)
        Me.LabelU1.TabIndex = 0
        Me.LabelU1.Text = "U1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label2_sequential, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1_users, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2_sequsers, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxSequential, 0, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(175, 85)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Label2_sequential
        '
        Me.Label2_sequential.AutoSize = True
        Me.Label2_sequential.BackColor = System.Drawing.Color.Transparent
        Me.Label2_sequential.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_sequential.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label2_sequential.Location = New System.Drawing.Point(0, 55)
        Me.Label2_sequential.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2_sequential.Name = "Label2_sequential"
        Me.Label2_sequential.Size = New System.Drawing.Size(75, 13)
        Me.Label2_sequential.TabIndex = 96
        Me.Label2_sequential.Text = "SEQUENTIAL"
        '
        'Label1_users
        '
        Me.Label1_users.AutoSize = True
        Me.Label1_users.BackColor = System.Drawing.Color.Transparent
        Me.Label1_users.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_users.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label1_users.Location = New System.Drawing.Point(0, 0)
        Me.Label1_users.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1_users.Name = "Label1_users"
        Me.Label1_users.Size = New System.Drawing.Size(43, 13)
        Me.Label1_users.TabIndex = 95
        Me.Label1_users.Text = "USERS"
        '
        'CheckBoxSequential
        '
        Me.CheckBoxSequential.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBoxSequential.AutoSize = True
        Me.CheckBoxSequential.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSequential.Location = New System.Drawing.Point(4, 68)
        Me.CheckBoxSequential.Margin = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.CheckBoxSequential.Name = "CheckBoxSequential"
        Me.CheckBoxSequential.Size = New System.Drawing.Size(65, 17)
        Me.CheckBoxSequential.TabIndex = 2
        Me.CheckBoxSequential.Text = "Enabled"
        Me.CheckBoxSequential.UseVisualStyleBackColor = True
        '
        'matrix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Name = "matrix"
        Me.Size = New System.Drawing.Size(181, 93)
        Me.TableLayoutPanel2_sequsers.ResumeLayout(False)
        Me.TableLayoutPanel2_sequsers.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents CheckBox11_usernone As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox10_userall As System.Windows.Forms.CheckBox
    Private WithEvents TableLayoutPanel2_sequsers As System.Windows.Forms.TableLayoutPanel
    Private WithEvents LabelU4 As System.Windows.Forms.Label
    Private WithEvents LabelU3 As System.Windows.Forms.Label
    Private WithEvents LabelU2 As System.Windows.Forms.Label
    Private WithEvents LabelU1 As System.Windows.Forms.Label
    Private WithEvents CheckBox2_user1 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox3_user2 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox5_user4 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox6_user5 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox7_user6 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox8_user7 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox9_user8 As System.Windows.Forms.CheckBox
    Private WithEvents LabelU5 As System.Windows.Forms.Label
    Private WithEvents LabelU6 As System.Windows.Forms.Label
    Private WithEvents LabelU7 As System.Windows.Forms.Label
    Private WithEvents LabelU8 As System.Windows.Forms.Label
    Private WithEvents CheckBox4_user3 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBoxSequential As System.Windows.Forms.CheckBox
    Private WithEvents Label1_users As System.Windows.Forms.Label
    Friend WithEvents Label2_sequential As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
