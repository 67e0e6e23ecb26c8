<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataForm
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
        Me.datlab2 = New System.Windows.Forms.Label()
        Me.dattext2 = New System.Windows.Forms.TextBox()
        Me.datbox2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.datlab1 = New System.Windows.Forms.Label()
        Me.dattext1 = New System.Windows.Forms.TextBox()
        Me.datbox1 = New System.Windows.Forms.ComboBox()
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
        Me.tradebutt.TabIndex = 47
        Me.tradebutt.TabStop = False
        Me.hinter.SetToolTip(Me.tradebutt, "Swap units")
        '
        'calbutt
        '
        Me.calbutt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calbutt.Location = New System.Drawing.Point(31, 241)
        Me.calbutt.Name = "calbutt"
        Me.calbutt.Size = New System.Drawing.Size(280, 32)
        Me.calbutt.TabIndex = 46
        Me.calbutt.Text = "Convert"
        Me.calbutt.UseVisualStyleBackColor = True
        '
        'datlab2
        '
        Me.datlab2.AutoSize = True
        Me.datlab2.BackColor = System.Drawing.Color.Transparent
        Me.datlab2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datlab2.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.datlab2.Location = New System.Drawing.Point(283, 163)
        Me.datlab2.Name = "datlab2"
        Me.datlab2.Size = New System.Drawing.Size(27, 17)
        Me.datlab2.TabIndex = 45
        Me.datlab2.Text = "MB"
        '
        'dattext2
        '
        Me.dattext2.BackColor = System.Drawing.Color.White
        Me.dattext2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dattext2.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.dattext2.Location = New System.Drawing.Point(32, 186)
        Me.dattext2.Name = "dattext2"
        Me.dattext2.ReadOnly = True
        Me.dattext2.Size = New System.Drawing.Size(279, 25)
        Me.dattext2.TabIndex = 44
        '
        'datbox2
        '
        Me.datbox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.datbox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datbox2.FormattingEnabled = True
        Me.datbox2.Items.AddRange(New Object() {"Exabyte", "Petabyte", "Terabyte", "Gigabyte", "Megabyte", "Kilobyte", "Byte", "Bit", "Kilobit", "Megabit", "Gigabit", "Terabit", "Petabit", "Exabit"})
        Me.datbox2.Location = New System.Drawing.Point(32, 155)
        Me.datbox2.Name = "datbox2"
        Me.datbox2.Size = New System.Drawing.Size(158, 25)
        Me.datbox2.TabIndex = 43
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(163, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 21)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "To"
        '
        'datlab1
        '
        Me.datlab1.AutoSize = True
        Me.datlab1.BackColor = System.Drawing.Color.Transparent
        Me.datlab1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datlab1.ForeColor = System.Drawing.Color.SlateGray
        Me.datlab1.Location = New System.Drawing.Point(283, 28)
        Me.datlab1.Name = "datlab1"
        Me.datlab1.Size = New System.Drawing.Size(24, 17)
        Me.datlab1.TabIndex = 41
        Me.datlab1.Text = "GB"
        '
        'dattext1
        '
        Me.dattext1.BackColor = System.Drawing.Color.White
        Me.dattext1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dattext1.ForeColor = System.Drawing.Color.SlateGray
        Me.dattext1.Location = New System.Drawing.Point(32, 51)
        Me.dattext1.Name = "dattext1"
        Me.dattext1.Size = New System.Drawing.Size(279, 25)
        Me.dattext1.TabIndex = 40
        Me.dattext1.Text = "0"
        '
        'datbox1
        '
        Me.datbox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.datbox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datbox1.FormattingEnabled = True
        Me.datbox1.Items.AddRange(New Object() {"Exabyte", "Petabyte", "Terabyte", "Gigabyte", "Megabyte", "Kilobyte", "Byte", "Bit", "Kilobit", "Megabit", "Gigabit", "Terabit", "Petabit", "Exabit"})
        Me.datbox1.Location = New System.Drawing.Point(32, 20)
        Me.datbox1.Name = "datbox1"
        Me.datbox1.Size = New System.Drawing.Size(158, 25)
        Me.datbox1.TabIndex = 39
        '
        'DataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(340, 285)
        Me.Controls.Add(Me.tradebutt)
        Me.Controls.Add(Me.calbutt)
        Me.Controls.Add(Me.datlab2)
        Me.Controls.Add(Me.dattext2)
        Me.Controls.Add(Me.datbox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.datlab1)
        Me.Controls.Add(Me.dattext1)
        Me.Controls.Add(Me.datbox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DataForm"
        Me.Text = "DataForm"
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tradebutt As System.Windows.Forms.PictureBox
    Friend WithEvents calbutt As System.Windows.Forms.Button
    Friend WithEvents datlab2 As System.Windows.Forms.Label
    Friend WithEvents dattext2 As System.Windows.Forms.TextBox
    Friend WithEvents datbox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents datlab1 As System.Windows.Forms.Label
    Friend WithEvents dattext1 As System.Windows.Forms.TextBox
    Friend WithEvents datbox1 As System.Windows.Forms.ComboBox
    Friend WithEvents hinter As System.Windows.Forms.ToolTip
End Class
