<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AreaForm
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
        Me.arealab2 = New System.Windows.Forms.Label()
        Me.areatext2 = New System.Windows.Forms.TextBox()
        Me.areabox2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.arealab1 = New System.Windows.Forms.Label()
        Me.areatext1 = New System.Windows.Forms.TextBox()
        Me.areabox1 = New System.Windows.Forms.ComboBox()
        Me.hinter = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tradebutt
        '
        Me.tradebutt.BackColor = System.Drawing.Color.Transparent
        Me.tradebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tradebutt.Image = Global.LorriTec.My.Resources.Resources.TradeIcon
        Me.tradebutt.Location = New System.Drawing.Point(279, 104)
        Me.tradebutt.Name = "tradebutt"
        Me.tradebutt.Size = New System.Drawing.Size(32, 32)
        Me.tradebutt.TabIndex = 56
        Me.tradebutt.TabStop = False
        Me.hinter.SetToolTip(Me.tradebutt, "Swap units")
        '
        'calbutt
        '
        Me.calbutt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calbutt.Location = New System.Drawing.Point(32, 241)
        Me.calbutt.Name = "calbutt"
        Me.calbutt.Size = New System.Drawing.Size(279, 32)
        Me.calbutt.TabIndex = 55
        Me.calbutt.Text = "Convert"
        Me.calbutt.UseVisualStyleBackColor = True
        '
        'arealab2
        '
        Me.arealab2.AutoSize = True
        Me.arealab2.BackColor = System.Drawing.Color.Transparent
        Me.arealab2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.arealab2.ForeColor = System.Drawing.Color.SlateBlue
        Me.arealab2.Location = New System.Drawing.Point(283, 163)
        Me.arealab2.Name = "arealab2"
        Me.arealab2.Size = New System.Drawing.Size(30, 17)
        Me.arealab2.TabIndex = 54
        Me.arealab2.Text = "km²"
        '
        'areatext2
        '
        Me.areatext2.BackColor = System.Drawing.Color.White
        Me.areatext2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.areatext2.ForeColor = System.Drawing.Color.SlateBlue
        Me.areatext2.Location = New System.Drawing.Point(32, 186)
        Me.areatext2.Name = "areatext2"
        Me.areatext2.ReadOnly = True
        Me.areatext2.Size = New System.Drawing.Size(279, 25)
        Me.areatext2.TabIndex = 53
        '
        'areabox2
        '
        Me.areabox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.areabox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.areabox2.FormattingEnabled = True
        Me.areabox2.Items.AddRange(New Object() {"Acre", "Are", "Barn", "Hectare", "Square Foot", "Square Inch", "Square Yard", "Square Millimetre", "Square Centimetre", "Square Metre", "Square Kilometre", "Square Mile", "Township", "ตารางวา", "งาน", "ไร่"})
        Me.areabox2.Location = New System.Drawing.Point(32, 155)
        Me.areabox2.Name = "areabox2"
        Me.areabox2.Size = New System.Drawing.Size(158, 25)
        Me.areabox2.TabIndex = 52
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(163, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 21)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "To"
        '
        'arealab1
        '
        Me.arealab1.AutoSize = True
        Me.arealab1.BackColor = System.Drawing.Color.Transparent
        Me.arealab1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.arealab1.ForeColor = System.Drawing.Color.Firebrick
        Me.arealab1.Location = New System.Drawing.Point(283, 28)
        Me.arealab1.Name = "arealab1"
        Me.arealab1.Size = New System.Drawing.Size(21, 17)
        Me.arealab1.TabIndex = 50
        Me.arealab1.Text = "ac"
        '
        'areatext1
        '
        Me.areatext1.BackColor = System.Drawing.Color.White
        Me.areatext1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.areatext1.ForeColor = System.Drawing.Color.Firebrick
        Me.areatext1.Location = New System.Drawing.Point(32, 51)
        Me.areatext1.Name = "areatext1"
        Me.areatext1.Size = New System.Drawing.Size(279, 25)
        Me.areatext1.TabIndex = 49
        Me.areatext1.Text = "0"
        '
        'areabox1
        '
        Me.areabox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.areabox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.areabox1.FormattingEnabled = True
        Me.areabox1.Items.AddRange(New Object() {"Acre", "Are", "Barn", "Hectare", "Square Foot", "Square Inch", "Square Yard", "Square Millimetre", "Square Centimetre", "Square Metre", "Square Kilometre", "Square Mile", "Township", "ตารางวา", "งาน", "ไร่"})
        Me.areabox1.Location = New System.Drawing.Point(32, 20)
        Me.areabox1.Name = "areabox1"
        Me.areabox1.Size = New System.Drawing.Size(158, 25)
        Me.areabox1.TabIndex = 48
        '
        'AreaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(340, 285)
        Me.Controls.Add(Me.tradebutt)
        Me.Controls.Add(Me.calbutt)
        Me.Controls.Add(Me.arealab2)
        Me.Controls.Add(Me.areatext2)
        Me.Controls.Add(Me.areabox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.arealab1)
        Me.Controls.Add(Me.areatext1)
        Me.Controls.Add(Me.areabox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AreaForm"
        Me.Text = "AreaForm"
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tradebutt As System.Windows.Forms.PictureBox
    Friend WithEvents calbutt As System.Windows.Forms.Button
    Friend WithEvents arealab2 As System.Windows.Forms.Label
    Friend WithEvents areatext2 As System.Windows.Forms.TextBox
    Friend WithEvents areabox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents arealab1 As System.Windows.Forms.Label
    Friend WithEvents areatext1 As System.Windows.Forms.TextBox
    Friend WithEvents areabox1 As System.Windows.Forms.ComboBox
    Friend WithEvents hinter As System.Windows.Forms.ToolTip
End Class
