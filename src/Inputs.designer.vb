<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inputs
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
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DigitalInput1 = New DigitalInput()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DigitalInput2 = New DigitalInput()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.DigitalInput3 = New DigitalInput()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.DigitalInput4 = New DigitalInput()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.DigitalInput5 = New DigitalInput()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.DigitalInput6 = New DigitalInput()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.DigitalInput7 = New DigitalInput()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.DigitalInput8 = New DigitalInput()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl3.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl3
        '
        Me.XtraTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl3.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl3.Size = New System.Drawing.Size(662, 490)
        Me.XtraTabControl3.TabIndex = 5
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage8})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.DigitalInput1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage1.Size = New System.Drawing.Size(656, 462)
        Me.XtraTabPage1.Text = "Input1"
        '
        'DigitalInput1
        '
        Me.DigitalInput1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DigitalInput1.LinkEnabled = True
        Me.DigitalInput1.Location = New System.Drawing.Point(6, 6)
        Me.DigitalInput1.MaximumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput1.MinimumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput1.Name = "DigitalInput1"
        Me.DigitalInput1.Size = New System.Drawing.Size(611, 415)
        Me.DigitalInput1.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.DigitalInput2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage2.Size = New System.Drawing.Size(656, 462)
        Me.XtraTabPage2.Text = "Input2"
        '
        'DigitalInput2
        '
        Me.DigitalInput2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DigitalInput2.LinkEnabled = True
        Me.DigitalInput2.Location = New System.Drawing.Point(6, 6)
        Me.DigitalInput2.MaximumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput2.MinimumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput2.Name = "DigitalInput2"
        Me.DigitalInput2.Size = New System.Drawing.Size(611, 415)
        Me.DigitalInput2.TabIndex = 0
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.DigitalInput3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage3.Size = New System.Drawing.Size(656, 462)
        Me.XtraTabPage3.Text = "Input3"
        '
        'DigitalInput3
        '
        Me.DigitalInput3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DigitalInput3.LinkEnabled = True
        Me.DigitalInput3.Location = New System.Drawing.Point(6, 6)
        Me.DigitalInput3.MaximumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput3.MinimumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput3.Name = "DigitalInput3"
        Me.DigitalInput3.Size = New System.Drawing.Size(611, 415)
        Me.DigitalInput3.TabIndex = 0
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.DigitalInput4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage4.Size = New System.Drawing.Size(656, 462)
        Me.XtraTabPage4.Text = "Input4"
        '
        'DigitalInput4
        '
        Me.DigitalInput4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DigitalInput4.LinkEnabled = True
        Me.DigitalInput4.Location = New System.Drawing.Point(6, 6)
        Me.DigitalInput4.MaximumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput4.MinimumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput4.Name = "DigitalInput4"
        Me.DigitalInput4.Size = New System.Drawing.Size(611, 415)
        Me.DigitalInput4.TabIndex = 0
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.DigitalInput5)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage5.Size = New System.Drawing.Size(656, 462)
        Me.XtraTabPage5.Text = "Input5"
        '
        'DigitalInput5
        '
        Me.DigitalInput5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DigitalInput5.LinkEnabled = False
        Me.DigitalInput5.Location = New System.Drawing.Point(6, 6)
        Me.DigitalInput5.MaximumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput5.MinimumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput5.Name = "DigitalInput5"
        Me.DigitalInput5.Size = New System.Drawing.Size(611, 415)
        Me.DigitalInput5.TabIndex = 0
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.DigitalInput6)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage6.Size = New System.Drawing.Size(656, 462)
        Me.XtraTabPage6.Text = "Input6"
        '
        'DigitalInput6
        '
        Me.DigitalInput6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DigitalInput6.LinkEnabled = False
        Me.DigitalInput6.Location = New System.Drawing.Point(6, 6)
        Me.DigitalInput6.MaximumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput6.MinimumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput6.Name = "DigitalInput6"
        Me.DigitalInput6.Size = New System.Drawing.Size(611, 415)
        Me.DigitalInput6.TabIndex = 0
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.DigitalInput7)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage7.Size = New System.Drawing.Size(656, 462)
        Me.XtraTabPage7.Text = "Input7"
        '
        'DigitalInput7
        '
        Me.DigitalInput7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DigitalInput7.LinkEnabled = False
        Me.DigitalInput7.Location = New System.Drawing.Point(6, 6)
        Me.DigitalInput7.MaximumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput7.MinimumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput7.Name = "DigitalInput7"
        Me.DigitalInput7.Size = New System.Drawing.Size(611, 415)
        Me.DigitalInput7.TabIndex = 0
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.DigitalInput8)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Padding = New System.Windows.Forms.Padding(6)
        Me.XtraTabPage8.Size = New System.Drawing.Size(656, 462)
        Me.XtraTabPage8.Text = "Input8"
        '
        'DigitalInput8
        '
        Me.DigitalInput8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DigitalInput8.LinkEnabled = False
        Me.DigitalInput8.Location = New System.Drawing.Point(6, 6)
        Me.DigitalInput8.MaximumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput8.MinimumSize = New System.Drawing.Size(611, 415)
        Me.DigitalInput8.Name = "DigitalInput8"
        Me.DigitalInput8.Size = New System.Drawing.Size(611, 415)
        Me.DigitalInput8.TabIndex = 0
        '
        'Inputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.XtraTabControl3)
        Me.DoubleBuffered = True
        Me.Name = "Inputs"
        Me.Size = New System.Drawing.Size(662, 490)
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl3.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        Me.XtraTabPage8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XtraTabControl3 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DigitalInput1 As DigitalInput
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DigitalInput2 As DigitalInput
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DigitalInput3 As DigitalInput
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DigitalInput4 As DigitalInput
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DigitalInput5 As DigitalInput
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DigitalInput6 As DigitalInput
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DigitalInput7 As DigitalInput
    Friend WithEvents XtraTabPage8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DigitalInput8 As DigitalInput

End Class
