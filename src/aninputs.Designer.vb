<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aninputs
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.AnalogInput1 = New TALLENIA.UserControl1()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.AnalogInput2 = New TALLENIA.UserControl1()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(630, 450)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.AnalogInput1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(622, 424)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Analog input 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'AnalogInput1
        '
        Me.AnalogInput1.Location = New System.Drawing.Point(3, 3)
        Me.AnalogInput1.Name = "AnalogInput1"
        Me.AnalogInput1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.AnalogInput2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(622, 424)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Analog input 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'AnalogInput2
        '
        Me.AnalogInput2.Location = New System.Drawing.Point(3, 3)
        Me.AnalogInput2.Name = "AnalogInput2"
        Me.AnalogInput2.TabIndex = 0
        '
        'aninputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "aninputs"
        Me.Size = New System.Drawing.Size(630, 450)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents AnalogInput1 As TALLENIA.UserControl1
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents AnalogInput2 As TALLENIA.UserControl1

End Class
