<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog15
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Flash1 = New AxShockwaveFlashObjects.AxShockwaveFlash()
        CType(Me.Flash1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Flash1
        '
        Me.Flash1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Flash1.Enabled = True
        Me.Flash1.Location = New System.Drawing.Point(0, 0)
        Me.Flash1.Name = "Flash1"
        Me.Flash1.Size = New System.Drawing.Size(640, 480)
        Me.Flash1.TabIndex = 0
        '
        'Dialog15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.Flash1)
        Me.Name = "Dialog15"
        Me.Text = "SINJID: SHADOW OF THE WARRIOR"
        CType(Me.Flash1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Flash1 As AxShockwaveFlashObjects.AxShockwaveFlash
End Class
