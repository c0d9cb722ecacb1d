<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCP540Eth
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCP540Eth))
        Me.openRunEth = New System.Windows.Forms.Button()
        Me.closeRunEth = New System.Windows.Forms.Button()
        Me.PictureBoxLOCK1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxLOCK2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxLOCK3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxLOCK4 = New System.Windows.Forms.PictureBox()
        Me.closeIn1 = New System.Windows.Forms.Button()
        Me.closeIn2 = New System.Windows.Forms.Button()
        Me.closeIn3 = New System.Windows.Forms.Button()
        Me.closeIn4 = New System.Windows.Forms.Button()
        Me.Manual1 = New System.Windows.Forms.Button()
        Me.Manual2 = New System.Windows.Forms.Button()
        Me.Manual3 = New System.Windows.Forms.Button()
        Me.Manual4 = New System.Windows.Forms.Button()
        Me.SetSplit14 = New System.Windows.Forms.RadioButton()
        Me.SetSplit58 = New System.Windows.Forms.RadioButton()
        Me.LabelPCTime = New System.Windows.Forms.Label()
        Me.TimerPCTime = New System.Windows.Forms.Timer(Me.components)
        Me.Labeli1 = New System.Windows.Forms.Label()
        Me.Labeli2 = New System.Windows.Forms.Label()
        Me.Labeli3 = New System.Windows.Forms.Label()
        Me.Labeli4 = New System.Windows.Forms.Label()
        CType(Me.PictureBoxLOCK1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLOCK2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLOCK3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLOCK4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'openRunEth
        '
        Me.openRunEth.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.openRunEth.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.openRunEth.ForeColor = System.Drawing.Color.Black
        Me.openRunEth.Location = New System.Drawing.Point(32, 409)
        Me.openRunEth.Name = "openRunEth"
        Me.openRunEth.Size = New System.Drawing.Size(94, 23)
        Me.openRunEth.TabIndex = 59
        Me.openRunEth.Text = "Open new Run"
        Me.openRunEth.UseVisualStyleBackColor = True
        '
        'closeRunEth
        '
        Me.closeRunEth.ForeColor = System.Drawing.Color.Black
        Me.closeRunEth.Location = New System.Drawing.Point(133, 409)
        Me.closeRunEth.Name = "closeRunEth"
        Me.closeRunEth.Size = New System.Drawing.Size(75, 23)
        Me.closeRunEth.TabIndex = 60
        Me.closeRunEth.Text = "Close Run"
        Me.closeRunEth.UseVisualStyleBackColor = True
        '
        'PictureBoxLOCK1
        '
        Me.PictureBoxLOCK1.BackColor = System.Drawing.Color.Red
        Me.PictureBoxLOCK1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxLOCK1.Location = New System.Drawing.Point(56, 254)
        Me.PictureBoxLOCK1.Name = "PictureBoxLOCK1"
        Me.PictureBoxLOCK1.Size = New System.Drawing.Size(30, 10)
        Me.PictureBoxLOCK1.TabIndex = 62
        Me.PictureBoxLOCK1.TabStop = False
        '
        'PictureBoxLOCK2
        '
        Me.PictureBoxLOCK2.BackColor = System.Drawing.Color.Red
        Me.PictureBoxLOCK2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxLOCK2.Location = New System.Drawing.Point(88, 254)
        Me.PictureBoxLOCK2.Name = "PictureBoxLOCK2"
        Me.PictureBoxLOCK2.Size = New System.Drawing.Size(30, 10)
        Me.PictureBoxLOCK2.TabIndex = 63
        Me.PictureBoxLOCK2.TabStop = False
        '
        'PictureBoxLOCK3
        '
        Me.PictureBoxLOCK3.BackColor = System.Drawing.Color.Red
        Me.PictureBoxLOCK3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxLOCK3.Location = New System.Drawing.Point(121, 254)
        Me.PictureBoxLOCK3.Name = "PictureBoxLOCK3"
        Me.PictureBoxLOCK3.Size = New System.Drawing.Size(30, 10)
        Me.PictureBoxLOCK3.TabIndex = 64
        Me.PictureBoxLOCK3.TabStop = False
        '
        'PictureBoxLOCK4
        '
        Me.PictureBoxLOCK4.BackColor = System.Drawing.Color.Red
        Me.PictureBoxLOCK4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBoxLOCK4.Location = New System.Drawing.Point(153, 254)
        Me.PictureBoxLOCK4.Name = "PictureBoxLOCK4"
        Me.PictureBoxLOCK4.Size = New System.Drawing.Size(30, 10)
        Me.PictureBoxLOCK4.TabIndex = 65
        Me.PictureBoxLOCK4.TabStop = False
        '
        'closeIn1
        '
        Me.closeIn1.BackColor = System.Drawing.Color.Transparent
        Me.closeIn1.BackgroundImage = My.Resources.Resources.button_red
        Me.closeIn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.closeIn1.FlatAppearance.BorderSize = 0
        Me.closeIn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeIn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeIn1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.closeIn1.Location = New System.Drawing.Point(45, 506)
        Me.closeIn1.Name = "closeIn1"
        Me.closeIn1.Size = New System.Drawing.Size(19, 19)
        Me.closeIn1.TabIndex = 66
        Me.closeIn1.Text = "1"
        Me.closeIn1.UseVisualStyleBackColor = False
        '
        'closeIn2
        '
        Me.closeIn2.BackColor = System.Drawing.Color.Transparent
        Me.closeIn2.BackgroundImage = My.Resources.Resources.button_red
        Me.closeIn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.closeIn2.FlatAppearance.BorderSize = 0
        Me.closeIn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeIn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeIn2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.closeIn2.Location = New System.Drawing.Point(89, 506)
        Me.closeIn2.Name = "closeIn2"
        Me.closeIn2.Size = New System.Drawing.Size(19, 19)
        Me.closeIn2.TabIndex = 70
        Me.closeIn2.Text = "2"
        Me.closeIn2.UseVisualStyleBackColor = False
        '
        'closeIn3
        '
        Me.closeIn3.BackColor = System.Drawing.Color.Transparent
        Me.closeIn3.BackgroundImage = My.Resources.Resources.button_red
        Me.closeIn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.closeIn3.FlatAppearance.BorderSize = 0
        Me.closeIn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeIn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeIn3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.closeIn3.Location = New System.Drawing.Point(134, 506)
        Me.closeIn3.Name = "closeIn3"
        Me.closeIn3.Size = New System.Drawing.Size(19, 19)
        Me.closeIn3.TabIndex = 71
        Me.closeIn3.Text = "3"
        Me.closeIn3.UseVisualStyleBackColor = False
        '
        'closeIn4
        '
        Me.closeIn4.BackColor = System.Drawing.Color.Transparent
        Me.closeIn4.BackgroundImage = My.Resources.Resources.button_red
        Me.closeIn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.closeIn4.FlatAppearance.BorderSize = 0
        Me.closeIn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeIn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeIn4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.closeIn4.Location = New System.Drawing.Point(175, 506)
        Me.closeIn4.Name = "closeIn4"
        Me.closeIn4.Size = New System.Drawing.Size(19, 19)
        Me.closeIn4.TabIndex = 72
        Me.closeIn4.Text = "4"
        Me.closeIn4.UseVisualStyleBackColor = False
        '
        'Manual1
        '
        Me.Manual1.BackColor = System.Drawing.Color.Transparent
        Me.Manual1.BackgroundImage = My.Resources.Resources.button_green
        Me.Manual1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Manual1.FlatAppearance.BorderSize = 0
        Me.Manual1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Manual1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manual1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Manual1.Location = New System.Drawing.Point(40, 463)
        Me.Manual1.Name = "Manual1"
        Me.Manual1.Size = New System.Drawing.Size(30, 30)
        Me.Manual1.TabIndex = 75
        Me.Manual1.Text = "M1"
        Me.Manual1.UseVisualStyleBackColor = False
        '
        'Manual2
        '
        Me.Manual2.BackColor = System.Drawing.Color.Transparent
        Me.Manual2.BackgroundImage = My.Resources.Resources.button_green
        Me.Manual2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Manual2.FlatAppearance.BorderSize = 0
        Me.Manual2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Manual2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manual2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Manual2.Location = New System.Drawing.Point(83, 463)
        Me.Manual2.Name = "Manual2"
        Me.Manual2.Size = New System.Drawing.Size(30, 30)
        Me.Manual2.TabIndex = 78
        Me.Manual2.Text = "M2"
        Me.Manual2.UseVisualStyleBackColor = False
        '
        'Manual3
        '
        Me.Manual3.BackColor = System.Drawing.Color.Transparent
        Me.Manual3.BackgroundImage = My.Resources.Resources.button_green
        Me.Manual3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Manual3.FlatAppearance.BorderSize = 0
        Me.Manual3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Manual3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manual3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Manual3.Location = New System.Drawing.Point(129, 463)
        Me.Manual3.Name = "Manual3"
        Me.Manual3.Size = New System.Drawing.Size(30, 30)
        Me.Manual3.TabIndex = 79
        Me.Manual3.Text = "M3"
        Me.Manual3.UseVisualStyleBackColor = False
        '
        'Manual4
        '
        Me.Manual4.BackColor = System.Drawing.Color.Transparent
        Me.Manual4.BackgroundImage = My.Resources.Resources.button_green
        Me.Manual4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Manual4.FlatAppearance.BorderSize = 0
        Me.Manual4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Manual4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manual4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Manual4.Location = New System.Drawing.Point(170, 463)
        Me.Manual4.Name = "Manual4"
        Me.Manual4.Size = New System.Drawing.Size(30, 30)
        Me.Manual4.TabIndex = 80
        Me.Manual4.Text = "M4"
        Me.Manual4.UseVisualStyleBackColor = False
        '
        'SetSplit14
        '
        Me.SetSplit14.Appearance = System.Windows.Forms.Appearance.Button
        Me.SetSplit14.AutoSize = True
        Me.SetSplit14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SetSplit14.Location = New System.Drawing.Point(32, 339)
        Me.SetSplit14.Name = "SetSplit14"
        Me.SetSplit14.Size = New System.Drawing.Size(55, 23)
        Me.SetSplit14.TabIndex = 83
        Me.SetSplit14.Text = "Split 1-4"
        Me.SetSplit14.UseVisualStyleBackColor = True
        '
        'SetSplit58
        '
        Me.SetSplit58.Appearance = System.Windows.Forms.Appearance.Button
        Me.SetSplit58.AutoSize = True
        Me.SetSplit58.Location = New System.Drawing.Point(151, 339)
        Me.SetSplit58.Name = "SetSplit58"
        Me.SetSplit58.Size = New System.Drawing.Size(55, 23)
        Me.SetSplit58.TabIndex = 84
        Me.SetSplit58.Text = "Split 5-8"
        Me.SetSplit58.UseVisualStyleBackColor = True
        '
        'LabelPCTime
        '
        Me.LabelPCTime.AutoSize = True
        Me.LabelPCTime.Location = New System.Drawing.Point(95, 273)
        Me.LabelPCTime.Name = "LabelPCTime"
        Me.LabelPCTime.Size = New System.Drawing.Size(49, 13)
        Me.LabelPCTime.TabIndex = 85
        Me.LabelPCTime.Text = "00:00:00"
        '
        'TimerPCTime
        '
        Me.TimerPCTime.Interval = 500
        '
        'Labeli1
        '
        Me.Labeli1.AutoSize = True
        Me.Labeli1.Location = New System.Drawing.Point(70, 79)
        Me.Labeli1.Name = "Labeli1"
        Me.Labeli1.Size = New System.Drawing.Size(13, 13)
        Me.Labeli1.TabIndex = 86
        Me.Labeli1.Text = "0"
        Me.Labeli1.Visible = False
        '
        'Labeli2
        '
        Me.Labeli2.AutoSize = True
        Me.Labeli2.Location = New System.Drawing.Point(70, 97)
        Me.Labeli2.Name = "Labeli2"
        Me.Labeli2.Size = New System.Drawing.Size(13, 13)
        Me.Labeli2.TabIndex = 87
        Me.Labeli2.Text = "0"
        Me.Labeli2.Visible = False
        '
        'Labeli3
        '
        Me.Labeli3.AutoSize = True
        Me.Labeli3.Location = New System.Drawing.Point(70, 115)
        Me.Labeli3.Name = "Labeli3"
        Me.Labeli3.Size = New System.Drawing.Size(13, 13)
        Me.Labeli3.TabIndex = 88
        Me.Labeli3.Text = "0"
        Me.Labeli3.Visible = False
        '
        'Labeli4
        '
        Me.Labeli4.AutoSize = True
        Me.Labeli4.Location = New System.Drawing.Point(70, 132)
        Me.Labeli4.Name = "Labeli4"
        Me.Labeli4.Size = New System.Drawing.Size(13, 13)
        Me.Labeli4.TabIndex = 89
        Me.Labeli4.Text = "0"
        Me.Labeli4.Visible = False
        '
        'FormCP540Eth
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.chronoprinter_540_copie_copie
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(240, 561)
        Me.Controls.Add(Me.Labeli4)
        Me.Controls.Add(Me.Labeli3)
        Me.Controls.Add(Me.Labeli2)
        Me.Controls.Add(Me.Labeli1)
        Me.Controls.Add(Me.LabelPCTime)
        Me.Controls.Add(Me.SetSplit58)
        Me.Controls.Add(Me.SetSplit14)
        Me.Controls.Add(Me.Manual4)
        Me.Controls.Add(Me.Manual3)
        Me.Controls.Add(Me.Manual2)
        Me.Controls.Add(Me.Manual1)
        Me.Controls.Add(Me.closeIn4)
        Me.Controls.Add(Me.closeIn3)
        Me.Controls.Add(Me.closeIn2)
        Me.Controls.Add(Me.closeIn1)
        Me.Controls.Add(Me.PictureBoxLOCK4)
        Me.Controls.Add(Me.PictureBoxLOCK3)
        Me.Controls.Add(Me.PictureBoxLOCK2)
        Me.Controls.Add(Me.PictureBoxLOCK1)
        Me.Controls.Add(Me.closeRunEth)
        Me.Controls.Add(Me.openRunEth)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormCP540Eth"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "CP540 Controller"
        Me.TransparencyKey = System.Drawing.Color.Maroon
        CType(Me.PictureBoxLOCK1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLOCK2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLOCK3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLOCK4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents openRunEth As System.Windows.Forms.Button
    Friend WithEvents closeRunEth As System.Windows.Forms.Button
    Friend WithEvents PictureBoxLOCK1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLOCK2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLOCK3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxLOCK4 As System.Windows.Forms.PictureBox
    Friend WithEvents closeIn1 As System.Windows.Forms.Button
    Friend WithEvents closeIn2 As System.Windows.Forms.Button
    Friend WithEvents closeIn3 As System.Windows.Forms.Button
    Friend WithEvents closeIn4 As System.Windows.Forms.Button
    Friend WithEvents Manual1 As System.Windows.Forms.Button
    Friend WithEvents Manual2 As System.Windows.Forms.Button
    Friend WithEvents Manual3 As System.Windows.Forms.Button
    Friend WithEvents Manual4 As System.Windows.Forms.Button
    Friend WithEvents SetSplit14 As System.Windows.Forms.RadioButton
    Friend WithEvents SetSplit58 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelPCTime As System.Windows.Forms.Label
    Friend WithEvents TimerPCTime As System.Windows.Forms.Timer
    Friend WithEvents Labeli1 As System.Windows.Forms.Label
    Friend WithEvents Labeli2 As System.Windows.Forms.Label
    Friend WithEvents Labeli3 As System.Windows.Forms.Label
    Friend WithEvents Labeli4 As System.Windows.Forms.Label
End Class
