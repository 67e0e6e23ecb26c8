<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DistanceLengthForm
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
        Me.lengthlab2 = New System.Windows.Forms.Label() 
        Me.lengthtext2 = New System.Windows.Forms.TextBox() 
        Me.lengthbox2 = New System.Windows.Forms.ComboBox() 
        Me.Label2 = New System.Windows.Forms.Label() 
        Me.lengthlab1 = New System.Windows.Forms.Label() 
        Me.lengthtext1 = New System.Windows.Forms.TextBox() 
        Me.lengthbox1 = New System.Windows.Forms.ComboBox() 
        Me.tradebutt = New System.Windows.Forms.PictureBox() 
        Me.hinter = New System.Windows.Forms.ToolTip(Me.components) 
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'calbutt
        '
        Me.calbutt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.calbutt.Location = New System.Drawing.Point(32, 241)
        Me.calbutt.Name = "calbutt"
        Me.calbutt.Size = New System.Drawing.Size(279, 32)
        Me.calbutt.TabIndex = 27
        Me.calbutt.Text = "Convert"
        Me.calbutt.UseVisualStyleBackColor = true
        '
        'lengthlab2
        '
        Me.lengthlab2.AutoSize = true
        Me.lengthlab2.BackColor = System.Drawing.Color.Transparent
        Me.lengthlab2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lengthlab2.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.lengthlab2.Location = New System.Drawing.Point(286, 163)
        Me.lengthlab2.Name = "lengthlab2"
        Me.lengthlab2.Size = New System.Drawing.Size(18, 17)
        Me.lengthlab2.TabIndex = 26
        Me.lengthlab2.Text = "in"
        '
        'lengthtext2
        '
        Me.lengthtext2.BackColor = System.Drawing.Color.White
        Me.lengthtext2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lengthtext2.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.lengthtext2.Location = New System.Drawing.Point(32, 186)
        Me.lengthtext2.Name = "lengthtext2"
        Me.lengthtext2.ReadOnly = true
        Me.lengthtext2.Size = New System.Drawing.Size(279, 25)
        Me.lengthtext2.TabIndex = 25
        '
        'lengthbox2
        '
        Me.lengthbox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lengthbox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lengthbox2.FormattingEnabled = true
        Me.lengthbox2.Items.AddRange(New Object() {"Fermi", "X Unit", "Micron", "Inch", "Feet", "Yard", "Millimetre", "Centimetre", "Metre", "Kilometre", "Fathom", "Mile", "Astronomical Unit", "Light Year", "Parsec", "คืบ", "ศอก", "วา", "เส้น", "โยชน์"})
        Me.lengthbox2.Location = New System.Drawing.Point(32, 155)
        Me.lengthbox2.Name = "lengthbox2"
        Me.lengthbox2.Size = New System.Drawing.Size(158, 25)
        Me.lengthbox2.TabIndex = 24
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(163, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 21)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "To"
        '
        'lengthlab1
        '
        Me.lengthlab1.AutoSize = true
        Me.lengthlab1.BackColor = System.Drawing.Color.Transparent
        Me.lengthlab1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lengthlab1.ForeColor = System.Drawing.Color.DarkOrchid
        Me.lengthlab1.Location = New System.Drawing.Point(286, 28)
        Me.lengthlab1.Name = "lengthlab1"
        Me.lengthlab1.Size = New System.Drawing.Size(19, 17)
        Me.lengthlab1.TabIndex = 22
        Me.lengthlab1.Text = "m"
        '
        'lengthtext1
        '
        Me.lengthtext1.BackColor = System.Drawing.Color.White
        Me.lengthtext1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lengthtext1.ForeColor = System.Drawing.Color.DarkOrchid
        Me.lengthtext1.Location = New System.Drawing.Point(32, 51)
        Me.lengthtext1.Name = "lengthtext1"
        Me.lengthtext1.Size = New System.Drawing.Size(279, 25)
        Me.lengthtext1.TabIndex = 21
        Me.lengthtext1.Text = "0"
        '
        'lengthbox1
        '
        Me.lengthbox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lengthbox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lengthbox1.FormattingEnabled = true
        Me.lengthbox1.Items.AddRange(New Object() {"Fermi", "X Unit", "Micron", "Inch", "Feet", "Yard", "Millimetre", "Centimetre", "Metre", "Kilometre", "Fathom", "Mile", "Astronomical Unit", "Light Year", "Parsec", "คืบ", "ศอก", "วา", "เส้น", "โยชน์"})
        Me.lengthbox1.Location = New System.Drawing.Point(32, 20)
        Me.lengthbox1.Name = "lengthbox1"
        Me.lengthbox1.Size = New System.Drawing.Size(158, 25)
        Me.lengthbox1.TabIndex = 20
        '
        'tradebutt
        '
        Me.tradebutt.BackColor = System.Drawing.Color.Transparent
        Me.tradebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tradebutt.Image = My.Resources.Resources.TradeIcon
        Me.tradebutt.Location = New System.Drawing.Point(279, 104)
        Me.tradebutt.Name = "tradebutt"
        Me.tradebutt.Size = New System.Drawing.Size(32, 32)
        Me.tradebutt.TabIndex = 28
        Me.tradebutt.TabStop = false
        Me.hinter.SetToolTip(Me.tradebutt, "Swap units")
        '
        'DistanceLengthForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(340, 285)
        Me.Controls.Add(Me.tradebutt)
        Me.Controls.Add(Me.calbutt)
        Me.Controls.Add(Me.lengthlab2)
        Me.Controls.Add(Me.lengthtext2)
        Me.Controls.Add(Me.lengthbox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lengthlab1)
        Me.Controls.Add(Me.lengthtext1)
        Me.Controls.Add(Me.lengthbox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DistanceLengthForm"
        Me.Text = "DistanceLengthForm"
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents calbutt As System.Windows.Forms.Button
    Friend WithEvents lengthlab2 As System.Windows.Forms.Label
    Friend WithEvents lengthtext2 As System.Windows.Forms.TextBox
    Friend WithEvents lengthbox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lengthlab1 As System.Windows.Forms.Label
    Friend WithEvents lengthtext1 As System.Windows.Forms.TextBox
    Friend WithEvents lengthbox1 As System.Windows.Forms.ComboBox
    Friend WithEvents tradebutt As System.Windows.Forms.PictureBox
    Friend WithEvents hinter As System.Windows.Forms.ToolTip
End Class
