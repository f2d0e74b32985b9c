''' <summary>
''' Lets the user mark points on a form held at the screen origin, and sends a full-screen capture
''' back to Form55. Clicks draw small circles directly on the form. The capture button copies the
''' primary screen into Form55's PictureBox2 and pastes it into RichTextBox2 through the clipboard.
''' Both buttons show Form55 again, then close this form.
''' </summary>
Public Class Form56
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Form56_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Form56_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        Dim p As New Pen(Color.DarkTurquoise, 2)
        ' Drawing through CreateGraphics is not repainted, so the circles vanish when the form
        ' redraws.
        Dim g As Graphics = Me.CreateGraphics
        Dim ellipseBounds As New Rectangle
        ellipseBounds.X = MousePosition.X - 6
        ellipseBounds.Y = MousePosition.Y - 6
        ellipseBounds.Width = 10
        ellipseBounds.Height = 10

        g.DrawEllipse(p, ellipseBounds)
        g.Dispose()
        p.Dispose()
    End Sub

    Private Sub Form56_Move(sender As Object, e As EventArgs) Handles Me.Move
        Me.Location = New Point(0, 0)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Button1.Visible = False
        Dim s As Rectangle = Screen.PrimaryScreen.Bounds
        Dim bm As New Bitmap(s.Width, s.Height, Drawing.Imaging.PixelFormat.Format32bppArgb)
        Dim gr As Graphics = Graphics.FromImage(bm)
        gr.CopyFromScreen(s.X, s.Y, 0, 0, s.Size, CopyPixelOperation.SourceCopy)
        gr.Dispose()
        Dim previousImage = Form55.PictureBox2.Image
        Form55.PictureBox2.Image = bm
        ' The old image is disposed only after PictureBox2 holds the new one, so it never shows a
        ' disposed bitmap.
        If previousImage IsNot Nothing Then previousImage.Dispose()
        Clipboard.SetImage(Form55.PictureBox2.Image)
        Form55.RichTextBox2.Paste()
        Form55.Show()
        Me.Close()


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form55.Show()
        Me.Close()

    End Sub
End Class
