<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.calcbutt = New System.Windows.Forms.Button()
        Me.areabutt = New System.Windows.Forms.Button()
        Me.volbutt = New System.Windows.Forms.Button()
        Me.databutt = New System.Windows.Forms.Button()
        Me.lengthbutt = New System.Windows.Forms.Button()
        Me.massbutt = New System.Windows.Forms.Button()
        Me.tempbutt = New System.Windows.Forms.Button()
        Me.timebutt = New System.Windows.Forms.Button()
        Me.creditbutt = New System.Windows.Forms.Button()
        Me.pagepanel = New System.Windows.Forms.Panel()
        Me.version = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'calcbutt
        '
        Me.calcbutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calcbutt.Location = New System.Drawing.Point(6, 6)
        Me.calcbutt.Name = "calcbutt"
        Me.calcbutt.Size = New System.Drawing.Size(120, 26)
        Me.calcbutt.TabIndex = 0
        Me.calcbutt.Text = "Calculator"
        Me.calcbutt.UseVisualStyleBackColor = True
        '
        'areabutt
        '
        Me.areabutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.areabutt.Location = New System.Drawing.Point(6, 36)
        Me.areabutt.Name = "areabutt"
        Me.areabutt.Size = New System.Drawing.Size(120, 26)
        Me.areabutt.TabIndex = 1
        Me.areabutt.Text = "Area"
        Me.areabutt.UseVisualStyleBackColor = True
        '
        'volbutt
        '
        Me.volbutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.volbutt.Location = New System.Drawing.Point(6, 66)
        Me.volbutt.Name = "volbutt"
        Me.volbutt.Size = New System.Drawing.Size(120, 26)
        Me.volbutt.TabIndex = 2
        Me.volbutt.Text = "Capacity / Volume"
        Me.volbutt.UseVisualStyleBackColor = True
        '
        'databutt
        '
        Me.databutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.databutt.Location = New System.Drawing.Point(6, 96)
        Me.databutt.Name = "databutt"
        Me.databutt.Size = New System.Drawing.Size(120, 26)
        Me.databutt.TabIndex = 3
        Me.databutt.Text = "Data"
        Me.databutt.UseVisualStyleBackColor = True
        '
        'lengthbutt
        '
        Me.lengthbutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lengthbutt.Location = New System.Drawing.Point(6, 126)
        Me.lengthbutt.Name = "lengthbutt"
        Me.lengthbutt.Size = New System.Drawing.Size(120, 26)
        Me.lengthbutt.TabIndex = 4
        Me.lengthbutt.Text = "Distance / Length"
        Me.lengthbutt.UseVisualStyleBackColor = True
        '
        'massbutt
        '
        Me.massbutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.massbutt.Location = New System.Drawing.Point(6, 156)
        Me.massbutt.Name = "massbutt"
        Me.massbutt.Size = New System.Drawing.Size(120, 26)
        Me.massbutt.TabIndex = 5
        Me.massbutt.Text = "Mass / Weight"
        Me.massbutt.UseVisualStyleBackColor = True
        '
        'tempbutt
        '
        Me.tempbutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempbutt.Location = New System.Drawing.Point(6, 186)
        Me.tempbutt.Name = "tempbutt"
        Me.tempbutt.Size = New System.Drawing.Size(120, 26)
        Me.tempbutt.TabIndex = 6
        Me.tempbutt.Text = "Temperature"
        Me.tempbutt.UseVisualStyleBackColor = True
        '
        'timebutt
        '
        Me.timebutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timebutt.Location = New System.Drawing.Point(6, 216)
        Me.timebutt.Name = "timebutt"
        Me.timebutt.Size = New System.Drawing.Size(120, 26)
        Me.timebutt.TabIndex = 7
        Me.timebutt.Text = "Time"
        Me.timebutt.UseVisualStyleBackColor = True
        '
        'creditbutt
        '
        Me.creditbutt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.creditbutt.Location = New System.Drawing.Point(6, 246)
        Me.creditbutt.Name = "creditbutt"
        Me.creditbutt.Size = New System.Drawing.Size(120, 26)
        Me.creditbutt.TabIndex = 8
        Me.creditbutt.Text = "Settings"
        Me.creditbutt.UseVisualStyleBackColor = True
        '
        'pagepanel
        '
        Me.pagepanel.Location = New System.Drawing.Point(132, 0)
        Me.pagepanel.Name = "pagepanel"
        Me.pagepanel.Size = New System.Drawing.Size(340, 285)
        Me.pagepanel.TabIndex = 9
        '
        'version
        '
        Me.version.AutoSize = True
        Me.version.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.version.ForeColor = System.Drawing.Color.DimGray
        Me.version.Location = New System.Drawing.Point(8, 288)
        Me.version.Name = "version"
        Me.version.Size = New System.Drawing.Size(0, 15)
        Me.version.TabIndex = 10
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(472, 308)
        Me.Controls.Add(Me.version)
        Me.Controls.Add(Me.pagepanel)
        Me.Controls.Add(Me.creditbutt)
        Me.Controls.Add(Me.timebutt)
        Me.Controls.Add(Me.tempbutt)
        Me.Controls.Add(Me.massbutt)
        Me.Controls.Add(Me.lengthbutt)
        Me.Controls.Add(Me.databutt)
        Me.Controls.Add(Me.volbutt)
        Me.Controls.Add(Me.areabutt)
        Me.Controls.Add(Me.calcbutt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Measurements"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents calcbutt As System.Windows.Forms.Button
    Friend WithEvents areabutt As System.Windows.Forms.Button
    Friend WithEvents volbutt As System.Windows.Forms.Button
    Friend WithEvents databutt As System.Windows.Forms.Button
    Friend WithEvents lengthbutt As System.Windows.Forms.Button
    Friend WithEvents massbutt As System.Windows.Forms.Button
    Friend WithEvents tempbutt As System.Windows.Forms.Button
    Friend WithEvents timebutt As System.Windows.Forms.Button
    Friend WithEvents creditbutt As System.Windows.Forms.Button
    Friend WithEvents pagepanel As System.Windows.Forms.Panel
    Friend WithEvents version As System.Windows.Forms.Label
End Class
