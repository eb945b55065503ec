<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Datalogger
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6_ss = New System.Windows.Forms.Label()
        Me.seconds = New System.Windows.Forms.NumericUpDown()
        Me.Label5_mm = New System.Windows.Forms.Label()
        Me.minutes = New System.Windows.Forms.NumericUpDown()
        Me.Label4_hh = New System.Windows.Forms.Label()
        Me.hours = New System.Windows.Forms.NumericUpDown()
        Me.DaysBox = New System.Windows.Forms.NumericUpDown()
        Me.Label3_dd = New System.Windows.Forms.Label()
        Me.CheckBox1_enabled = New System.Windows.Forms.CheckBox()
        Me.Label2_sampling = New System.Windows.Forms.Label()
        Me.Label1_title = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.seconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Label6_ss, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.seconds, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5_mm, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.minutes, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4_hh, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.hours, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DaysBox, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3_dd, 1, 0)
        Me.TableLayoutPanel1.Enabled = False
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(13, 78)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(448, 26)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label6_ss
        '
        Me.Label6_ss.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label6_ss.AutoSize = True
        Me.Label6_ss.Location = New System.Drawing.Point(398, 6)
        Me.Label6_ss.Name = "Label6_ss"
        Me.Label6_ss.Size = New System.Drawing.Size(47, 13)
        Me.Label6_ss.TabIndex = 13
        Me.Label6_ss.Text = "seconds"
        '
        'seconds
        '
        Me.seconds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seconds.Location = New System.Drawing.Point(330, 3)
        Me.seconds.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.seconds.Name = "seconds"
        Me.seconds.Size = New System.Drawing.Size(62, 20)
        Me.seconds.TabIndex = 12
        Me.seconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.seconds.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Label5_mm
        '
        Me.Label5_mm.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5_mm.AutoSize = True
        Me.Label5_mm.Location = New System.Drawing.Point(281, 6)
        Me.Label5_mm.Name = "Label5_mm"
        Me.Label5_mm.Size = New System.Drawing.Size(43, 13)
        Me.Label5_mm.TabIndex = 11
        Me.Label5_mm.Text = "minutes"
        '
        'minutes
        '
        Me.minutes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.minutes.Location = New System.Drawing.Point(213, 3)
        Me.minutes.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.minutes.Name = "minutes"
        Me.minutes.Size = New System.Drawing.Size(62, 20)
        Me.minutes.TabIndex = 10
        Me.minutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.minutes.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Label4_hh
        '
        Me.Label4_hh.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4_hh.AutoSize = True
        Me.Label4_hh.Location = New System.Drawing.Point(174, 6)
        Me.Label4_hh.Name = "Label4_hh"
        Me.Label4_hh.Size = New System.Drawing.Size(33, 13)
        Me.Label4_hh.TabIndex = 9
        Me.Label4_hh.Text = "hours"
        '
        'hours
        '
        Me.hours.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hours.Location = New System.Drawing.Point(106, 3)
        Me.hours.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.hours.Name = "hours"
        Me.hours.Size = New System.Drawing.Size(62, 20)
        Me.hours.TabIndex = 8
        Me.hours.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hours.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'DaysBox
        '
        Me.DaysBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DaysBox.Location = New System.Drawing.Point(3, 3)
        Me.DaysBox.Maximum = New Decimal(New Integer() {364, 0, 0, 0})
        Me.DaysBox.Name = "days"
        Me.DaysBox.Size = New System.Drawing.Size(62, 20)
        Me.DaysBox.TabIndex = 6
        Me.DaysBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DaysBox.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Label3_dd
        '
        Me.Label3_dd.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3_dd.AutoSize = True
        Me.Label3_dd.Location = New System.Drawing.Point(71, 6)
        Me.Label3_dd.Name = "Label3_dd"
        Me.Label3_dd.Size = New System.Drawing.Size(29, 13)
        Me.Label3_dd.TabIndex = 7
        Me.Label3_dd.Text = "days"
        '
        'CheckBox1_enabled
        '
        Me.CheckBox1_enabled.AutoSize = True
        Me.CheckBox1_enabled.Location = New System.Drawing.Point(16, 26)
        Me.CheckBox1_enabled.Name = "CheckBox1_enabled"
        Me.CheckBox1_enabled.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox1_enabled.TabIndex = 5
        Me.CheckBox1_enabled.Text = "Enabled"
        Me.CheckBox1_enabled.UseVisualStyleBackColor = True
        '
        'Label2_sampling
        '
        Me.Label2_sampling.AutoSize = True
        Me.Label2_sampling.BackColor = System.Drawing.Color.Transparent
        Me.Label2_sampling.Enabled = False
        Me.Label2_sampling.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_sampling.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label2_sampling.Location = New System.Drawing.Point(10, 58)
        Me.Label2_sampling.Name = "Label2_sampling"
        Me.Label2_sampling.Size = New System.Drawing.Size(96, 13)
        Me.Label2_sampling.TabIndex = 96
        Me.Label2_sampling.Text = "SAMPLING TIME"
        '
        'Label1_title
        '
        Me.Label1_title.AutoSize = True
        Me.Label1_title.BackColor = System.Drawing.Color.Transparent
        Me.Label1_title.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label1_title.Location = New System.Drawing.Point(10, 6)
        Me.Label1_title.Name = "Label1_title"
        Me.Label1_title.Size = New System.Drawing.Size(129, 13)
        Me.Label1_title.TabIndex = 97
        Me.Label1_title.Text = "DATALOGGER STATUS"
        '
        'Datalogger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1_title)
        Me.Controls.Add(Me.Label2_sampling)
        Me.Controls.Add(Me.CheckBox1_enabled)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "Datalogger"
        Me.Size = New System.Drawing.Size(470, 115)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.seconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DaysBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6_ss As System.Windows.Forms.Label
    Friend WithEvents seconds As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5_mm As System.Windows.Forms.Label
    Friend WithEvents minutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4_hh As System.Windows.Forms.Label
    Friend WithEvents hours As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3_dd As System.Windows.Forms.Label
    Friend WithEvents CheckBox1_enabled As System.Windows.Forms.CheckBox
    Private WithEvents Label2_sampling As System.Windows.Forms.Label
    Private WithEvents Label1_title As System.Windows.Forms.Label

End Class
