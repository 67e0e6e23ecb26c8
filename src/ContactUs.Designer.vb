<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContactUs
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
        Me.namelab = New System.Windows.Forms.Label()
        Me.versionlab = New System.Windows.Forms.Label()
        Me.weblab = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'namelab
        '
        Me.namelab.AutoSize = True
        Me.namelab.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.namelab.Location = New System.Drawing.Point(20, 20)
        Me.namelab.Name = "namelab"
        Me.namelab.Size = New System.Drawing.Size(208, 21)
        Me.namelab.TabIndex = 0
        Me.namelab.Text = "Measurements, by LorriTec"
        '
        'versionlab
        '
        Me.versionlab.AutoSize = True
        Me.versionlab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versionlab.Location = New System.Drawing.Point(21, 52)
        Me.versionlab.Name = "versionlab"
        Me.versionlab.Size = New System.Drawing.Size(51, 17)
        Me.versionlab.TabIndex = 1
        Me.versionlab.Text = "Version"
        '
        'weblab
        '
        Me.weblab.AutoSize = True
        Me.weblab.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weblab.ForeColor = System.Drawing.Color.SlateBlue
        Me.weblab.Location = New System.Drawing.Point(21, 80)
        Me.weblab.Name = "weblab"
        Me.weblab.Size = New System.Drawing.Size(285, 17)
        Me.weblab.TabIndex = 2
        Me.weblab.Text = "http://www.blog.example/p/measurements.html"
        '
        'ContactUs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(340, 120)
        Me.Controls.Add(Me.weblab)
        Me.Controls.Add(Me.versionlab)
        Me.Controls.Add(Me.namelab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ContactUs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Abouts and Contact Info"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents namelab As System.Windows.Forms.Label
    Friend WithEvents versionlab As System.Windows.Forms.Label
    Friend WithEvents weblab As System.Windows.Forms.Label
End Class
