<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cam2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cam2))
        Me.PitOut = New AxAXISMEDIACONTROLLib.AxAxisMediaControl()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button4folder = New System.Windows.Forms.Button()
        Me.ButtonStopREC = New System.Windows.Forms.Button()
        Me.ButtonStartREC = New System.Windows.Forms.Button()
        Me.TimerREC2 = New System.Windows.Forms.Timer(Me.components)
        Me.LabelREC = New System.Windows.Forms.Label()
        CType(Me.PitOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PitOut
        '
        Me.PitOut.Enabled = True
        Me.PitOut.Location = New System.Drawing.Point(6, 65)
        Me.PitOut.Name = "PitOut"
        Me.PitOut.OcxState = CType(resources.GetObject("PitOut.OcxState"), System.Windows.Forms.AxHost.State)
        Me.PitOut.Size = New System.Drawing.Size(639, 389)
        Me.PitOut.TabIndex = 0
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.TAG_Teldelin_Pro_Timing_250x50_
        Me.PictureBox5.Location = New System.Drawing.Point(3, 6)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(250, 50)
        Me.PictureBox5.TabIndex = 18
        Me.PictureBox5.TabStop = False
        '
        'Button4folder
        '
        Me.Button4folder.AutoSize = True
        Me.Button4folder.BackColor = System.Drawing.Color.Transparent
        Me.Button4folder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4folder.FlatAppearance.BorderSize = 0
        Me.Button4folder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4folder.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button4folder.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button4folder.Image = My.Resources.Resources.Folder_icon30
        Me.Button4folder.Location = New System.Drawing.Point(6, 460)
        Me.Button4folder.Name = "Button4folder"
        Me.Button4folder.Size = New System.Drawing.Size(149, 38)
        Me.Button4folder.TabIndex = 33
        Me.Button4folder.Text = "Open Video folder"
        Me.Button4folder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4folder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button4folder.UseVisualStyleBackColor = False
        '
        'ButtonStopREC
        '
        Me.ButtonStopREC.ForeColor = System.Drawing.Color.Black
        Me.ButtonStopREC.Location = New System.Drawing.Point(393, 465)
        Me.ButtonStopREC.Name = "ButtonStopREC"
        Me.ButtonStopREC.Size = New System.Drawing.Size(75, 33)
        Me.ButtonStopREC.TabIndex = 32
        Me.ButtonStopREC.Text = "Stop"
        Me.ButtonStopREC.UseVisualStyleBackColor = True
        '
        'ButtonStartREC
        '
        Me.ButtonStartREC.ForeColor = System.Drawing.Color.Black
        Me.ButtonStartREC.Location = New System.Drawing.Point(161, 465)
        Me.ButtonStartREC.Name = "ButtonStartREC"
        Me.ButtonStartREC.Size = New System.Drawing.Size(106, 33)
        Me.ButtonStartREC.TabIndex = 31
        Me.ButtonStartREC.Text = "Start Recording"
        Me.ButtonStartREC.UseVisualStyleBackColor = True
        '
        'LabelREC
        '
        Me.LabelREC.AutoSize = True
        Me.LabelREC.BackColor = System.Drawing.Color.Transparent
        Me.LabelREC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelREC.ForeColor = System.Drawing.Color.Red
        Me.LabelREC.Location = New System.Drawing.Point(273, 475)
        Me.LabelREC.Name = "LabelREC"
        Me.LabelREC.Size = New System.Drawing.Size(0, 13)
        Me.LabelREC.TabIndex = 34
        '
        'Cam2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BACKGROUND_TAG_2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(653, 510)
        Me.Controls.Add(Me.LabelREC)
        Me.Controls.Add(Me.Button4folder)
        Me.Controls.Add(Me.ButtonStopREC)
        Me.Controls.Add(Me.ButtonStartREC)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PitOut)
        Me.Name = "Cam2"
        Me.Text = "IPCam Manager"
        CType(Me.PitOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PitOut As AxAXISMEDIACONTROLLib.AxAxisMediaControl
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4folder As System.Windows.Forms.Button
    Friend WithEvents ButtonStopREC As System.Windows.Forms.Button
    Friend WithEvents ButtonStartREC As System.Windows.Forms.Button
    Friend WithEvents TimerREC2 As System.Windows.Forms.Timer
    Friend WithEvents LabelREC As System.Windows.Forms.Label

End Class
