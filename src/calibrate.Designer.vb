<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calibrate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(calibrate))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmdInc1 = New System.Windows.Forms.Button()
        Me.cmdDec1 = New System.Windows.Forms.Button()
        Me.cmdInc2 = New System.Windows.Forms.Button()
        Me.cmdDec2 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft YaHei UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1.Location = New System.Drawing.Point(23, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(570, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Short All 16 Channels before continuing with this Calibration"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(627, 137)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(215, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(190, 50)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Calibrate Offset"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdDec1)
        Me.GroupBox2.Controls.Add(Me.cmdInc1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 172)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 108)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Calibrate Current Source Ch 1-8"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdDec2)
        Me.GroupBox3.Controls.Add(Me.cmdInc2)
        Me.GroupBox3.Location = New System.Drawing.Point(356, 172)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(283, 108)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Calibrate Current Source Ch 9-16"
        '
        'cmdInc1
        '
        Me.cmdInc1.Font = New System.Drawing.Font("Microsoft YaHei UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInc1.Location = New System.Drawing.Point(52, 29)
        Me.cmdInc1.Name = "cmdInc1"
        Me.cmdInc1.Size = New System.Drawing.Size(61, 54)
        Me.cmdInc1.TabIndex = 0
        Me.cmdInc1.Text = "+"
        Me.cmdInc1.UseVisualStyleBackColor = True
        '
        'cmdDec1
        '
        Me.cmdDec1.Font = New System.Drawing.Font("Microsoft YaHei UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDec1.Location = New System.Drawing.Point(161, 29)
        Me.cmdDec1.Name = "cmdDec1"
        Me.cmdDec1.Size = New System.Drawing.Size(58, 53)
        Me.cmdDec1.TabIndex = 1
        Me.cmdDec1.Text = "-"
        Me.cmdDec1.UseVisualStyleBackColor = True
        '
        'cmdInc2
        '
        Me.cmdInc2.Font = New System.Drawing.Font("Microsoft YaHei UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInc2.Location = New System.Drawing.Point(53, 29)
        Me.cmdInc2.Name = "cmdInc2"
        Me.cmdInc2.Size = New System.Drawing.Size(61, 54)
        Me.cmdInc2.TabIndex = 1
        Me.cmdInc2.Text = "+"
        Me.cmdInc2.UseVisualStyleBackColor = True
        '
        'cmdDec2
        '
        Me.cmdDec2.Font = New System.Drawing.Font("Microsoft YaHei UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDec2.Location = New System.Drawing.Point(162, 29)
        Me.cmdDec2.Name = "cmdDec2"
        Me.cmdDec2.Size = New System.Drawing.Size(58, 53)
        Me.cmdDec2.TabIndex = 2
        Me.cmdDec2.Text = "-"
        Me.cmdDec2.UseVisualStyleBackColor = True
        '
        'calibrate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 292)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "calibrate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calibrate"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDec1 As System.Windows.Forms.Button
    Friend WithEvents cmdInc1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDec2 As System.Windows.Forms.Button
    Friend WithEvents cmdInc2 As System.Windows.Forms.Button
End Class
