<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Credit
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
        Me.contactbutt = New System.Windows.Forms.Button()
        Me.checkupdatebutt = New System.Windows.Forms.Button()
        Me.updatecheck = New System.Windows.Forms.CheckBox()
        Me.run_startupcheck = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'contactbutt
        '
        Me.contactbutt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contactbutt.Location = New System.Drawing.Point(12, 237)
        Me.contactbutt.Name = "contactbutt"
        Me.contactbutt.Size = New System.Drawing.Size(313, 36)
        Me.contactbutt.TabIndex = 18
        Me.contactbutt.Text = "Abouts and Contact Info"
        Me.contactbutt.UseVisualStyleBackColor = True
        '
        'checkupdatebutt
        '
        Me.checkupdatebutt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkupdatebutt.Location = New System.Drawing.Point(12, 190)
        Me.checkupdatebutt.Name = "checkupdatebutt"
        Me.checkupdatebutt.Size = New System.Drawing.Size(313, 36)
        Me.checkupdatebutt.TabIndex = 17
        Me.checkupdatebutt.Text = "Check for updates"
        Me.checkupdatebutt.UseVisualStyleBackColor = True
        '
        'updatecheck
        '
        Me.updatecheck.AutoSize = True
        Me.updatecheck.Checked = True
        Me.updatecheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.updatecheck.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updatecheck.Location = New System.Drawing.Point(15, 65)
        Me.updatecheck.Name = "updatecheck"
        Me.updatecheck.Size = New System.Drawing.Size(212, 21)
        Me.updatecheck.TabIndex = 16
        Me.updatecheck.Text = "Automatically check for updates"
        Me.updatecheck.UseVisualStyleBackColor = True
        '
        'run_startupcheck
        '
        Me.run_startupcheck.AutoSize = True
        Me.run_startupcheck.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.run_startupcheck.Location = New System.Drawing.Point(15, 30)
        Me.run_startupcheck.Name = "run_startupcheck"
        Me.run_startupcheck.Size = New System.Drawing.Size(167, 21)
        Me.run_startupcheck.TabIndex = 15
        Me.run_startupcheck.Text = "Run at Windows Startup"
        Me.run_startupcheck.UseVisualStyleBackColor = True
        '
        'Credit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(340, 285)
        Me.Controls.Add(Me.contactbutt)
        Me.Controls.Add(Me.checkupdatebutt)
        Me.Controls.Add(Me.updatecheck)
        Me.Controls.Add(Me.run_startupcheck)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Credit"
        Me.Text = "Credit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents contactbutt As System.Windows.Forms.Button
    Friend WithEvents checkupdatebutt As System.Windows.Forms.Button
    Friend WithEvents updatecheck As System.Windows.Forms.CheckBox
    Friend WithEvents run_startupcheck As System.Windows.Forms.CheckBox
End Class
