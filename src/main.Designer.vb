<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.cm = New System.IO.Ports.SerialPort(Me.components)
        Me.cmdCalibrate = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdCalibrate
        '
        Me.cmdCalibrate.Location = New System.Drawing.Point(12, 12)
        Me.cmdCalibrate.Name = "cmdCalibrate"
        Me.cmdCalibrate.Size = New System.Drawing.Size(120, 40)
        Me.cmdCalibrate.TabIndex = 0
        Me.cmdCalibrate.Text = "Calibrate"
        Me.cmdCalibrate.UseVisualStyleBackColor = True
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 64)
        Me.Controls.Add(Me.cmdCalibrate)
        Me.Name = "main"
        Me.Text = "ThermiDAQ"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cm As System.IO.Ports.SerialPort
    Friend WithEvents cmdCalibrate As System.Windows.Forms.Button
End Class
