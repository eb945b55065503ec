<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
<Global.System.ComponentModel.Browsable(False)> _
Partial Class DigitalInput
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mai utilizzando l'editor del codice
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DigitalInput))
        Me.NumericUpDown2_copen = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1_cclose = New System.Windows.Forms.NumericUpDown()
        Me.TextBox01_inputclose = New System.Windows.Forms.TextBox()
        Me.TextBox02_inputopen = New System.Windows.Forms.TextBox()
        Me.ComboBoxSeqEvent = New System.Windows.Forms.ComboBox()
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
        Me.CheckBox10_userall = New System.Windows.Forms.CheckBox()
        Me.CheckBox11_usernone = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSequential = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5_sms_open = New System.Windows.Forms.Label()
        Me.Label7_mtxtopen = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label2_delay = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label3_delay = New System.Windows.Forms.Label()
        Me.Label6_mtxtclose = New System.Windows.Forms.Label()
        Me.Label4_sms_close = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label1_input = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ZoomTrackBarControl1 = New DevExpress.XtraEditors.ZoomTrackBarControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        CType(Me.NumericUpDown2_copen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1_cclose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2_sequsers.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ZoomTrackBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZoomTrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumericUpDown2_copen
        '
        Me.NumericUpDown2_copen.AutoSize = True
        Me.NumericUpDown2_copen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2_copen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2_copen.Location = New System.Drawing.Point(13, 21)
        Me.NumericUpDown2_copen.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown2_copen.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2_copen.Name = "NumericUpDown2_copen"
        Me.NumericUpDown2_copen.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown2_copen.TabIndex = 1
        Me.NumericUpDown2_copen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2_copen.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown1_cclose
        '
        Me.NumericUpDown1_cclose.AutoSize = True
        Me.NumericUpDown1_cclose.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1_cclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1_cclose.Location = New System.Drawing.Point(13, 21)
        Me.NumericUpDown1_cclose.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown1_cclose.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1_cclose.Name = "NumericUpDown1_cclose"
        Me.NumericUpDown1_cclose.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown1_cclose.TabIndex = 1
        Me.NumericUpDown1_cclose.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1_cclose.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TextBox01_inputclose
        '
        Me.TextBox01_inputclose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox01_inputclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox01_inputclose.Location = New System.Drawing.Point(104, 19)
        Me.TextBox01_inputclose.MaxLength = 60
        Me.TextBox01_inputclose.Multiline = True
        Me.TextBox01_inputclose.Name = "TextBox01_inputclose"
        Me.TextBox01_inputclose.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox01_inputclose.Size = New System.Drawing.Size(266, 66)
        Me.TextBox01_inputclose.TabIndex = 2
        '
        'TextBox02_inputopen
        '
        Me.TextBox02_inputopen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox02_inputopen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBox02_inputopen.Location = New System.Drawing.Point(104, 104)
        Me.TextBox02_inputopen.MaxLength = 60
        Me.TextBox02_inputopen.Multiline = True
        Me.TextBox02_inputopen.Name = "TextBox02_inputopen"
        Me.TextBox02_inputopen.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox02_inputopen.Size = New System.Drawing.Size(266, 66)
        Me.TextBox02_inputopen.TabIndex = 3
        '
        'ComboBoxSeqEvent
        '
        Me.ComboBoxSeqEvent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSeqEvent.Enabled = False
        Me.ComboBoxSeqEvent.FormattingEnabled = True
        Me.ComboBoxSeqEvent.Items.AddRange(New Object() {"CLOSED", "OPEN"})
        Me.ComboBoxSeqEvent.Location = New System.Drawing.Point(16, 68)
        Me.ComboBoxSeqEvent.Name = "ComboBoxSeqEvent"
        Me.ComboBoxSeqEvent.Size = New System.Drawing.Size(133, 21)
        Me.ComboBoxSeqEvent.TabIndex = 3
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
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.LabelU4, 3, 0)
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
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox10_userall, 0, 2)
        Me.TableLayoutPanel2_sequsers.Controls.Add(Me.CheckBox11_usernone, 1, 2)
        Me.TableLayoutPanel2_sequsers.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2_sequsers.Location = New System.Drawing.Point(12, 22)
        Me.TableLayoutPanel2_sequsers.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TableLayoutPanel2_sequsers.Name = "TableLayoutPanel2_sequsers"
        Me.TableLayoutPanel2_sequsers.RowCount = 3
        Me.TableLayoutPanel2_sequsers.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2_sequsers.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2_sequsers.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2_sequsers.Size = New System.Drawing.Size(138, 46)
        Me.TableLayoutPanel2_sequsers.TabIndex = 1
        '
        'LabelU4
        '
        Me.LabelU4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelU4.AutoSize = True
        Me.LabelU4.Location = New System.Drawing.Point(53, 0)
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
        Me.LabelU3.Location = New System.Drawing.Point(36, 0)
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
        Me.LabelU2.Location = New System.Drawing.Point(18, 0)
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
        Me.CheckBox2_user1.Location = New System.Drawing.Point(1, 12)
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
        Me.CheckBox3_user2.Location = New System.Drawing.Point(19, 12)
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
        Me.CheckBox5_user4.Location = New System.Drawing.Point(54, 12)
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
        Me.CheckBox4_user3.Location = New System.Drawing.Point(37, 12)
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
        Me.CheckBox6_user5.Location = New System.Drawing.Point(71, 12)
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
        Me.CheckBox7_user6.Location = New System.Drawing.Point(88, 12)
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
        Me.CheckBox8_user7.Location = New System.Drawing.Point(105, 12)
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
        Me.CheckBox9_user8.Location = New System.Drawing.Point(122, 12)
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
        Me.LabelU5.Location = New System.Drawing.Point(70, 0)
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
        Me.LabelU6.Location = New System.Drawing.Point(87, 0)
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
        Me.LabelU7.Location = New System.Drawing.Point(104, 0)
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
        Me.LabelU8.Location = New System.Drawing.Point(121, 0)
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
        'CheckBox10_userall
        '
        Me.CheckBox10_userall.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox10_userall.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox10_userall.Image = CType(resources.GetObject("CheckBox10_userall.Image"), System.Drawing.Image)
        Me.CheckBox10_userall.Location = New System.Drawing.Point(0, 26)
        Me.CheckBox10_userall.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox10_userall.Name = "CheckBox10_userall"
        Me.CheckBox10_userall.Size = New System.Drawing.Size(18, 20)
        Me.CheckBox10_userall.TabIndex = 0
        Me.CheckBox10_userall.UseVisualStyleBackColor = True
        '
        'CheckBox11_usernone
        '
        Me.CheckBox11_usernone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBox11_usernone.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox11_usernone.Image = CType(resources.GetObject("CheckBox11_usernone.Image"), System.Drawing.Image)
        Me.CheckBox11_usernone.Location = New System.Drawing.Point(18, 26)
        Me.CheckBox11_usernone.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox11_usernone.Name = "CheckBox11_usernone"
        Me.CheckBox11_usernone.Size = New System.Drawing.Size(18, 20)
        Me.CheckBox11_usernone.TabIndex = 1
        Me.CheckBox11_usernone.UseVisualStyleBackColor = True
        '
        'CheckBoxSequential
        '
        Me.CheckBoxSequential.AutoSize = True
        Me.CheckBoxSequential.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSequential.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxSequential.Location = New System.Drawing.Point(16, 24)
        Me.CheckBoxSequential.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.CheckBoxSequential.Name = "CheckBoxSequential"
        Me.CheckBoxSequential.Size = New System.Drawing.Size(65, 17)
        Me.CheckBoxSequential.TabIndex = 2
        Me.CheckBoxSequential.Text = "Enabled"
        Me.CheckBoxSequential.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Panel2, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label5_sms_open, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label7_mtxtopen, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.TextBox02_inputopen, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label6_mtxtclose, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.TextBox01_inputclose, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4_sms_close, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 17)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.Padding = New System.Windows.Forms.Padding(3)
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(416, 176)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'Label5_sms_open
        '
        Me.Label5_sms_open.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5_sms_open.AutoSize = True
        Me.Label5_sms_open.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5_sms_open.ForeColor = System.Drawing.Color.Black
        Me.Label5_sms_open.Location = New System.Drawing.Point(104, 88)
        Me.Label5_sms_open.Name = "Label5_sms_open"
        Me.Label5_sms_open.Size = New System.Drawing.Size(191, 13)
        Me.Label5_sms_open.TabIndex = 1
        Me.Label5_sms_open.Text = "Send this SMS when contact is opened"
        '
        'Label7_mtxtopen
        '
        Me.Label7_mtxtopen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7_mtxtopen.AutoSize = True
        Me.Label7_mtxtopen.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7_mtxtopen.ForeColor = System.Drawing.Color.Black
        Me.Label7_mtxtopen.Location = New System.Drawing.Point(376, 156)
        Me.Label7_mtxtopen.Margin = New System.Windows.Forms.Padding(3, 0, 3, 5)
        Me.Label7_mtxtopen.Name = "Label7_mtxtopen"
        Me.Label7_mtxtopen.Size = New System.Drawing.Size(23, 12)
        Me.Label7_mtxtopen.TabIndex = 5
        Me.Label7_mtxtopen.Text = "0/60"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(64, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "sec."
        '
        'Label2_delay
        '
        Me.Label2_delay.AutoSize = True
        Me.Label2_delay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_delay.ForeColor = System.Drawing.Color.Black
        Me.Label2_delay.Location = New System.Drawing.Point(13, 5)
        Me.Label2_delay.Name = "Label2_delay"
        Me.Label2_delay.Size = New System.Drawing.Size(34, 13)
        Me.Label2_delay.TabIndex = 0
        Me.Label2_delay.Text = "Delay"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(64, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "sec."
        '
        'Label3_delay
        '
        Me.Label3_delay.AutoSize = True
        Me.Label3_delay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3_delay.ForeColor = System.Drawing.Color.Black
        Me.Label3_delay.Location = New System.Drawing.Point(13, 5)
        Me.Label3_delay.Name = "Label3_delay"
        Me.Label3_delay.Size = New System.Drawing.Size(34, 13)
        Me.Label3_delay.TabIndex = 0
        Me.Label3_delay.Text = "Delay"
        '
        'Label6_mtxtclose
        '
        Me.Label6_mtxtclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6_mtxtclose.AutoSize = True
        Me.Label6_mtxtclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6_mtxtclose.ForeColor = System.Drawing.Color.Black
        Me.Label6_mtxtclose.Location = New System.Drawing.Point(376, 71)
        Me.Label6_mtxtclose.Margin = New System.Windows.Forms.Padding(3, 0, 3, 5)
        Me.Label6_mtxtclose.Name = "Label6_mtxtclose"
        Me.Label6_mtxtclose.Size = New System.Drawing.Size(23, 12)
        Me.Label6_mtxtclose.TabIndex = 4
        Me.Label6_mtxtclose.Text = "0/60"
        '
        'Label4_sms_close
        '
        Me.Label4_sms_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4_sms_close.AutoSize = True
        Me.Label4_sms_close.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4_sms_close.ForeColor = System.Drawing.Color.Black
        Me.Label4_sms_close.Location = New System.Drawing.Point(104, 3)
        Me.Label4_sms_close.Name = "Label4_sms_close"
        Me.Label4_sms_close.Size = New System.Drawing.Size(185, 13)
        Me.Label4_sms_close.TabIndex = 0
        Me.Label4_sms_close.Text = "Send this SMS when contact is closed"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(13, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Event mode"
        '
        'Label1_input
        '
        Me.Label1_input.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1_input.AutoSize = True
        Me.Label1_input.BackColor = System.Drawing.Color.Transparent
        Me.Label1_input.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_input.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label1_input.Location = New System.Drawing.Point(6, 0)
        Me.Label1_input.Name = "Label1_input"
        Me.Label1_input.Size = New System.Drawing.Size(72, 19)
        Me.Label1_input.TabIndex = 93
        Me.Label1_input.Text = "INPUT1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2_sequsers)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(441, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Size = New System.Drawing.Size(163, 83)
        Me.GroupBox1.TabIndex = 100
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "USERS"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBoxSeqEvent)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.CheckBoxSequential)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(441, 115)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox2.Size = New System.Drawing.Size(163, 107)
        Me.GroupBox2.TabIndex = 101
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SEQUENTIAL"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(441, 228)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(163, 180)
        Me.GroupBox3.TabIndex = 102
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "LINK MODE"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(16, 30)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Enabled"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(7, 26)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(422, 196)
        Me.GroupBox4.TabIndex = 105
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "SMS TEXT"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ZoomTrackBarControl1)
        Me.GroupBox5.Controls.Add(Me.PictureEdit1)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(7, 228)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox5.Size = New System.Drawing.Size(428, 180)
        Me.GroupBox5.TabIndex = 106
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "CONNECTION"
        '
        'ZoomTrackBarControl1
        '
        Me.ZoomTrackBarControl1.EditValue = 18
        Me.ZoomTrackBarControl1.Location = New System.Drawing.Point(396, 30)
        Me.ZoomTrackBarControl1.Name = "ZoomTrackBarControl1"
        Me.ZoomTrackBarControl1.Properties.Maximum = 36
        Me.ZoomTrackBarControl1.Properties.Middle = 5
        Me.ZoomTrackBarControl1.Properties.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.ZoomTrackBarControl1.Properties.ScrollThumbStyle = DevExpress.XtraEditors.Repository.ScrollThumbStyle.Rectangle
        Me.ZoomTrackBarControl1.Size = New System.Drawing.Size(23, 123)
        Me.ZoomTrackBarControl1.TabIndex = 4
        Me.ZoomTrackBarControl1.Value = 18
        '
        'PictureEdit1
        '
        Me.PictureEdit1.CausesValidation = False
        Me.PictureEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(6, 20)
        Me.PictureEdit1.MaximumSize = New System.Drawing.Size(700, 400)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.PictureInterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.ShowScrollBars = True
        Me.PictureEdit1.Properties.ZoomPercent = 18.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(416, 154)
        Me.PictureEdit1.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.Controls.Add(Me.Label2_delay)
        Me.Panel1.Controls.Add(Me.NumericUpDown1_cclose)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(6, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(92, 51)
        Me.Panel1.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.Controls.Add(Me.Label3_delay)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.NumericUpDown2_copen)
        Me.Panel2.Location = New System.Drawing.Point(6, 111)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(92, 51)
        Me.Panel2.TabIndex = 5
        '
        'DigitalInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label1_input)
        Me.DoubleBuffered = True
        Me.MaximumSize = New System.Drawing.Size(611, 415)
        Me.MinimumSize = New System.Drawing.Size(611, 415)
        Me.Name = "DigitalInput"
        Me.Size = New System.Drawing.Size(611, 415)
        CType(Me.NumericUpDown2_copen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1_cclose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2_sequsers.ResumeLayout(False)
        Me.TableLayoutPanel2_sequsers.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ZoomTrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZoomTrackBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents NumericUpDown1_cclose As System.Windows.Forms.NumericUpDown
    Private WithEvents TextBox01_inputclose As System.Windows.Forms.TextBox
    Private WithEvents TextBox02_inputopen As System.Windows.Forms.TextBox
    Private WithEvents NumericUpDown2_copen As System.Windows.Forms.NumericUpDown
    Private WithEvents Label1_input As System.Windows.Forms.Label
    Private WithEvents Label2_delay As System.Windows.Forms.Label
    Private WithEvents Label6_mtxtclose As System.Windows.Forms.Label
    Private WithEvents Label4_sms_close As System.Windows.Forms.Label
    Private WithEvents Label5_sms_open As System.Windows.Forms.Label
    Private WithEvents Label7_mtxtopen As System.Windows.Forms.Label
    Private WithEvents Label3_delay As System.Windows.Forms.Label
    Private WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ComboBoxSeqEvent As System.Windows.Forms.ComboBox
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
    Friend WithEvents CheckBoxSequential As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ZoomTrackBarControl1 As DevExpress.XtraEditors.ZoomTrackBarControl
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
End Class
