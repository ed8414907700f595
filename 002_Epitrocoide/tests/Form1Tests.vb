' Drives Form1 as the program shows it, on an X display (xvfb-run under Mono).
Public Class Form1Tests

    ''' <summary>
    ''' Shows the form and runs the message queue once, so Load has filled the boxes and the first
    ''' paint can be handled before a test reads anything.
    ''' </summary>
    Private Shared Function OpenForm() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Lets the form's timer and paints run for a while.
    Private Shared Sub Pump(milliseconds As Integer)
        Dim watch = Stopwatch.StartNew()
        ' The wait is measured in wall-clock time, so a slow display gives fewer timer ticks and
        ' paints but never a shorter pause; the 10 ms sleep keeps the loop from spinning.
        While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ' Form1 keeps its trace and angle in private fields.
    Private Shared Function FieldOf(form As Form1, name As String) As Object
        ' A misspelled field name makes GetField return Nothing, and the GetValue call then
        ' throws.
        Return GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    Private Shared Function Trace(form As Form1) As List(Of Point)
        ' Returns the form's own list, so counts taken before and after a pump compare the same
        ' object.
        Return DirectCast(FieldOf(form, "Trazoepi"), List(Of Point))
    End Function

    <Fact>
    Public Sub Start_KeepsTheWindowRunning()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Epitrocoide.exe")
        ' Runs the built executable as a separate process under mono, with the path quoted in case
        ' it holds spaces.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' The test passes only if the program is still running after 4000 ms; it is then
            ' killed so no window outlives the test.
            Dim exited = program.WaitForExit(4000)
            If Not exited Then program.Kill()
            Assert.False(exited, "Epitrocoide.exe stopped by itself")
        End Using
    End Sub

    <Fact>
    Public Sub Load_FillsTheRadiiAndLeavesTheAnimationStopped()
        Using form = OpenForm()
            Assert.Equal({"120", "60", "15"}, {form.TxtRadioCG.Text, form.TxtRadioCE.Text, form.Txtd.Text})
            Assert.False(form.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Animar_TicksTurnTheCircleAndAddToTheTrace()
        Using form = OpenForm()
            ' Lets the start-up paints settle before the baseline angle and trace size are read.
            Pump(200)
            Dim angle = CSng(FieldOf(form, "AnguloCirculo"))
            Dim points = Trace(form).Count
            form.Button3.PerformClick()
            Pump(1000)
            Assert.True(form.Timer1.Enabled)
            Assert.True(CSng(FieldOf(form, "AnguloCirculo")) > angle)
            Assert.True(Trace(form).Count > points)
        End Using
    End Sub

    <Fact>
    Public Sub Parar_StopsTheCircle()
        Using form = OpenForm()
            form.Button3.PerformClick()
            Pump(300)
            form.Button2.PerformClick()
            ' The angle is read right after the stop, so any later tick would change it.
            Dim angle = CSng(FieldOf(form, "AnguloCirculo"))
            Pump(500)
            Assert.False(form.Timer1.Enabled)
            Assert.Equal(angle, CSng(FieldOf(form, "AnguloCirculo")))
        End Using
    End Sub

    <Fact>
    Public Sub Borrar_EmptiesTheTrace()
        Using form = OpenForm()
            ' Each forced repaint adds a point, so the trace holds at least three before Button1
            ' clears it.
            For i = 1 To 3
                form.PictureBox1.Refresh()
            Next
            Pump(100)
            Assert.True(Trace(form).Count >= 3)
            form.Button1.PerformClick()
            Pump(100)
            ' Borrar repaints at once, and that paint may add the current point again.
            Assert.InRange(Trace(form).Count, 0, 1)
        End Using
    End Sub

    <Fact>
    Public Sub Paint_AddsThePenPointOfTheEpitrochoidOfTheTypedRadii()
        Using form = OpenForm()
            form.TxtRadioCG.Text = "100"
            form.TxtRadioCE.Text = "50"
            form.Txtd.Text = "40"
            form.PictureBox1.Refresh()
            Pump(100)
            ' The stored angle is read as a Single and then widened for Sin and Cos; at angle 0
            ' the expected pen is (0, 150 − 40) = (0, 110).
            Dim angle As Double = CSng(FieldOf(form, "AnguloCirculo"))
            Dim pen = Trace(form).Last()
            ' The centre goes round at R + r = 150, and the pen turns (R + r) / r = 3 times as fast.
            Dim x = 150 * Math.Sin(angle) - 40 * Math.Sin(3 * angle)
            Dim y = 150 * Math.Cos(angle) - 40 * Math.Cos(3 * angle)
            ' Point holds integer coordinates, so a margin of 1 covers the rounding.
            Assert.InRange(pen.X, x - 1, x + 1)
            Assert.InRange(pen.Y, y - 1, y + 1)
        End Using
    End Sub

    ' A cleared box, or an r of 0, leaves the paint drawing with the last radii.
    <Theory>
    <InlineData("")>
    <InlineData("0")>
    Public Sub Paint_KeepsTheLastRadiusWhenTheBoxHoldsNone(text As String)
        Using form = OpenForm()
            form.PictureBox1.Refresh()
            Pump(100)
            Dim pen = Trace(form).Last()
            Dim points = Trace(form).Count
            form.TxtRadioCE.Text = text
            form.PictureBox1.Refresh()
            Pump(100)
            ' Exactly one new point, equal to the last one, shows that the paint still used the
            ' earlier radii.
            Assert.Equal(points + 1, Trace(form).Count)
            Assert.Equal(pen, Trace(form).Last())
        End Using
    End Sub
End Class
