''' <summary>
''' Borderless splash window, centered and kept off the taskbar, that stretches a resource image
''' over its client area and docks a 40-pixel label with the title and version along its bottom.
''' </summary>
Public NotInheritable Class SplashScreen1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(496, 303)
        Me.BackgroundImage = My.Resources.SplashImage
        Me.BackgroundImageLayout = ImageLayout.Stretch
        Me.Controls.Add(New Label With {.Dock = DockStyle.Bottom, .Height = 40, .BackColor = Color.Transparent,
                                        .Font = New Font("Microsoft Sans Serif", 14.25!),
                                        .Text = My.Application.Info.Title & "  v." & My.Application.Info.Version.ToString(3)})
    End Sub

End Class
