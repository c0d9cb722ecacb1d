' Stand-in for the network camera's ActiveX viewer (AxAXISMEDIACONTROLLib.AxAxisMediaControl),
' which needs COM and the real camera. It plays no stream: while playing it draws its own picture
' (the MediaURL and the time, redrawn each second), saves that picture and records it.
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.IO

Namespace AxAXISMEDIACONTROLLib

    Public Class AxAxisMediaControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _Timer As New Timer With {.Interval = 1000}
        Private _Picture As Bitmap
        Private _Recording As FileStream

        Public Sub New()
            AddHandler _Timer.Tick, Sub() DrawPicture()
        End Sub

        ''' <summary>
        ''' OcxState is only stored here and never read, whereas setting AxHost.OcxState loads that
        ''' saved state into the ActiveX control.
        ''' </summary>
        Public Property OcxState As AxHost.State
        Public Property MediaURL As String = ""

        Public Sub Play()
            _Timer.Start()
            DrawPicture()
        End Sub

        Public Sub [Stop]()
            _Timer.Stop()
            _Picture = Nothing
            Invalidate()
        End Sub

        Public Sub SaveCurrentImage(ByVal theOption As Integer, ByVal theFile As String)
            CheckPlaying()
            Using f As New FileStream(theFile, FileMode.Create)
                _Picture.Save(f, ImageFormat.Jpeg)
            End Using
        End Sub

        ' The recording is the pictures shown, one JPEG after another, from now until StopRecordMedia.
        Public Sub StartRecordMedia(ByVal theFile As String, ByVal theFlags As Integer, ByVal theCodec As String)
            CheckPlaying()
            StopRecordMedia()
            _Recording = New FileStream(theFile, FileMode.Create)
            _Picture.Save(_Recording, ImageFormat.Jpeg)
        End Sub

        Public Sub StopRecordMedia()
            If _Recording IsNot Nothing Then _Recording.Close()
            _Recording = Nothing
        End Sub

        Private Sub CheckPlaying()
            If _Picture Is Nothing Then Throw New InvalidOperationException("The viewer plays nothing.")
        End Sub

        Private Sub DrawPicture()
            Dim picture As New Bitmap(640, 480)
            Using g As Graphics = Graphics.FromImage(picture)
                g.Clear(Color.DimGray)
                g.DrawString(MediaURL & Environment.NewLine & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"),
                             SystemFonts.DefaultFont, Brushes.White, 10, 10)
            End Using
            _Picture = picture
            If _Recording IsNot Nothing Then _Picture.Save(_Recording, ImageFormat.Jpeg)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _Picture IsNot Nothing Then e.Graphics.DrawImage(_Picture, ClientRectangle)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
