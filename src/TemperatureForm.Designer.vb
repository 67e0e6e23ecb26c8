<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TemperatureForm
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
        Me.tradebutt = New System.Windows.Forms.PictureBox()
        Me.calbutt = New System.Windows.Forms.Button()
        Me.templab2 = New System.Windows.Forms.Label()
        Me.temptext2 = New System.Windows.Forms.TextBox()
        Me.tempbox2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.templab1 = New System.Windows.Forms.Label()
        Me.temptext1 = New System.Windows.Forms.TextBox()
        Me.tempbox1 = New System.Windows.Forms.ComboBox()
        Me.hinter = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tradebutt
        '
        Me.tradebutt.BackColor = System.Drawing.Color.Transparent
        Me.tradebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tradebutt.Image = My.Resources.Resources.TradeIcon
        Me.tradebutt.Location = New System.Drawing.Point(279, 104)
        Me.tradebutt.Name = "tradebutt"
        Me.tradebutt.Size = New System.Drawing.Size(32, 32)
        Me.tradebutt.TabIndex = 29
        Me.tradebutt.TabStop = False
        Me.hinter.SetToolTip(Me.tradebutt, "Swap units")
        '
        'calbutt
        '
        Me.calbutt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calbutt.Location = New System.Drawing.Point(32, 241)
        Me.calbutt.Name = "calbutt"
        Me.calbutt.Size = New System.Drawing.Size(279, 32)
        Me.calbutt.TabIndex = 28
        Me.calbutt.Text = "Convert"
        Me.calbutt.UseVisualStyleBackColor = True
        '
        'templab2
        '
        Me.templab2.AutoSize = True
        Me.templab2.BackColor = System.Drawing.Color.Transparent
        Me.templab2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.templab2.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.templab2.Location = New System.Drawing.Point(281, 163)
        Me.templab2.Name = "templab2"
        Me.templab2.Size = New System.Drawing.Size(19, 17)
        Me.templab2.TabIndex = 27
        Me.templab2.Text = "°F"
        '
        'temptext2
        '
        Me.temptext2.BackColor = System.Drawing.Color.White
        Me.temptext2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.temptext2.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.temptext2.Location = New System.Drawing.Point(32, 186)
        Me.temptext2.Name = "temptext2"
        Me.temptext2.ReadOnly = True
        Me.temptext2.Size = New System.Drawing.Size(279, 25)
        Me.temptext2.TabIndex = 26
        '
        'tempbox2
        '
        Me.tempbox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tempbox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempbox2.FormattingEnabled = True
        Me.tempbox2.Items.AddRange(New Object() {"Kelvin", "degree Celsius", "degree Fahrenheit", "degree Rankine", "degree Delisle", "degree Newton", "degree Réaumur", "degree Rømer"})
        Me.tempbox2.Location = New System.Drawing.Point(32, 155)
        Me.tempbox2.Name = "tempbox2"
        Me.tempbox2.Size = New System.Drawing.Size(158, 25)
        Me.tempbox2.TabIndex = 25
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(163, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 21)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "To"
        '
        'templab1
        '
        Me.templab1.AutoSize = True
        Me.templab1.BackColor = System.Drawing.Color.Transparent
        Me.templab1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.templab1.ForeColor = System.Drawing.Color.CadetBlue
        Me.templab1.Location = New System.Drawing.Point(281, 28)
        Me.templab1.Name = "templab1"
        Me.templab1.Size = New System.Drawing.Size(21, 17)
        Me.templab1.TabIndex = 23
        Me.templab1.Text = "°C"
        '
        'temptext1
        '
        Me.temptext1.BackColor = System.Drawing.Color.White
        Me.temptext1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.temptext1.ForeColor = System.Drawing.Color.CadetBlue
        Me.temptext1.Location = New System.Drawing.Point(32, 51)
        Me.temptext1.Name = "temptext1"
        Me.temptext1.Size = New System.Drawing.Size(279, 25)
        Me.temptext1.TabIndex = 22
        Me.temptext1.Text = "0"
        '
        'tempbox1
        '
        Me.tempbox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tempbox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempbox1.FormattingEnabled = True
        Me.tempbox1.Items.AddRange(New Object() {"Kelvin", "degree Celsius", "degree Fahrenheit", "degree Rankine", "degree Delisle", "degree Newton", "degree Réaumur", "degree Rømer"})
        Me.tempbox1.Location = New System.Drawing.Point(32, 20)
        Me.tempbox1.Name = "tempbox1"
        Me.tempbox1.Size = New System.Drawing.Size(158, 25)
        Me.tempbox1.TabIndex = 21
        '
        'TemperatureForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(340, 285)
        Me.Controls.Add(Me.tradebutt)
        Me.Controls.Add(Me.calbutt)
        Me.Controls.Add(Me.templab2)
        Me.Controls.Add(Me.temptext2)
        Me.Controls.Add(Me.tempbox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.templab1)
        Me.Controls.Add(Me.temptext1)
        Me.Controls.Add(Me.tempbox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TemperatureForm"
        Me.Text = "TemperatureForm"
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tradebutt As System.Windows.Forms.PictureBox
    Friend WithEvents calbutt As System.Windows.Forms.Button
    Friend WithEvents templab2 As System.Windows.Forms.Label
    Friend WithEvents temptext2 As System.Windows.Forms.TextBox
    Friend WithEvents tempbox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents templab1 As System.Windows.Forms.Label
    Friend WithEvents temptext1 As System.Windows.Forms.TextBox
    Friend WithEvents tempbox1 As System.Windows.Forms.ComboBox
    Friend WithEvents hinter As System.Windows.Forms.ToolTip
End Class
