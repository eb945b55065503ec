<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Outputs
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
        Me.TextBox08_R4open = New System.Windows.Forms.TextBox()
        Me.TextBox07_R4close = New System.Windows.Forms.TextBox()
        Me.TextBox06_R3open = New System.Windows.Forms.TextBox()
        Me.TextBox05_R3close = New System.Windows.Forms.TextBox()
        Me.TextBox04_R2open = New System.Windows.Forms.TextBox()
        Me.Label16_R4open = New System.Windows.Forms.Label()
        Me.Label15_R4closed = New System.Windows.Forms.Label()
        Me.Label14_R3open = New System.Windows.Forms.Label()
        Me.Label13_R3closed = New System.Windows.Forms.Label()
        Me.Label12_R2open = New System.Windows.Forms.Label()
        Me.Label11_R2closed = New System.Windows.Forms.Label()
        Me.Label09_R1closed = New System.Windows.Forms.Label()
        Me.Label10_R1open = New System.Windows.Forms.Label()
        Me.TextBox01_R1close = New System.Windows.Forms.TextBox()
        Me.TextBox02_R1open = New System.Windows.Forms.TextBox()
        Me.TextBox03_R2close = New System.Windows.Forms.TextBox()
        Me.Label02_R1copen = New System.Windows.Forms.Label()
        Me.Label01_R1cclose = New System.Windows.Forms.Label()
        Me.Label03_R2cclose = New System.Windows.Forms.Label()
        Me.Label04_R2copen = New System.Windows.Forms.Label()
        Me.Label05_R3cclose = New System.Windows.Forms.Label()
        Me.Label06_R3copen = New System.Windows.Forms.Label()
        Me.Label07_R4cclose = New System.Windows.Forms.Label()
        Me.Label08_R4copen = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox08_R4open
        '
        Me.TextBox08_R4open.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox08_R4open.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox08_R4open.Location = New System.Drawing.Point(3, 57)
        Me.TextBox08_R4open.MaxLength = 35
        Me.TextBox08_R4open.Name = "TextBox08_R4open"
        Me.TextBox08_R4open.Size = New System.Drawing.Size(456, 22)
        Me.TextBox08_R4open.TabIndex = 3
        '
        'TextBox07_R4close
        '
        Me.TextBox07_R4close.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox07_R4close.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox07_R4close.Location = New System.Drawing.Point(3, 16)
        Me.TextBox07_R4close.MaxLength = 35
        Me.TextBox07_R4close.Name = "TextBox07_R4close"
        Me.TextBox07_R4close.Size = New System.Drawing.Size(456, 22)
        Me.TextBox07_R4close.TabIndex = 2
        '
        'TextBox06_R3open
        '
        Me.TextBox06_R3open.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox06_R3open.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox06_R3open.Location = New System.Drawing.Point(3, 57)
        Me.TextBox06_R3open.MaxLength = 35
        Me.TextBox06_R3open.Name = "TextBox06_R3open"
        Me.TextBox06_R3open.Size = New System.Drawing.Size(456, 22)
        Me.TextBox06_R3open.TabIndex = 3
        '
        'TextBox05_R3close
        '
        Me.TextBox05_R3close.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox05_R3close.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox05_R3close.Location = New System.Drawing.Point(3, 16)
        Me.TextBox05_R3close.MaxLength = 35
        Me.TextBox05_R3close.Name = "TextBox05_R3close"
        Me.TextBox05_R3close.Size = New System.Drawing.Size(456, 22)
        Me.TextBox05_R3close.TabIndex = 2
        '
        'TextBox04_R2open
        '
        Me.TextBox04_R2open.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox04_R2open.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox04_R2open.Location = New System.Drawing.Point(3, 57)
        Me.TextBox04_R2open.MaxLength = 35
        Me.TextBox04_R2open.Name = "TextBox04_R2open"
        Me.TextBox04_R2open.Size = New System.Drawing.Size(456, 22)
        Me.TextBox04_R2open.TabIndex = 3
        '
        'Label16_R4open
        '
        Me.Label16_R4open.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label16_R4open.AutoSize = True
        Me.Label16_R4open.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16_R4open.Location = New System.Drawing.Point(465, 64)
        Me.Label16_R4open.Name = "Label16_R4open"
        Me.Label16_R4open.Size = New System.Drawing.Size(23, 12)
        Me.Label16_R4open.TabIndex = 5
        Me.Label16_R4open.Text = "0/35"
        '
        'Label15_R4closed
        '
        Me.Label15_R4closed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label15_R4closed.AutoSize = True
        Me.Label15_R4closed.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15_R4closed.Location = New System.Drawing.Point(465, 21)
        Me.Label15_R4closed.Name = "Label15_R4closed"
        Me.Label15_R4closed.Size = New System.Drawing.Size(23, 12)
        Me.Label15_R4closed.TabIndex = 4
        Me.Label15_R4closed.Text = "0/35"
        '
        'Label14_R3open
        '
        Me.Label14_R3open.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label14_R3open.AutoSize = True
        Me.Label14_R3open.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14_R3open.Location = New System.Drawing.Point(465, 64)
        Me.Label14_R3open.Name = "Label14_R3open"
        Me.Label14_R3open.Size = New System.Drawing.Size(23, 12)
        Me.Label14_R3open.TabIndex = 5
        Me.Label14_R3open.Text = "0/35"
        '
        'Label13_R3closed
        '
        Me.Label13_R3closed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13_R3closed.AutoSize = True
        Me.Label13_R3closed.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13_R3closed.Location = New System.Drawing.Point(465, 21)
        Me.Label13_R3closed.Name = "Label13_R3closed"
        Me.Label13_R3closed.Size = New System.Drawing.Size(23, 12)
        Me.Label13_R3closed.TabIndex = 4
        Me.Label13_R3closed.Text = "0/35"
        '
        'Label12_R2open
        '
        Me.Label12_R2open.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12_R2open.AutoSize = True
        Me.Label12_R2open.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12_R2open.Location = New System.Drawing.Point(465, 64)
        Me.Label12_R2open.Name = "Label12_R2open"
        Me.Label12_R2open.Size = New System.Drawing.Size(23, 12)
        Me.Label12_R2open.TabIndex = 5
        Me.Label12_R2open.Text = "0/35"
        '
        'Label11_R2closed
        '
        Me.Label11_R2closed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11_R2closed.AutoSize = True
        Me.Label11_R2closed.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11_R2closed.Location = New System.Drawing.Point(465, 21)
        Me.Label11_R2closed.Name = "Label11_R2closed"
        Me.Label11_R2closed.Size = New System.Drawing.Size(23, 12)
        Me.Label11_R2closed.TabIndex = 4
        Me.Label11_R2closed.Text = "0/35"
        '
        'Label09_R1closed
        '
        Me.Label09_R1closed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label09_R1closed.AutoSize = True
        Me.Label09_R1closed.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label09_R1closed.Location = New System.Drawing.Point(465, 21)
        Me.Label09_R1closed.Name = "Label09_R1closed"
        Me.Label09_R1closed.Size = New System.Drawing.Size(23, 12)
        Me.Label09_R1closed.TabIndex = 4
        Me.Label09_R1closed.Text = "0/35"
        '
        'Label10_R1open
        '
        Me.Label10_R1open.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10_R1open.AutoSize = True
        Me.Label10_R1open.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10_R1open.Location = New System.Drawing.Point(465, 64)
        Me.Label10_R1open.Name = "Label10_R1open"
        Me.Label10_R1open.Size = New System.Drawing.Size(23, 12)
        Me.Label10_R1open.TabIndex = 5
        Me.Label10_R1open.Text = "0/35"
        '
        'TextBox01_R1close
        '
        Me.TextBox01_R1close.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox01_R1close.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox01_R1close.Location = New System.Drawing.Point(3, 16)
        Me.TextBox01_R1close.MaxLength = 35
        Me.TextBox01_R1close.Name = "TextBox01_R1close"
        Me.TextBox01_R1close.Size = New System.Drawing.Size(456, 22)
        Me.TextBox01_R1close.TabIndex = 2
        '
        'TextBox02_R1open
        '
        Me.TextBox02_R1open.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox02_R1open.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox02_R1open.Location = New System.Drawing.Point(3, 57)
        Me.TextBox02_R1open.MaxLength = 35
        Me.TextBox02_R1open.Name = "TextBox02_R1open"
        Me.TextBox02_R1open.Size = New System.Drawing.Size(456, 22)
        Me.TextBox02_R1open.TabIndex = 3
        '
        'TextBox03_R2close
        '
        Me.TextBox03_R2close.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox03_R2close.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox03_R2close.Location = New System.Drawing.Point(3, 16)
        Me.TextBox03_R2close.MaxLength = 35
        Me.TextBox03_R2close.Name = "TextBox03_R2close"
        Me.TextBox03_R2close.Size = New System.Drawing.Size(456, 22)
        Me.TextBox03_R2close.TabIndex = 2
        '
        'Label02_R1copen
        '
        Me.Label02_R1copen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label02_R1copen.AutoSize = True
        Me.Label02_R1copen.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label02_R1copen.Location = New System.Drawing.Point(3, 41)
        Me.Label02_R1copen.Name = "Label02_R1copen"
        Me.Label02_R1copen.Size = New System.Drawing.Size(80, 13)
        Me.Label02_R1copen.TabIndex = 1
        Me.Label02_R1copen.Text = "Contact open:"
        '
        'Label01_R1cclose
        '
        Me.Label01_R1cclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label01_R1cclose.AutoSize = True
        Me.Label01_R1cclose.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label01_R1cclose.Location = New System.Drawing.Point(3, 0)
        Me.Label01_R1cclose.Name = "Label01_R1cclose"
        Me.Label01_R1cclose.Size = New System.Drawing.Size(79, 13)
        Me.Label01_R1cclose.TabIndex = 0
        Me.Label01_R1cclose.Text = "Contact close:"
        '
        'Label03_R2cclose
        '
        Me.Label03_R2cclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label03_R2cclose.AutoSize = True
        Me.Label03_R2cclose.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label03_R2cclose.Location = New System.Drawing.Point(3, 0)
        Me.Label03_R2cclose.Name = "Label03_R2cclose"
        Me.Label03_R2cclose.Size = New System.Drawing.Size(79, 13)
        Me.Label03_R2cclose.TabIndex = 0
        Me.Label03_R2cclose.Text = "Contact close:"
        '
        'Label04_R2copen
        '
        Me.Label04_R2copen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label04_R2copen.AutoSize = True
        Me.Label04_R2copen.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label04_R2copen.Location = New System.Drawing.Point(3, 41)
        Me.Label04_R2copen.Name = "Label04_R2copen"
        Me.Label04_R2copen.Size = New System.Drawing.Size(80, 13)
        Me.Label04_R2copen.TabIndex = 1
        Me.Label04_R2copen.Text = "Contact open:"
        '
        'Label05_R3cclose
        '
        Me.Label05_R3cclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label05_R3cclose.AutoSize = True
        Me.Label05_R3cclose.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label05_R3cclose.Location = New System.Drawing.Point(3, 0)
        Me.Label05_R3cclose.Name = "Label05_R3cclose"
        Me.Label05_R3cclose.Size = New System.Drawing.Size(79, 13)
        Me.Label05_R3cclose.TabIndex = 0
        Me.Label05_R3cclose.Text = "Contact close:"
        '
        'Label06_R3copen
        '
        Me.Label06_R3copen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label06_R3copen.AutoSize = True
        Me.Label06_R3copen.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label06_R3copen.Location = New System.Drawing.Point(3, 41)
        Me.Label06_R3copen.Name = "Label06_R3copen"
        Me.Label06_R3copen.Size = New System.Drawing.Size(80, 13)
        Me.Label06_R3copen.TabIndex = 1
        Me.Label06_R3copen.Text = "Contact open:"
        '
        'Label07_R4cclose
        '
        Me.Label07_R4cclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label07_R4cclose.AutoSize = True
        Me.Label07_R4cclose.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label07_R4cclose.Location = New System.Drawing.Point(3, 0)
        Me.Label07_R4cclose.Name = "Label07_R4cclose"
        Me.Label07_R4cclose.Size = New System.Drawing.Size(79, 13)
        Me.Label07_R4cclose.TabIndex = 0
        Me.Label07_R4cclose.Text = "Contact close:"
        '
        'Label08_R4copen
        '
        Me.Label08_R4copen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label08_R4copen.AutoSize = True
        Me.Label08_R4copen.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label08_R4copen.Location = New System.Drawing.Point(3, 41)
        Me.Label08_R4copen.Name = "Label08_R4copen"
        Me.Label08_R4copen.Size = New System.Drawing.Size(80, 13)
        Me.Label08_R4copen.TabIndex = 1
        Me.Label08_R4copen.Text = "Contact open:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(500, 108)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "RELAY1"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.Label01_R1cclose, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox01_R1close, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label02_R1copen, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox02_R1open, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10_R1open, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label09_R1closed, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(6, 18)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(491, 87)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 115)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(500, 108)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "RELAY1"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.Label03_R2cclose, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label04_R2copen, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label11_R2closed, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label12_R2open, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.TextBox04_R2open, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.TextBox03_R2close, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(6, 18)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(491, 87)
        Me.TableLayoutPanel4.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(0, 230)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(500, 108)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "RELAY1"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.Label05_R3cclose, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label06_R3copen, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox06_R3open, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox05_R3close, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14_R3open, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13_R3closed, 1, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 18)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(491, 87)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(0, 345)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.GroupBox4.Size = New System.Drawing.Size(500, 108)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "RELAY1"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.Controls.Add(Me.Label16_R4open, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.TextBox08_R4open, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label15_R4closed, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label07_R4cclose, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TextBox07_R4close, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label08_R4copen, 0, 2)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(6, 18)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 4
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(491, 87)
        Me.TableLayoutPanel5.TabIndex = 3
        '
        'Outputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Outputs"
        Me.Size = New System.Drawing.Size(507, 458)
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Label02_R1copen As System.Windows.Forms.Label
    Private WithEvents Label01_R1cclose As System.Windows.Forms.Label
    Private WithEvents TextBox01_R1close As System.Windows.Forms.TextBox
    Private WithEvents TextBox02_R1open As System.Windows.Forms.TextBox
    Private WithEvents Label09_R1closed As System.Windows.Forms.Label
    Private WithEvents Label10_R1open As System.Windows.Forms.Label
    Private WithEvents Label03_R2cclose As System.Windows.Forms.Label
    Private WithEvents Label04_R2copen As System.Windows.Forms.Label
    Private WithEvents Label11_R2closed As System.Windows.Forms.Label
    Private WithEvents Label12_R2open As System.Windows.Forms.Label
    Private WithEvents TextBox03_R2close As System.Windows.Forms.TextBox
    Private WithEvents TextBox04_R2open As System.Windows.Forms.TextBox
    Private WithEvents Label05_R3cclose As System.Windows.Forms.Label
    Private WithEvents Label06_R3copen As System.Windows.Forms.Label
    Private WithEvents Label13_R3closed As System.Windows.Forms.Label
    Private WithEvents Label14_R3open As System.Windows.Forms.Label
    Private WithEvents TextBox05_R3close As System.Windows.Forms.TextBox
    Private WithEvents TextBox06_R3open As System.Windows.Forms.TextBox
    Private WithEvents Label07_R4cclose As System.Windows.Forms.Label
    Private WithEvents Label08_R4copen As System.Windows.Forms.Label
    Private WithEvents Label15_R4closed As System.Windows.Forms.Label
    Private WithEvents Label16_R4open As System.Windows.Forms.Label
    Private WithEvents TextBox07_R4close As System.Windows.Forms.TextBox
    Private WithEvents TextBox08_R4open As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Private WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel

End Class
