<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimeForm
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
        Me.timebox1 = New System.Windows.Forms.ComboBox()
        Me.timetext1 = New System.Windows.Forms.TextBox()
        Me.timelab1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timelab2 = New System.Windows.Forms.Label()
        Me.timetext2 = New System.Windows.Forms.TextBox()
        Me.Timebox2 = New System.Windows.Forms.ComboBox()
        Me.calbutt = New System.Windows.Forms.Button()
        Me.tradebutt = New System.Windows.Forms.PictureBox()
        Me.hinter = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'timebox1
        '
        Me.timebox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.timebox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timebox1.FormattingEnabled = True
        Me.timebox1.Items.AddRange(New Object() {"Second", "Minute", "Hour", "Day", "Week", "Month", "Year", "Decade", "Century", "Millennium"})
        Me.timebox1.Location = New System.Drawing.Point(32, 20)
        Me.timebox1.Name = "timebox1"
        Me.timebox1.Size = New System.Drawing.Size(158, 25)
        Me.timebox1.TabIndex = 0
        '
        'timetext1
        '
        Me.timetext1.BackColor = System.Drawing.Color.White
        Me.timetext1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timetext1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.timetext1.Location = New System.Drawing.Point(32, 51)
        Me.timetext1.Name = "timetext1"
        Me.timetext1.Size = New System.Drawing.Size(279, 25)
        Me.timetext1.TabIndex = 1
        Me.timetext1.Text = "0"
        '
        'timelab1
        '
        Me.timelab1.AutoSize = True
        Me.timelab1.BackColor = System.Drawing.Color.Transparent
        Me.timelab1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timelab1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.timelab1.Location = New System.Drawing.Point(281, 28)
        Me.timelab1.Name = "timelab1"
        Me.timelab1.Size = New System.Drawing.Size(27, 17)
        Me.timelab1.TabIndex = 2
        Me.timelab1.Text = "sec"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(163, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 21)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "To"
        '
        'Timelab2
        '
        Me.Timelab2.AutoSize = True
        Me.Timelab2.BackColor = System.Drawing.Color.Transparent
        Me.Timelab2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timelab2.ForeColor = System.Drawing.Color.ForestGreen
        Me.Timelab2.Location = New System.Drawing.Point(281, 163)
        Me.Timelab2.Name = "Timelab2"
        Me.Timelab2.Size = New System.Drawing.Size(29, 17)
        Me.Timelab2.TabIndex = 6
        Me.Timelab2.Text = "min"
        '
        'timetext2
        '
        Me.timetext2.BackColor = System.Drawing.Color.White
        Me.timetext2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timetext2.ForeColor = System.Drawing.Color.ForestGreen
        Me.timetext2.Location = New System.Drawing.Point(32, 186)
        Me.timetext2.Name = "timetext2"
        Me.timetext2.ReadOnly = True
        Me.timetext2.Size = New System.Drawing.Size(279, 25)
        Me.timetext2.TabIndex = 5
        '
        'Timebox2
        '
        Me.Timebox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Timebox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timebox2.FormattingEnabled = True
        Me.Timebox2.Items.AddRange(New Object() {"Second", "Minute", "Hour", "Day", "Week", "Month", "Year", "Decade", "Century", "Millennium"})
        Me.Timebox2.Location = New System.Drawing.Point(32, 155)
        Me.Timebox2.Name = "Timebox2"
        Me.Timebox2.Size = New System.Drawing.Size(158, 25)
        Me.Timebox2.TabIndex = 4
        '
        'calbutt
        '
        Me.calbutt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calbutt.Location = New System.Drawing.Point(32, 241)
        Me.calbutt.Name = "calbutt"
        Me.calbutt.Size = New System.Drawing.Size(279, 32)
        Me.calbutt.TabIndex = 11
        Me.calbutt.Text = "Convert"
        Me.calbutt.UseVisualStyleBackColor = True
        '
        'tradebutt
        '
        Me.tradebutt.BackColor = System.Drawing.Color.Transparent
        Me.tradebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tradebutt.Image = My.Resources.TradeIcon
        Me.tradebutt.Location = New System.Drawing.Point(279, 104)
        Me.tradebutt.Name = "tradebutt"
        Me.tradebutt.Size = New System.Drawing.Size(32, 32)
        Me.tradebutt.TabIndex = 12
        Me.tradebutt.TabStop = False
        Me.hinter.SetToolTip(Me.tradebutt, "Swap units")
        '
        'TimeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(340, 285)
        Me.Controls.Add(Me.tradebutt)
        Me.Controls.Add(Me.calbutt)
        Me.Controls.Add(Me.Timelab2)
        Me.Controls.Add(Me.timetext2)
        Me.Controls.Add(Me.Timebox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.timelab1)
        Me.Controls.Add(Me.timetext1)
        Me.Controls.Add(Me.timebox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TimeForm"
        Me.Text = "TimeForm"
        CType(Me.tradebutt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents timebox1 As System.Windows.Forms.ComboBox
    Friend WithEvents timetext1 As System.Windows.Forms.TextBox
    Friend WithEvents timelab1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timelab2 As System.Windows.Forms.Label
    Friend WithEvents timetext2 As System.Windows.Forms.TextBox
    Friend WithEvents Timebox2 As System.Windows.Forms.ComboBox
    Friend WithEvents calbutt As System.Windows.Forms.Button
    Friend WithEvents tradebutt As System.Windows.Forms.PictureBox
    Friend WithEvents hinter As System.Windows.Forms.ToolTip
End Class
