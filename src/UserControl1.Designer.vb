<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl1))
        Me.Label1_input = New System.Windows.Forms.Label()
        Me.Label02_threshold1 = New System.Windows.Forms.Label()
        Me.T1_max = New System.Windows.Forms.NumericUpDown()
        Me.T1_inputclose_text = New System.Windows.Forms.TextBox()
        Me.Label05_t1_title_over = New System.Windows.Forms.Label()
        Me.T1_textlength_max = New System.Windows.Forms.Label()
        Me.T1_min = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2_sequsers = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox11_usernone = New System.Windows.Forms.CheckBox()
        Me.LabelU4 = New System.Windows.Forms.Label()
        Me.CheckBox10_userall = New System.Windows.Forms.CheckBox()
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
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.ToggleSwitch1 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.ToggleSwitch2 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ComboBoxMode = New System.Windows.Forms.ComboBox()
        Me.RadioButtonT1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonT2 = New System.Windows.Forms.RadioButton()
        CType(Me.T1_max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T1_min, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel2_sequsers.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToggleSwitch2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1_input
        '
        Me.Label1_input.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1_input.AutoSize = True
        Me.Label1_input.BackColor = System.Drawing.Color.Transparent
        Me.Label1_input.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_input.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label1_input.Location = New System.Drawing.Point(5, -249)
        Me.Label1_input.Name = "Label1_input"
        Me.Label1_input.Size = New System.Drawing.Size(72, 19)
        Me.Label1_input.TabIndex = 107
        Me.Label1_input.Text = "INPUT1"
        '
        'Label02_threshold1
        '
        Me.Label02_threshold1.AutoSize = True
        Me.Label02_threshold1.BackColor = System.Drawing.Color.Transparent
        Me.Label02_threshold1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label02_threshold1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label02_threshold1.Location = New System.Drawing.Point(113, 31)
        Me.Label02_threshold1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label02_threshold1.Name = "Label02_threshold1"
        Me.Label02_threshold1.Size = New System.Drawing.Size(75, 13)
        Me.Label02_threshold1.TabIndex = 93
        Me.Label02_threshold1.Text = "HYSTERESIS"
        '
        'T1_max
        '
        Me.T1_max.DecimalPlaces = 2
        Me.T1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1_max.Location = New System.Drawing.Point(116, 47)
        Me.T1_max.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.T1_max.Minimum = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.T1_max.Name = "T1_max"
        Me.T1_max.Size = New System.Drawing.Size(88, 22)
        Me.T1_max.TabIndex = 1
        Me.T1_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T1_inputclose_text
        '
        Me.T1_inputclose_text.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1_inputclose_text.Location = New System.Drawing.Point(12, 33)
        Me.T1_inputclose_text.MaxLength = 60
        Me.T1_inputclose_text.Multiline = True
        Me.T1_inputclose_text.Name = "T1_inputclose_text"
        Me.T1_inputclose_text.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.T1_inputclose_text.Size = New System.Drawing.Size(303, 34)
        Me.T1_inputclose_text.TabIndex = 2
        '
        'Label05_t1_title_over
        '
        Me.Label05_t1_title_over.AutoSize = True
        Me.Label05_t1_title_over.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label05_t1_title_over.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label05_t1_title_over.Location = New System.Drawing.Point(9, 18)
        Me.Label05_t1_title_over.Name = "Label05_t1_title_over"
        Me.Label05_t1_title_over.Size = New System.Drawing.Size(246, 13)
        Me.Label05_t1_title_over.TabIndex = 1
        Me.Label05_t1_title_over.Text = "Send this SMS when value is over than threshold1"
        '
        'T1_textlength_max
        '
        Me.T1_textlength_max.AutoSize = True
        Me.T1_textlength_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1_textlength_max.Location = New System.Drawing.Point(321, 44)
        Me.T1_textlength_max.Margin = New System.Windows.Forms.Padding(3, 0, 3, 5)
        Me.T1_textlength_max.Name = "T1_textlength_max"
        Me.T1_textlength_max.Size = New System.Drawing.Size(23, 12)
        Me.T1_textlength_max.TabIndex = 5
        Me.T1_textlength_max.Text = "0/60"
        '
        'T1_min
        '
        Me.T1_min.DecimalPlaces = 2
        Me.T1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1_min.Location = New System.Drawing.Point(12, 47)
        Me.T1_min.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.T1_min.Minimum = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.T1_min.Name = "T1_min"
        Me.T1_min.Size = New System.Drawing.Size(88, 22)
        Me.T1_min.TabIndex = 1
        Me.T1_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 31)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "THRESOLD"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel2_sequsers)
        Me.GroupBox2.Controls.Add(Me.Label05_t1_title_over)
        Me.GroupBox2.Controls.Add(Me.T1_inputclose_text)
        Me.GroupBox2.Controls.Add(Me.T1_textlength_max)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox2.Size = New System.Drawing.Size(557, 143)
        Me.GroupBox2.TabIndex = 109
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SMS ACTION"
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
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox3_user2, 1, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox5_user4, 3, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox6_user5, 4, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox7_user6, 5, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox8_user7, 6, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox9_user8, 7, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU5, 4, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU6, 5, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU7, 6, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU8, 7, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU1, 0, 0)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox2_user1, 2, 1)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox4_user3, 0, 1)
        Me.TableLayoutPanel2_sequsers.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2_sequsers.Location = New System.Drawing.Point(363, 35)
        Me.TableLayoutPanel2_sequsers.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel2_sequsers.Name = "TableLayoutPanel2_sequsers"
        Me.TableLayoutPanel2_sequsers.RowCount = 2
        Me.TableLayoutPanel2_sequsers.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2_sequsers.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2_sequsers.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2_sequsers.Size = New System.Drawing.Size(172, 32)
        Me.TableLayoutPanel2_sequsers.TabIndex = 8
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
        Me.CheckBox2_user1.Location = New System.Drawing.Point(35, 15)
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
        Me.CheckBox4_user3.Location = New System.Drawing.Point(1, 15)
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(9, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(246, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Send this SMS when value is over than threshold1"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 94)
        Me.TextBox1.MaxLength = 60
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(303, 34)
        Me.TextBox1.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(321, 105)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 0, 3, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 12)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "0/60"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(360, 18)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 13)
        Me.Label12.TabIndex = 110
        Me.Label12.Text = "REPLY SMS TO"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 274)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Size = New System.Drawing.Size(557, 124)
        Me.GroupBox1.TabIndex = 110
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "RELAYS ACTION "
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(20, 42)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(44, 17)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "RE1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(20, 59)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(44, 17)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "RE2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.Location = New System.Drawing.Point(20, 76)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(44, 17)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.Text = "RE3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton4.Location = New System.Drawing.Point(20, 93)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(44, 17)
        Me.RadioButton4.TabIndex = 4
        Me.RadioButton4.Text = "RE4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(17, 22)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 13)
        Me.Label13.TabIndex = 111
        Me.Label13.Text = "SELECT RELAY"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButtonT2)
        Me.GroupBox3.Controls.Add(Me.RadioButtonT1)
        Me.GroupBox3.Controls.Add(Me.ComboBoxMode)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label02_threshold1)
        Me.GroupBox3.Controls.Add(Me.T1_min)
        Me.GroupBox3.Controls.Add(Me.T1_max)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox3.Size = New System.Drawing.Size(557, 116)
        Me.GroupBox3.TabIndex = 111
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "TRIGGER EVENT"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(9, 90)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 13)
        Me.Label15.TabIndex = 95
        Me.Label15.Text = "NB: hysteresis.... "
        '
        'ComboBoxMode
        '
        Me.ComboBoxMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ComboBoxMode.Items.AddRange(New Object() {"Disabled", "Voltage (V)", "Current (mA)", "PT100 (°C)", "PT1000 (°C)"})
        Me.ComboBoxMode.Location = New System.Drawing.Point(240, 47)
        Me.ComboBoxMode.Name = "ComboBoxMode"
        Me.ComboBoxMode.Size = New System.Drawing.Size(150, 21)
        Me.ComboBoxMode.TabIndex = 96
        '
        'RadioButtonT1
        '
        Me.RadioButtonT1.AutoSize = True
        Me.RadioButtonT1.Checked = True
        Me.RadioButtonT1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonT1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonT1.Location = New System.Drawing.Point(420, 31)
        Me.RadioButtonT1.Name = "RadioButtonT1"
        Me.RadioButtonT1.Size = New System.Drawing.Size(83, 17)
        Me.RadioButtonT1.TabIndex = 97
        Me.RadioButtonT1.TabStop = True
        Me.RadioButtonT1.Text = "Threshold 1"
        Me.RadioButtonT1.UseVisualStyleBackColor = True
        '
        'RadioButtonT2
        '
        Me.RadioButtonT2.AutoSize = True
        Me.RadioButtonT2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonT2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonT2.Location = New System.Drawing.Point(420, 54)
        Me.RadioButtonT2.Name = "RadioButtonT2"
        Me.RadioButtonT2.Size = New System.Drawing.Size(83, 17)
        Me.RadioButtonT2.TabIndex = 98
        Me.RadioButtonT2.Text = "Threshold 2"
        Me.RadioButtonT2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "U1"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(119, 0)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 12)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "U8"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(102, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "U7"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(85, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "U6"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(68, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "U5"
        '
        'CheckBox10
        '
        Me.CheckBox10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(120, 15)
        Me.CheckBox10.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 15
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(103, 15)
        Me.CheckBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 14
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(86, 15)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 13
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(69, 15)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 12
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(35, 15)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 11
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(52, 15)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 7
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(18, 15)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 5
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(1, 15)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 4
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "U2"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "U3"
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.Image = CType(resources.GetObject("CheckBox2.Image"), System.Drawing.Image)
        Me.CheckBox2.Location = New System.Drawing.Point(136, 12)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(18, 20)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(51, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "U4"
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.Image = CType(resources.GetObject("CheckBox1.Image"), System.Drawing.Image)
        Me.CheckBox1.Location = New System.Drawing.Point(154, 12)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(18, 20)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox1, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox2, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox4, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox5, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox7, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox8, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox9, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox10, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(363, 96)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(172, 32)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'CheckBox11
        '
        Me.CheckBox11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(3, 6)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(147, 17)
        Me.CheckBox11.TabIndex = 114
        Me.CheckBox11.Text = "when threshold is over"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ToggleSwitch1.Location = New System.Drawing.Point(163, 3)
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        Me.ToggleSwitch1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleSwitch1.Properties.Appearance.Options.UseFont = True
        Me.ToggleSwitch1.Properties.OffText = "OFF"
        Me.ToggleSwitch1.Properties.OnText = "ON"
        Me.ToggleSwitch1.Size = New System.Drawing.Size(95, 24)
        Me.ToggleSwitch1.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(135, 22)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(93, 13)
        Me.Label14.TabIndex = 113
        Me.Label14.Text = "SELECT STATUS"
        '
        'CheckBox12
        '
        Me.CheckBox12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(3, 40)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(154, 17)
        Me.CheckBox12.TabIndex = 116
        Me.CheckBox12.Text = "when threshold is below"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'ToggleSwitch2
        '
        Me.ToggleSwitch2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ToggleSwitch2.Location = New System.Drawing.Point(163, 37)
        Me.ToggleSwitch2.Name = "ToggleSwitch2"
        Me.ToggleSwitch2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleSwitch2.Properties.Appearance.Options.UseFont = True
        Me.ToggleSwitch2.Properties.OffText = "OFF"
        Me.ToggleSwitch2.Properties.OnText = "ON"
        Me.ToggleSwitch2.Size = New System.Drawing.Size(95, 24)
        Me.ToggleSwitch2.TabIndex = 115
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox11, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ToggleSwitch2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.CheckBox12, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ToggleSwitch1, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(138, 42)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(261, 68)
        Me.TableLayoutPanel2.TabIndex = 117
        '
        'UserControl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1_input)
        Me.MaximumSize = New System.Drawing.Size(611, 415)
        Me.MinimumSize = New System.Drawing.Size(611, 415)
        Me.Name = "UserControl1"
        Me.Size = New System.Drawing.Size(611, 415)
        CType(Me.T1_max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T1_min, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TableLayoutPanel2_sequsers.ResumeLayout(False)
        Me.TableLayoutPanel2_sequsers.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToggleSwitch2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Label1_input As System.Windows.Forms.Label
    Private WithEvents Label02_threshold1 As System.Windows.Forms.Label
    Private WithEvents T1_max As System.Windows.Forms.NumericUpDown
    Private WithEvents T1_inputclose_text As System.Windows.Forms.TextBox
    Private WithEvents Label05_t1_title_over As System.Windows.Forms.Label
    Private WithEvents T1_textlength_max As System.Windows.Forms.Label
    Private WithEvents T1_min As System.Windows.Forms.NumericUpDown
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Label10 As System.Windows.Forms.Label
    Private WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents Label11 As System.Windows.Forms.Label
    Private WithEvents TableLayoutPanel2_sequsers As System.Windows.Forms.TableLayoutPanel
    Private WithEvents CheckBox11_usernone As System.Windows.Forms.CheckBox
    Private WithEvents LabelU4 As System.Windows.Forms.Label
    Private WithEvents CheckBox10_userall As System.Windows.Forms.CheckBox
    Private WithEvents LabelU3 As System.Windows.Forms.Label
    Private WithEvents LabelU2 As System.Windows.Forms.Label
    Private WithEvents CheckBox2_user1 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox3_user2 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox5_user4 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox4_user3 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox6_user5 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox7_user6 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox8_user7 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox9_user8 As System.Windows.Forms.CheckBox
    Private WithEvents LabelU5 As System.Windows.Forms.Label
    Private WithEvents LabelU6 As System.Windows.Forms.Label
    Private WithEvents LabelU7 As System.Windows.Forms.Label
    Private WithEvents LabelU8 As System.Windows.Forms.Label
    Private WithEvents LabelU1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Private WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Private WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents ToggleSwitch2 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Private WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ToggleSwitch1 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ComboBoxMode As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonT1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonT2 As System.Windows.Forms.RadioButton

End Class
