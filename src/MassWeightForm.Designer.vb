<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MassWeightForm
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
        Me.masslab2 = New System.Windows.Forms.Label()
        Me.masstext2 = New System.Windows.Forms.TextBox()
        Me.massbox2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.masslab1 = New System.Windows.Forms.Label()
        Me.masstext1 = New System.Windows.Forms.TextBox()
        Me.massbox1 = New System.Windows.Forms.ComboBox()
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
        Me.calbutt.Size = New System.Drawing.Size(279, 32)
        Me.calbutt.TabIndex = 19
        Me.calbutt.Text = "Convert"
        Me.calbutt.UseVisualStyleBackColor = True
        '
        'masslab2
        '
        Me.masslab2.AutoSize = True
        Me.masslab2.BackColor = System.Drawing.Color.Transparent
        Me.masslab2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.masslab2.ForeColor = System.Drawing.Color.Purple
        Me.masslab2.Location = New System.Drawing.Point(277, 163)
        Me.masslab2.Name = "masslab2"
        Me.masslab2.Size = New System.Drawing.Size(25, 17)
        Me.masslab2.TabIndex = 18
        Me.masslab2.Text = "qrt"
        '
        'masstext2
        '
        Me.masstext2.BackColor = System.Drawing.Color.White
        Me.masstext2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.masstext2.ForeColor = System.Drawing.Color.Purple
        Me.masstext2.Location = New System.Drawing.Point(32, 186)
        Me.masstext2.Name = "masstext2"
        Me.masstext2.ReadOnly = True
        Me.masstext2.Size = New System.Drawing.Size(279, 25)
        Me.masstext2.TabIndex = 17
        '
        'massbox2
        '
        Me.massbox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.massbox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.massbox2.FormattingEnabled = True
        Me.massbox2.Items.AddRange(New Object() {"Atomic mass unit", "Milligram", "Gram", "Kilogram", "Dram", "Grain", "Newton", "Ounce", "Penny", "Pound", "Quarter", "Stone", "Tonne", "Carat", "Cental", "Hundredweight", "ÊÅÖ§", "ºÒ·", "ªÑè§", "ËÒº"})
        Me.massbox2.Location = New System.Drawing.Point(32, 155)
        Me.massbox2.Name = "massbox2"
        Me.massbox2.Size = New System.Drawing.Size(158, 25)
        Me.massbox2.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(163, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 21)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "To"
        '
        'masslab1
        '
        Me.masslab1.AutoSize = True
        Me.masslab1.BackColor = System.Drawing.Color.Transparent
        Me.masslab1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.masslab1.ForeColor = System.Drawing.Color.Crimson
        Me.masslab1.Location = New System.Drawing.Point(277, 28)
        Me.masslab1.Name = "masslab1"
        Me.masslab1.Size = New System.Drawing.Size(12, 17)
        Me.masslab1.TabIndex = 14
        Me.masslab1.Text = "t"
        '
        'masstext1
        '
        Me.masstext1.BackColor = System.Drawing.Color.White
        Me.masstext1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.masstext1.ForeColor = System.Drawing.Color.Crimson
        Me.masstext1.Location = New System.Drawing.Point(32, 51)
        Me.masstext1.Name = "masstext1"
        Me.masstext1.Size = New System.Drawing.Size(279, 25)
        Me.masstext1.TabIndex = 13
        Me.masstext1.Text = "0"
        '
        'massbox1
        '
        Me.massbox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.massbox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.massbox1.FormattingEnabled = True
        Me.massbox1.Items.AddRange(New Object() {"Atomic mass unit", "Milligram", "Gram", "Kilogram", "Dram", "Grain", "Newton", "Ounce", "Penny", "Pound", "Quarter", "Stone", "Tonne", "Carat", "Cental", "Hundredweight", "ÊÅÖ§", "ºÒ·", "ªÑè§", "ËÒº"})
        Me.massbox1.Location = New System.Drawing.Point(32, 20)
        Me.massbox1.Name = "massbox1"
        Me.massbox1.Size = New System.Drawing.Size(158, 25)
        Me.massbox1.TabIndex = 12
        '
        'tradebutt
        '
        Me.tradebutt.BackColor = System.Drawing.Color.Transparent
        Me.tradebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tradebutt.Image = My.Resources.Resources.TradeIcon
        Me.tradebutt.Location = New System.Drawing.Point(279, 104)
        Me.tradebutt.Name = "tradebutt"
        Me.tradebutt.Size = New System.Drawing.Size(32, 32)
        Me.tradebutt.TabIndex = 20
        Me.tradebutt.TabStop = False
        Me.hinter.SetToolTip(Me.tradebutt, "Swap units")
        '
        'MassWeightForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(340, 285)
        Me.Controls.Add(Me.tradebutt)
        Me.Controls.Add(Me.calbutt)
        Me.Controls.Add(Me.masslab2)
        Me.Controls.Add(Me.masstext2)
        Me.Controls.Add(Me.massbox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.masslab1)
        Me.Controls.Add(Me.masstext1)
        Me.Controls.Add(Me.massbox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MassWeightForm"
        Me.Text = "MassWeightForm"
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents calbutt As System.Windows.Forms.Button
    Friend WithEvents masslab2 As System.Windows.Forms.Label
    Friend WithEvents masstext2 As System.Windows.Forms.TextBox
    Friend WithEvents massbox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents masslab1 As System.Windows.Forms.Label
    Friend WithEvents masstext1 As System.Windows.Forms.TextBox
    Friend WithEvents massbox1 As System.Windows.Forms.ComboBox
    Friend WithEvents tradebutt As System.Windows.Forms.PictureBox
    Friend WithEvents hinter As System.Windows.Forms.ToolTip
End Class
