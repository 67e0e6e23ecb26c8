<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calculator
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
        Me.buttroot = New System.Windows.Forms.Button()
        Me.buttsq = New System.Windows.Forms.Button()
        Me.buttclear = New System.Windows.Forms.Button()
        Me.buttdivide = New System.Windows.Forms.Button()
        Me.buttmultiply = New System.Windows.Forms.Button()
        Me.buttminus = New System.Windows.Forms.Button()
        Me.buttplus = New System.Windows.Forms.Button()
        Me.buttequal = New System.Windows.Forms.Button()
        Me.but00 = New System.Windows.Forms.Button()
        Me.buttdot = New System.Windows.Forms.Button()
        Me.butt0 = New System.Windows.Forms.Button()
        Me.butt3 = New System.Windows.Forms.Button()
        Me.butt2 = New System.Windows.Forms.Button()
        Me.butt1 = New System.Windows.Forms.Button()
        Me.butt4 = New System.Windows.Forms.Button()
        Me.butt5 = New System.Windows.Forms.Button()
        Me.butt6 = New System.Windows.Forms.Button()
        Me.butt9 = New System.Windows.Forms.Button()
        Me.butt8 = New System.Windows.Forms.Button()
        Me.butt7 = New System.Windows.Forms.Button()
        Me.screen = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'buttroot
        '
        Me.buttroot.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.buttroot.Location = New System.Drawing.Point(260, 100)
        Me.buttroot.Name = "buttroot"
        Me.buttroot.Size = New System.Drawing.Size(50, 38)
        Me.buttroot.TabIndex = 85
        Me.buttroot.Text = "√"
        Me.buttroot.UseVisualStyleBackColor = True
        '
        'buttsq
        '
        Me.buttsq.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.buttsq.Location = New System.Drawing.Point(260, 56)
        Me.buttsq.Name = "buttsq"
        Me.buttsq.Size = New System.Drawing.Size(50, 38)
        Me.buttsq.TabIndex = 84
        Me.buttsq.Text = "^"
        Me.buttsq.UseVisualStyleBackColor = True
        '
        'buttclear
        '
        Me.buttclear.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.buttclear.Location = New System.Drawing.Point(204, 188)
        Me.buttclear.Name = "buttclear"
        Me.buttclear.Size = New System.Drawing.Size(106, 38)
        Me.buttclear.TabIndex = 83
        Me.buttclear.Text = "Clear"
        Me.buttclear.UseVisualStyleBackColor = True
        '
        'buttdivide
        '
        Me.buttdivide.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.buttdivide.Location = New System.Drawing.Point(204, 56)
        Me.buttdivide.Name = "buttdivide"
        Me.buttdivide.Size = New System.Drawing.Size(50, 38)
        Me.buttdivide.TabIndex = 82
        Me.buttdivide.Text = "/"
        Me.buttdivide.UseVisualStyleBackColor = True
        '
        'buttmultiply
        '
        Me.buttmultiply.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.buttmultiply.Location = New System.Drawing.Point(204, 100)
        Me.buttmultiply.Name = "buttmultiply"
        Me.buttmultiply.Size = New System.Drawing.Size(50, 38)
        Me.buttmultiply.TabIndex = 81
        Me.buttmultiply.Text = "x"
        Me.buttmultiply.UseVisualStyleBackColor = True
        '
        'buttminus
        '
        Me.buttminus.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.buttminus.Location = New System.Drawing.Point(204, 144)
        Me.buttminus.Name = "buttminus"
        Me.buttminus.Size = New System.Drawing.Size(50, 38)
        Me.buttminus.TabIndex = 80
        Me.buttminus.Text = "-"
        Me.buttminus.UseVisualStyleBackColor = True
        '
        'buttplus
        '
        Me.buttplus.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.buttplus.Location = New System.Drawing.Point(260, 144)
        Me.buttplus.Name = "buttplus"
        Me.buttplus.Size = New System.Drawing.Size(50, 38)
        Me.buttplus.TabIndex = 79
        Me.buttplus.Text = "+"
        Me.buttplus.UseVisualStyleBackColor = True
        '
        'buttequal
        '
        Me.buttequal.Font = New System.Drawing.Font("Tahoma", 20.25!)
        Me.buttequal.Location = New System.Drawing.Point(36, 232)
        Me.buttequal.Name = "buttequal"
        Me.buttequal.Size = New System.Drawing.Size(274, 42)
        Me.buttequal.TabIndex = 78
        Me.buttequal.Text = "="
        Me.buttequal.UseVisualStyleBackColor = True
        '
        'but00
        '
        Me.but00.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.but00.Location = New System.Drawing.Point(92, 188)
        Me.but00.Name = "but00"
        Me.but00.Size = New System.Drawing.Size(50, 38)
        Me.but00.TabIndex = 77
        Me.but00.Text = "00"
        Me.but00.UseVisualStyleBackColor = True
        '
        'buttdot
        '
        Me.buttdot.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.buttdot.Location = New System.Drawing.Point(148, 188)
        Me.buttdot.Name = "buttdot"
        Me.buttdot.Size = New System.Drawing.Size(50, 38)
        Me.buttdot.TabIndex = 76
        Me.buttdot.Text = "."
        Me.buttdot.UseVisualStyleBackColor = True
        '
        'butt0
        '
        Me.butt0.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.butt0.Location = New System.Drawing.Point(36, 188)
        Me.butt0.Name = "butt0"
        Me.butt0.Size = New System.Drawing.Size(50, 38)
        Me.butt0.TabIndex = 75
        Me.butt0.Text = "0"
        Me.butt0.UseVisualStyleBackColor = True
        '
        'butt3
        '
        Me.butt3.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.butt3.Location = New System.Drawing.Point(148, 144)
        Me.butt3.Name = "butt3"
        Me.butt3.Size = New System.Drawing.Size(50, 38)
        Me.butt3.TabIndex = 74
        Me.butt3.Text = "3"
        Me.butt3.UseVisualStyleBackColor = True
        '
        'butt2
        '
        Me.butt2.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.butt2.Location = New System.Drawing.Point(92, 144)
        Me.butt2.Name = "butt2"
        Me.butt2.Size = New System.Drawing.Size(50, 38)
        Me.butt2.TabIndex = 73
        Me.butt2.Text = "2"
        Me.butt2.UseVisualStyleBackColor = True
        '
        'butt1
        '
        Me.butt1.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.butt1.Location = New System.Drawing.Point(36, 144)
        Me.butt1.Name = "butt1"
        Me.butt1.Size = New System.Drawing.Size(50, 38)
        Me.butt1.TabIndex = 72
        Me.butt1.Text = "1"
        Me.butt1.UseVisualStyleBackColor = True
        '
        'butt4
        '
        Me.butt4.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.butt4.Location = New System.Drawing.Point(148, 100)
        Me.butt4.Name = "butt4"
        Me.butt4.Size = New System.Drawing.Size(50, 38)
        Me.butt4.TabIndex = 71
        Me.butt4.Text = "4"
        Me.butt4.UseVisualStyleBackColor = True
        '
        'butt5
        '
        Me.butt5.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.butt5.Location = New System.Drawing.Point(92, 100)
        Me.butt5.Name = "butt5"
        Me.butt5.Size = New System.Drawing.Size(50, 38)
        Me.butt5.TabIndex = 70
        Me.butt5.Text = "5"
        Me.butt5.UseVisualStyleBackColor = True
        '
        'butt6
        '
        Me.butt6.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.butt6.Location = New System.Drawing.Point(36, 100)
        Me.butt6.Name = "butt6"
        Me.butt6.Size = New System.Drawing.Size(50, 38)
        Me.butt6.TabIndex = 69
        Me.butt6.Text = "6"
        Me.butt6.UseVisualStyleBackColor = True
        '
        'butt9
        '
        Me.butt9.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.butt9.Location = New System.Drawing.Point(148, 56)
        Me.butt9.Name = "butt9"
        Me.butt9.Size = New System.Drawing.Size(50, 38)
        Me.butt9.TabIndex = 68
        Me.butt9.Text = "9"
        Me.butt9.UseVisualStyleBackColor = True
        '
        'butt8
        '
        Me.butt8.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.butt8.Location = New System.Drawing.Point(92, 56)
        Me.butt8.Name = "butt8"
        Me.butt8.Size = New System.Drawing.Size(50, 38)
        Me.butt8.TabIndex = 67
        Me.butt8.Text = "8"
        Me.butt8.UseVisualStyleBackColor = True
        '
        'butt7
        '
        Me.butt7.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.butt7.Location = New System.Drawing.Point(36, 56)
        Me.butt7.Name = "butt7"
        Me.butt7.Size = New System.Drawing.Size(50, 38)
        Me.butt7.TabIndex = 66
        Me.butt7.Text = "7"
        Me.butt7.UseVisualStyleBackColor = True
        '
        'screen
        '
        Me.screen.BackColor = System.Drawing.Color.White
        Me.screen.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.screen.Location = New System.Drawing.Point(36, 14)
        Me.screen.Multiline = True
        Me.screen.Name = "screen"
        Me.screen.ReadOnly = True
        Me.screen.Size = New System.Drawing.Size(274, 36)
        Me.screen.TabIndex = 65
        Me.screen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Calculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(340, 285)
        Me.Controls.Add(Me.buttroot)
        Me.Controls.Add(Me.buttsq)
        Me.Controls.Add(Me.buttclear)
        Me.Controls.Add(Me.buttdivide)
        Me.Controls.Add(Me.buttmultiply)
        Me.Controls.Add(Me.buttminus)
        Me.Controls.Add(Me.buttplus)
        Me.Controls.Add(Me.buttequal)
        Me.Controls.Add(Me.but00)
        Me.Controls.Add(Me.buttdot)
        Me.Controls.Add(Me.butt0)
        Me.Controls.Add(Me.butt3)
        Me.Controls.Add(Me.butt2)
        Me.Controls.Add(Me.butt1)
        Me.Controls.Add(Me.butt4)
        Me.Controls.Add(Me.butt5)
        Me.Controls.Add(Me.butt6)
        Me.Controls.Add(Me.butt9)
        Me.Controls.Add(Me.butt8)
        Me.Controls.Add(Me.butt7)
        Me.Controls.Add(Me.screen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Calculator"
        Me.Text = "Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents buttroot As System.Windows.Forms.Button
    Friend WithEvents buttsq As System.Windows.Forms.Button
    Friend WithEvents buttclear As System.Windows.Forms.Button
    Friend WithEvents buttdivide As System.Windows.Forms.Button
    Friend WithEvents buttmultiply As System.Windows.Forms.Button
    Friend WithEvents buttminus As System.Windows.Forms.Button
    Friend WithEvents buttplus As System.Windows.Forms.Button
    Friend WithEvents buttequal As System.Windows.Forms.Button
    Friend WithEvents but00 As System.Windows.Forms.Button
    Friend WithEvents buttdot As System.Windows.Forms.Button
    Friend WithEvents butt0 As System.Windows.Forms.Button
    Friend WithEvents butt3 As System.Windows.Forms.Button
    Friend WithEvents butt2 As System.Windows.Forms.Button
    Friend WithEvents butt1 As System.Windows.Forms.Button
    Friend WithEvents butt4 As System.Windows.Forms.Button
    Friend WithEvents butt5 As System.Windows.Forms.Button
    Friend WithEvents butt6 As System.Windows.Forms.Button
    Friend WithEvents butt9 As System.Windows.Forms.Button
    Friend WithEvents butt8 As System.Windows.Forms.Button
    Friend WithEvents butt7 As System.Windows.Forms.Button
    Friend WithEvents screen As System.Windows.Forms.TextBox
End Class
