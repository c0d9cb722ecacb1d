<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SerialControlForm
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.closeRun = New System.Windows.Forms.Button()
        Me.openRun = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(34, 171)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 61
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'closeRun
        '
        Me.closeRun.ForeColor = System.Drawing.Color.Black
        Me.closeRun.Location = New System.Drawing.Point(164, 200)
        Me.closeRun.Name = "closeRun"
        Me.closeRun.Size = New System.Drawing.Size(75, 23)
        Me.closeRun.TabIndex = 60
        Me.closeRun.Text = "Close Run"
        Me.closeRun.UseVisualStyleBackColor = True
        '
        'openRun
        '
        Me.openRun.ForeColor = System.Drawing.Color.Black
        Me.openRun.Location = New System.Drawing.Point(34, 200)
        Me.openRun.Name = "openRun"
        Me.openRun.Size = New System.Drawing.Size(105, 23)
        Me.openRun.TabIndex = 59
        Me.openRun.Text = "Open new Run"
        Me.openRun.UseVisualStyleBackColor = True
        '
        'SerialControlForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.closeRun)
        Me.Controls.Add(Me.openRun)
        Me.Name = "SerialControlForm"
        Me.Text = "Serial Controller"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents closeRun As System.Windows.Forms.Button
    Friend WithEvents openRun As System.Windows.Forms.Button
End Class
