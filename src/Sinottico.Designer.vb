<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sinottico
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sinottico))
        Me.PictureBox3_batteria = New System.Windows.Forms.PictureBox()
        Me.LabelBattery = New System.Windows.Forms.Label()
        Me.ImageList_battery = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox1_ingressi = New System.Windows.Forms.PictureBox()
        Me.PictureBox7_triangolo = New System.Windows.Forms.PictureBox()
        Me.PictureBox6_clessidra = New System.Windows.Forms.PictureBox()
        Me.PictureBox5_sim = New System.Windows.Forms.PictureBox()
        Me.PictureBox4_sms = New System.Windows.Forms.PictureBox()
        Me.LabelCredit = New System.Windows.Forms.Label()
        Me.PictureBox9_credito = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelSMS = New System.Windows.Forms.Label()
        Me.LabelSim = New System.Windows.Forms.Label()
        Me.LabelAntenna = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.labeltext_model = New System.Windows.Forms.Label()
        Me.LabelModel = New System.Windows.Forms.Label()
        Me.LabelPurchase = New System.Windows.Forms.Label()
        Me.labeltext_imei = New System.Windows.Forms.Label()
        Me.LabelImei = New System.Windows.Forms.Label()
        Me.labeltext_purchase = New System.Windows.Forms.Label()
        Me.labeltext_hwversion = New System.Windows.Forms.Label()
        Me.labeltext_fwversion = New System.Windows.Forms.Label()
        Me.LabelHwVersion = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        CType(Me.PictureBox3_batteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1_ingressi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7_triangolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6_clessidra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5_sim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4_sms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9_credito, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox3_batteria
        '
        Me.PictureBox3_batteria.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox3_batteria.Location = New System.Drawing.Point(478, 6)
        Me.PictureBox3_batteria.Name = "PictureBox3_batteria"
        Me.PictureBox3_batteria.Size = New System.Drawing.Size(48, 49)
        Me.PictureBox3_batteria.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3_batteria.TabIndex = 17
        Me.PictureBox3_batteria.TabStop = False
        '
        'LabelBattery
        '
        Me.LabelBattery.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelBattery.AutoSize = True
        Me.LabelBattery.Location = New System.Drawing.Point(488, 61)
        Me.LabelBattery.Name = "LabelBattery"
        Me.LabelBattery.Size = New System.Drawing.Size(29, 14)
        Me.LabelBattery.TabIndex = 18
        Me.LabelBattery.Text = "0%"
        Me.LabelBattery.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImageList_battery
        '
        Me.ImageList_battery.ImageStream = CType(resources.GetObject("ImageList_battery.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_battery.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_battery.Images.SetKeyName(0, "battery1.png")
        Me.ImageList_battery.Images.SetKeyName(1, "battery2.png")
        Me.ImageList_battery.Images.SetKeyName(2, "battery3.png")
        Me.ImageList_battery.Images.SetKeyName(3, "battery4.png")
        Me.ImageList_battery.Images.SetKeyName(4, "battery5.png")
        Me.ImageList_battery.Images.SetKeyName(5, "battery6.png")
        Me.ImageList_battery.Images.SetKeyName(6, "battery7.png")
        '
        'PictureBox1_ingressi
        '
        Me.PictureBox1_ingressi.Image = My.Resources.Resources.matrix_inputs
        Me.PictureBox1_ingressi.Location = New System.Drawing.Point(3, 44)
        Me.PictureBox1_ingressi.Name = "PictureBox1_ingressi"
        Me.PictureBox1_ingressi.Size = New System.Drawing.Size(308, 38)
        Me.PictureBox1_ingressi.TabIndex = 0
        Me.PictureBox1_ingressi.TabStop = False
        '
        'PictureBox7_triangolo
        '
        Me.PictureBox7_triangolo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox7_triangolo.Image = CType(resources.GetObject("PictureBox7_triangolo.Image"), System.Drawing.Image)
        Me.PictureBox7_triangolo.Location = New System.Drawing.Point(340, 6)
        Me.PictureBox7_triangolo.Name = "PictureBox7_triangolo"
        Me.PictureBox7_triangolo.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox7_triangolo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7_triangolo.TabIndex = 21
        Me.PictureBox7_triangolo.TabStop = False
        '
        'PictureBox6_clessidra
        '
        Me.PictureBox6_clessidra.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox6_clessidra.Image = CType(resources.GetObject("PictureBox6_clessidra.Image"), System.Drawing.Image)
        Me.PictureBox6_clessidra.Location = New System.Drawing.Point(271, 6)
        Me.PictureBox6_clessidra.Name = "PictureBox6_clessidra"
        Me.PictureBox6_clessidra.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox6_clessidra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6_clessidra.TabIndex = 20
        Me.PictureBox6_clessidra.TabStop = False
        '
        'PictureBox5_sim
        '
        Me.PictureBox5_sim.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox5_sim.Image = CType(resources.GetObject("PictureBox5_sim.Image"), System.Drawing.Image)
        Me.PictureBox5_sim.Location = New System.Drawing.Point(133, 6)
        Me.PictureBox5_sim.Name = "PictureBox5_sim"
        Me.PictureBox5_sim.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox5_sim.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5_sim.TabIndex = 19
        Me.PictureBox5_sim.TabStop = False
        '
        'PictureBox4_sms
        '
        Me.PictureBox4_sms.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox4_sms.Enabled = False
        Me.PictureBox4_sms.Image = My.Resources.Resources.sms
        Me.PictureBox4_sms.Location = New System.Drawing.Point(202, 6)
        Me.PictureBox4_sms.Name = "PictureBox4_sms"
        Me.PictureBox4_sms.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox4_sms.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4_sms.TabIndex = 18
        Me.PictureBox4_sms.TabStop = False
        '
        'LabelCredit
        '
        Me.LabelCredit.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelCredit.AutoSize = True
        Me.LabelCredit.Location = New System.Drawing.Point(426, 61)
        Me.LabelCredit.Name = "LabelCredit"
        Me.LabelCredit.Size = New System.Drawing.Size(15, 14)
        Me.LabelCredit.TabIndex = 18
        Me.LabelCredit.Text = "0"
        Me.LabelCredit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCredit.Visible = False
        '
        'PictureBox9_credito
        '
        Me.PictureBox9_credito.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox9_credito.Image = My.Resources.Resources.symb_credit
        Me.PictureBox9_credito.Location = New System.Drawing.Point(409, 6)
        Me.PictureBox9_credito.Name = "PictureBox9_credito"
        Me.PictureBox9_credito.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox9_credito.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9_credito.TabIndex = 17
        Me.PictureBox9_credito.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1_ingressi, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(472, 132)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 5
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.Controls.Add(Me.Button2, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Button1, 1, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 85)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(472, 47)
        Me.TableLayoutPanel6.TabIndex = 27
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.AutoSize = True
        Me.Button2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button2.Location = New System.Drawing.Point(204, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(41, 24)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "CAL"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(20, 0, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 22)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "AN1:"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(144, 12)
        Me.Label2.Margin = New System.Windows.Forms.Padding(20, 0, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 22)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "AN2:"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.AutoSize = True
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.Location = New System.Drawing.Point(80, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 24)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "CAL"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox3, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox2, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox1, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckBox4, 4, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(472, 41)
        Me.TableLayoutPanel3.TabIndex = 26
        '
        'CheckBox3
        '
        Me.CheckBox3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox3.Location = New System.Drawing.Point(94, 0)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(41, 41)
        Me.CheckBox3.TabIndex = 11
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.Location = New System.Drawing.Point(49, 0)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(41, 41)
        Me.CheckBox2.TabIndex = 10
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.Location = New System.Drawing.Point(4, 0)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(41, 41)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox4.Location = New System.Drawing.Point(139, 0)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(41, 41)
        Me.CheckBox4.TabIndex = 8
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 8
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 7, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelBattery, 6, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox3_batteria, 6, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelCredit, 5, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelSMS, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox9_credito, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox7_triangolo, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox6_clessidra, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox4_sms, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox5_sim, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelSim, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelAntenna, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox1, 7, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 5)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(610, 77)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(566, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 14)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSMS
        '
        Me.LabelSMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSMS.Location = New System.Drawing.Point(195, 61)
        Me.LabelSMS.Name = "LabelSMS"
        Me.LabelSMS.Size = New System.Drawing.Size(63, 16)
        Me.LabelSMS.TabIndex = 21
        Me.LabelSMS.Text = "SMS"
        Me.LabelSMS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelSMS.Visible = False
        '
        'LabelSim
        '
        Me.LabelSim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelSim.Location = New System.Drawing.Point(126, 61)
        Me.LabelSim.Name = "LabelSim"
        Me.LabelSim.Size = New System.Drawing.Size(63, 16)
        Me.LabelSim.TabIndex = 20
        Me.LabelSim.Text = "NO SIM!!"
        Me.LabelSim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAntenna
        '
        Me.LabelAntenna.ImageIndex = 0
        Me.LabelAntenna.Location = New System.Drawing.Point(3, 0)
        Me.LabelAntenna.Name = "LabelAntenna"
        Me.LabelAntenna.Size = New System.Drawing.Size(117, 61)
        Me.LabelAntenna.TabIndex = 22
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(553, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(3, 226)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(610, 137)
        Me.DataGridView1.TabIndex = 25
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Column1.HeaderText = "DateTime"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 68
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "System Log"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel2, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 88)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(610, 132)
        Me.TableLayoutPanel5.TabIndex = 26
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.labeltext_model, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelModel, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelPurchase, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.labeltext_imei, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelImei, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.labeltext_purchase, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.labeltext_hwversion, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.labeltext_fwversion, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelHwVersion, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelVersion, 1, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(475, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(132, 126)
        Me.TableLayoutPanel2.TabIndex = 24
        '
        'labeltext_model
        '
        Me.labeltext_model.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.labeltext_model.AutoSize = True
        Me.labeltext_model.Location = New System.Drawing.Point(3, 6)
        Me.labeltext_model.Name = "labeltext_model"
        Me.labeltext_model.Size = New System.Drawing.Size(44, 13)
        Me.labeltext_model.TabIndex = 29
        Me.labeltext_model.Text = "Model:"
        '
        'LabelModel
        '
        Me.LabelModel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelModel.AutoSize = True
        Me.LabelModel.Location = New System.Drawing.Point(77, 6)
        Me.LabelModel.Name = "LabelModel"
        Me.LabelModel.Size = New System.Drawing.Size(52, 13)
        Me.LabelModel.TabIndex = 30
        Me.LabelModel.Text = "               "
        Me.LabelModel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPurchase
        '
        Me.LabelPurchase.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelPurchase.AutoSize = True
        Me.LabelPurchase.Location = New System.Drawing.Point(77, 106)
        Me.LabelPurchase.Name = "LabelPurchase"
        Me.LabelPurchase.Size = New System.Drawing.Size(52, 13)
        Me.LabelPurchase.TabIndex = 25
        Me.LabelPurchase.Text = "               "
        Me.LabelPurchase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labeltext_imei
        '
        Me.labeltext_imei.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.labeltext_imei.AutoSize = True
        Me.labeltext_imei.Location = New System.Drawing.Point(3, 81)
        Me.labeltext_imei.Name = "labeltext_imei"
        Me.labeltext_imei.Size = New System.Drawing.Size(33, 13)
        Me.labeltext_imei.TabIndex = 28
        Me.labeltext_imei.Text = "IMEI:"
        '
        'LabelImei
        '
        Me.LabelImei.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelImei.AutoSize = True
        Me.LabelImei.Location = New System.Drawing.Point(77, 81)
        Me.LabelImei.Name = "LabelImei"
        Me.LabelImei.Size = New System.Drawing.Size(52, 13)
        Me.LabelImei.TabIndex = 24
        Me.LabelImei.Text = "               "
        Me.LabelImei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labeltext_purchase
        '
        Me.labeltext_purchase.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.labeltext_purchase.AutoSize = True
        Me.labeltext_purchase.Location = New System.Drawing.Point(3, 106)
        Me.labeltext_purchase.Name = "labeltext_purchase"
        Me.labeltext_purchase.Size = New System.Drawing.Size(48, 13)
        Me.labeltext_purchase.TabIndex = 27
        Me.labeltext_purchase.Text = "Startup:"
        '
        'labeltext_hwversion
        '
        Me.labeltext_hwversion.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.labeltext_hwversion.AutoSize = True
        Me.labeltext_hwversion.Location = New System.Drawing.Point(3, 31)
        Me.labeltext_hwversion.Name = "labeltext_hwversion"
        Me.labeltext_hwversion.Size = New System.Drawing.Size(68, 13)
        Me.labeltext_hwversion.TabIndex = 31
        Me.labeltext_hwversion.Text = "Hw version:"
        '
        'labeltext_fwversion
        '
        Me.labeltext_fwversion.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.labeltext_fwversion.AutoSize = True
        Me.labeltext_fwversion.Location = New System.Drawing.Point(3, 56)
        Me.labeltext_fwversion.Name = "labeltext_fwversion"
        Me.labeltext_fwversion.Size = New System.Drawing.Size(66, 13)
        Me.labeltext_fwversion.TabIndex = 26
        Me.labeltext_fwversion.Text = "Fw version:"
        '
        'LabelHwVersion
        '
        Me.LabelHwVersion.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelHwVersion.AutoSize = True
        Me.LabelHwVersion.Location = New System.Drawing.Point(77, 31)
        Me.LabelHwVersion.Name = "LabelHwVersion"
        Me.LabelHwVersion.Size = New System.Drawing.Size(52, 13)
        Me.LabelHwVersion.TabIndex = 33
        Me.LabelHwVersion.Text = "               "
        Me.LabelHwVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVersion
        '
        Me.LabelVersion.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.Location = New System.Drawing.Point(77, 56)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(52, 13)
        Me.LabelVersion.TabIndex = 23
        Me.LabelVersion.Text = "               "
        Me.LabelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sinottico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel5)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "sinottico"
        Me.Size = New System.Drawing.Size(625, 368)
        CType(Me.PictureBox3_batteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1_ingressi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7_triangolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6_clessidra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5_sim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4_sms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9_credito, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents PictureBox1_ingressi As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox3_batteria As System.Windows.Forms.PictureBox
    Private WithEvents LabelBattery As System.Windows.Forms.Label
    Private WithEvents ImageList_battery As System.Windows.Forms.ImageList
    Private WithEvents PictureBox4_sms As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox5_sim As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox6_clessidra As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox7_triangolo As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox9_credito As System.Windows.Forms.PictureBox
    Private WithEvents LabelCredit As System.Windows.Forms.Label
    Private WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents LabelSMS As System.Windows.Forms.Label
    Private WithEvents LabelSim As System.Windows.Forms.Label
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents LabelAntenna As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents labeltext_model As System.Windows.Forms.Label
    Private WithEvents LabelModel As System.Windows.Forms.Label
    Private WithEvents LabelPurchase As System.Windows.Forms.Label
    Private WithEvents labeltext_imei As System.Windows.Forms.Label
    Private WithEvents LabelImei As System.Windows.Forms.Label
    Private WithEvents labeltext_purchase As System.Windows.Forms.Label
    Private WithEvents labeltext_hwversion As System.Windows.Forms.Label
    Private WithEvents labeltext_fwversion As System.Windows.Forms.Label
    Private WithEvents LabelHwVersion As System.Windows.Forms.Label
    Private WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
