<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class periodic_sms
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
        Me.Datalogger1 = New TALLENIA.Datalogger()
        Me.Matrix1 = New TALLENIA.matrix()
        Me.SuspendLayout()
        '
        'Datalogger1
        '
        Me.Datalogger1.Location = New System.Drawing.Point(0, 0)
        Me.Datalogger1.Name = "Datalogger1"
        Me.Datalogger1.Size = New System.Drawing.Size(470, 115)
        Me.Datalogger1.TabIndex = 0
        '
        'Matrix1
        '
        Me.Matrix1.Location = New System.Drawing.Point(13, 120)
        Me.Matrix1.Name = "Matrix1"
        Me.Matrix1.Size = New System.Drawing.Size(181, 93)
        Me.Matrix1.TabIndex = 1
        '
        'periodic_sms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.Matrix1)
        Me.Controls.Add(Me.Datalogger1)
        Me.Name = "periodic_sms"
        Me.Size = New System.Drawing.Size(473, 216)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Datalogger1 As TALLENIA.Datalogger
    Friend WithEvents Matrix1 As TALLENIA.matrix

End Class
