<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OpenHostsMonitor = New System.Windows.Forms.Button()
        Me.OpenDDM = New System.Windows.Forms.Button()
        Me.PriorityHostStatus = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'OpenHostsMonitor
        '
        Me.OpenHostsMonitor.Location = New System.Drawing.Point(12, 12)
        Me.OpenHostsMonitor.Name = "OpenHostsMonitor"
        Me.OpenHostsMonitor.Size = New System.Drawing.Size(120, 40)
        Me.OpenHostsMonitor.TabIndex = 0
        Me.OpenHostsMonitor.Text = "Hosts monitor"
        Me.OpenHostsMonitor.UseVisualStyleBackColor = True
        '
        'OpenDDM
        '
        Me.OpenDDM.Location = New System.Drawing.Point(138, 12)
        Me.OpenDDM.Name = "OpenDDM"
        Me.OpenDDM.Size = New System.Drawing.Size(120, 40)
        Me.OpenDDM.TabIndex = 1
        Me.OpenDDM.Text = "DDM SFP"
        Me.OpenDDM.UseVisualStyleBackColor = True
        '
        'PriorityHostStatus
        '
        Me.PriorityHostStatus.AutoSize = True
        Me.PriorityHostStatus.Location = New System.Drawing.Point(12, 64)
        Me.PriorityHostStatus.Name = "PriorityHostStatus"
        Me.PriorityHostStatus.TabIndex = 2
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 90)
        Me.Controls.Add(Me.OpenHostsMonitor)
        Me.Controls.Add(Me.OpenDDM)
        Me.Controls.Add(Me.PriorityHostStatus)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ValreVia"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OpenHostsMonitor As Button
    Friend WithEvents OpenDDM As Button
    Friend WithEvents PriorityHostStatus As Label
End Class
