<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.资料_直查1 = New MIVAFEN.资料_直查
        Me.SuspendLayout()
        '
        '资料_直查1
        '
        Me.资料_直查1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.资料_直查1.Location = New System.Drawing.Point(0, 0)
        Me.资料_直查1.Name = "资料_直查1"
        Me.资料_直查1.Size = New System.Drawing.Size(778, 535)
        Me.资料_直查1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(778, 535)
        Me.Controls.Add(Me.资料_直查1)
        Me.Name = "Form1"
        Me.Text = "MIVAFEN"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 资料_直查1 As MIVAFEN.资料_直查

End Class
