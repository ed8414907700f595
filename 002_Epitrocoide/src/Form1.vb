''' <summary>
''' Animates an epitrochoid: a circle rolls around a fixed circle centered in the picture box, and a
''' point at distance d from the rolling circle's center leaves a red trace. Each timer tick
''' advances the shared angle and invalidates the box. The Paint handler then reads the three text
''' boxes, draws both circles and the arm, appends the current point to the trace list and redraws
''' the whole trace. Button3 starts the timer, Button2 stops it, and Button1 empties the trace.
''' </summary>
Public Class Form1
    Dim RadioCG As Integer
    Dim RadioCE As Integer
    Dim d As Integer
    ''' <summary>
    ''' Math.Sin and Math.Cos read this as radians, and Delta_Angulo adds 0.1 radian per tick.
    ''' </summary>
    Dim AnguloCirculo As Single = 90
    Dim Delta_Angulo As Single = 0.1
    Dim Trazoepi As New List(Of Point)
    Private Sub PictureBox1_Resize(sender As Object, e As EventArgs) Handles PictureBox1.Resize
        PictureBox1.Refresh()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        AnguloCirculo += Delta_Angulo
        PictureBox1.Invalidate()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Trazoepi.Clear()
        PictureBox1.Refresh()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Timer1.Enabled = False

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Timer1.Enabled = True

    End Sub
    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        ' A box that is cleared or holds no number, or an r of 0, keeps the last value drawn.
        If IsNumeric(TxtRadioCG.Text) Then RadioCG = TxtRadioCG.Text
        If IsNumeric(TxtRadioCE.Text) AndAlso CInt(TxtRadioCE.Text) <> 0 Then RadioCE = TxtRadioCE.Text
        If IsNumeric(Txtd.Text) Then d = Txtd.Text
        ' Moves the origin to the box's center. At angle 0, x is 0 and y is R+r, which puts the
        ' rolling center straight below because GDI's y axis points down.
        e.Graphics.TranslateTransform(CSng(PictureBox1.ClientSize.Width / 2), CSng(PictureBox1.ClientSize.Height / 2))
        e.Graphics.DrawEllipse(New Pen(Color.Black, 3), -RadioCG, -RadioCG, 2 * RadioCG, 2 * RadioCG)
        Dim CentroEpiX As Single = CSng((RadioCG + RadioCE) * Math.Sin(AnguloCirculo))
        Dim CentroEpiY As Single = CSng((RadioCG + RadioCE) * Math.Cos(AnguloCirculo))
        e.Graphics.DrawEllipse(New Pen(Color.Blue, 3), CentroEpiX - RadioCE, CentroEpiY - RadioCE, 2 * RadioCE, 2 * RadioCE)
        ' "/" on Integers yields a Double, so the ratio is not truncated: with 120 and 60 it
        ' is 180 / 60 = 3, as fast as the rolling circle turns.
        Dim epix As Single = CSng((RadioCG + RadioCE) * Math.Sin(AnguloCirculo) - d * Math.Sin(((RadioCG + RadioCE) / RadioCE) * AnguloCirculo))
        Dim epiy As Single = CSng((RadioCG + RadioCE) * Math.Cos(AnguloCirculo) - d * Math.Cos(((RadioCG + RadioCE) / RadioCE) * AnguloCirculo))
        e.Graphics.DrawLine(New Pen(Color.Brown, 3), CentroEpiX, CentroEpiY, epix, epiy)
        Dim Pepi As New Point(CInt(epix), CInt(epiy))
        ' Every repaint adds a point, including repaints from resizing or clearing, so the list
        ' grows until Button1 empties it.
        Trazoepi.Add(Pepi)
        Using PenTrazo As New Pen(Color.Red, 4)
            ' Joins each point to the one before it, so a single point draws nothing.
            For i As Integer = 1 To Trazoepi.Count - 1
                e.Graphics.DrawLine(PenTrazo, Trazoepi(i), Trazoepi(i - 1))
            Next
        End Using
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TxtRadioCG.Text = 120
        TxtRadioCE.Text = 60
        Txtd.Text = 15
        ' Animation waits for Button3.
        Timer1.Enabled = False
    End Sub
End Class
