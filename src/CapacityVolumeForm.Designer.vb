<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CapacityVolumeForm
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
        Me.calbutt = New System.Windows.Forms.Button()
        Me.vollab2 = New System.Windows.Forms.Label()
        Me.voltext2 = New System.Windows.Forms.TextBox()
        Me.volbox2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.vollab1 = New System.Windows.Forms.Label()
        Me.voltext1 = New System.Windows.Forms.TextBox()
        Me.volbox1 = New System.Windows.Forms.ComboBox()
        Me.tradebutt = New System.Windows.Forms.PictureBox()
        Me.hinter = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'calbutt
        '
        Me.calbutt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calbutt.Location = New System.Drawing.Point(32, 241)
        Me.calbutt.Name = "calbutt"
        Me.calbutt.Size = New System.Drawing.Size(280, 32)
        Me.calbutt.TabIndex = 35
        Me.calbutt.Text = "Convert"
        Me.calbutt.UseVisualStyleBackColor = True
        '
        'vollab2
        '
        Me.vollab2.AutoSize = True
        Me.vollab2.BackColor = System.Drawing.Color.Transparent
        Me.vollab2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vollab2.ForeColor = System.Drawing.Color.Chocolate
        Me.vollab2.Location = New System.Drawing.Point(277, 163)
        Me.vollab2.Name = "vollab2"
        Me.vollab2.Size = New System.Drawing.Size(35, 17)
        Me.vollab2.TabIndex = 34
        Me.vollab2.Text = "mm³"
        '
        'voltext2
        '
        Me.voltext2.BackColor = System.Drawing.Color.White
        Me.voltext2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voltext2.ForeColor = System.Drawing.Color.Chocolate
        Me.voltext2.Location = New System.Drawing.Point(32, 186)
        Me.voltext2.Name = "voltext2"
        Me.voltext2.ReadOnly = True
        Me.voltext2.Size = New System.Drawing.Size(279, 25)
        Me.voltext2.TabIndex = 33
        '
        'volbox2
        '
        Me.volbox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.volbox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.volbox2.FormattingEnabled = True
        Me.volbox2.Items.AddRange(New Object() {"Cubic Millimetre", "Cubic Centimetre", "Cubic Metre", "Millilitre", "Litre", "Bushel", "Gallon", "Quart", "Barrel (Petroleum)", "Cup", "Tablespoon", "Teaspoon", "ทะนาน", "ถัง", "ปั้น", "เกวียน"})
        Me.volbox2.Location = New System.Drawing.Point(32, 155)
        Me.volbox2.Name = "volbox2"
        Me.volbox2.Size = New System.Drawing.Size(158, 25)
        Me.volbox2.TabIndex = 32
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(163, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 21)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "To"
        '
        'vollab1
        '
        Me.vollab1.AutoSize = True
        Me.vollab1.BackColor = System.Drawing.Color.Transparent
        Me.vollab1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vollab1.ForeColor = System.Drawing.Color.SeaGreen
        Me.vollab1.Location = New System.Drawing.Point(277, 28)
        Me.vollab1.Name = "vollab1"
        Me.vollab1.Size = New System.Drawing.Size(35, 17)
        Me.vollab1.TabIndex = 30
        Me.vollab1.Text = "mm³"
        '
        'voltext1
        '
        Me.voltext1.BackColor = System.Drawing.Color.White
        Me.voltext1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voltext1.ForeColor = System.Drawing.Color.SeaGreen
        Me.voltext1.Location = New System.Drawing.Point(32, 51)
        Me.voltext1.Name = "voltext1"
        Me.voltext1.Size = New System.Drawing.Size(279, 25)
        Me.voltext1.TabIndex = 29
        Me.voltext1.Text = "0"
        '
        'volbox1
        '
        Me.volbox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.volbox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.volbox1.FormattingEnabled = True
        Me.volbox1.Items.AddRange(New Object() {"Cubic Millimetre", "Cubic Centimetre", "Cubic Metre", "Millilitre", "Litre", "Bushel", "Gallon", "Quart", "Barrel (Petroleum)", "Cup", "Tablespoon", "Teaspoon", "ทะนาน", "ถัง", "ปั้น", "เกวียน"})
        Me.volbox1.Location = New System.Drawing.Point(32, 20)
        Me.volbox1.Name = "volbox1"
        Me.volbox1.Size = New System.Drawing.Size(158, 25)
        Me.volbox1.TabIndex = 28
        '
        'tradebutt
        '
        Me.tradebutt.BackColor = System.Drawing.Color.Transparent
        Me.tradebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tradebutt.Image = My.Resources.TradeIcon
        Me.tradebutt.Location = New System.Drawing.Point(279, 104)
        Me.tradebutt.Name = "tradebutt"
        Me.tradebutt.Size = New System.Drawing.Size(32, 32)
        Me.tradebutt.TabIndex = 48
        Me.tradebutt.TabStop = False
        Me.hinter.SetToolTip(Me.tradebutt, "Swap units")
        '
        'CapacityVolumeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(340, 285)
        Me.Controls.Add(Me.tradebutt)
        Me.Controls.Add(Me.calbutt)
        Me.Controls.Add(Me.vollab2)
        Me.Controls.Add(Me.voltext2)
        Me.Controls.Add(Me.volbox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.vollab1)
        Me.Controls.Add(Me.voltext1)
        Me.Controls.Add(Me.volbox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CapacityVolumeForm"
        Me.Text = "CapacityVolumeForm"
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents calbutt As System.Windows.Forms.Button
    Friend WithEvents vollab2 As System.Windows.Forms.Label
    Friend WithEvents voltext2 As System.Windows.Forms.TextBox
    Friend WithEvents volbox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents vollab1 As System.Windows.Forms.Label
    Friend WithEvents voltext1 As System.Windows.Forms.TextBox
    Friend WithEvents volbox1 As System.Windows.Forms.ComboBox
    Friend WithEvents tradebutt As System.Windows.Forms.PictureBox
    Friend WithEvents hinter As System.Windows.Forms.ToolTip
End Class
