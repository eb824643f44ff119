' The jobs of Form1, each through the form as the program creates and shows it.
Public Class Form1Tests

    ''' <summary>
    ''' Show raises the form's Load event, so each test starts from the state the program builds
    ''' when it starts.
    ''' </summary>
    Private Function Opened() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Function Field(form As Form1, name As String) As Object
        ' Reads a private instance field by its exact name, accents included, because the form
        ' exposes none of these fields.
        Return GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    ' A left click in the frame, as the mouse raises it.
    Private Sub Click(form As Form1, x As Integer, y As Integer)
        ' Invoking the protected OnMouseDown raises PictureBox1's MouseDown event as a real press
        ' would, with x and y in its client coordinates.
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(form.PictureBox1, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ' True when the frame shows the flag held in the field named flag, top left at (flagLeft, flagTop),
    ' at its pixel nearest the click (x, y), and the ball that the hidden table names for (x, y), top
    ' left at (ballLeft, ballTop), at its centre.
    Private Function Drawn(form As Form1, x As Integer, y As Integer, flag As String, flagLeft As Integer, flagTop As Integer,
                           ballLeft As Integer, ballTop As Integer, Optional bonus As Boolean = False) As Boolean
        Dim frame As Bitmap = form.PictureBox1.Image
        Dim flagImage As Bitmap = Field(form, flag)
        Dim table As Integer(,) = Field(form, If(bonus, "megaballcachés", "numcachés"))
        Dim balls As Bitmap() = Field(form, If(bonus, "megaball", "sphere"))
        Dim ball As Bitmap = balls(table(x, y))
        ' fx and fy clamp the click into the flag's box, so the checked flag pixel is the click
        ' itself when it falls inside the flag, else the nearest edge pixel.
        Dim fx = Math.Min(Math.Max(x, flagLeft), flagLeft + flagImage.Width - 1)
        Dim fy = Math.Min(Math.Max(y, flagTop), flagTop + flagImage.Height - 1)
        Return frame.GetPixel(fx, fy) = flagImage.GetPixel(fx - flagLeft, fy - flagTop) AndAlso
            frame.GetPixel(ballLeft + ball.Width \ 2, ballTop + ball.Height \ 2) = ball.GetPixel(ball.Width \ 2, ball.Height \ 2)
    End Function

    <Fact>
    Public Sub OpeningFillsBothHiddenTablesAndEveryBallTheyName()
        Using form = Opened()
            For Each t In {("numcachés", "sphere", 56), ("megaballcachés", "megaball", 46)}
                Dim table As Integer(,) = Field(form, t.Item1)
                Dim values = table.Cast(Of Integer)()
                Assert.Equal(1, values.Min())
                Assert.Equal(t.Item3, values.Max())
                Dim balls As Bitmap() = Field(form, t.Item2)
                ' Index 0 is skipped because table values start at 1, and each later entry must
                ' hold a loaded image.
                Assert.All(balls.Skip(1), Sub(b) Assert.NotNull(b))
            Next
        End Using
    End Sub

    ' Rnd(-1) puts the generator back where each new run of the program finds it.
    <Fact>
    Public Sub EachStartHidesOtherNumbers()
        Dim tables As New List(Of Integer(,))
        For run = 1 To 2
            Rnd(-1)
            Using form = Opened()
                tables.Add(Field(form, "numcachés"))
            End Using
        Next
        ' Both runs begin from the same reset sequence, so different tables show the hidden
        ' numbers do not follow from that sequence alone.
        Assert.NotEqual(tables(0).Cast(Of Integer)(), tables(1).Cast(Of Integer)())
    End Sub

    <Fact>
    Public Sub FiveClicksDrawMainBallsTheSixthTheBonusBallAndLaterClicksNothing()
        Using form = Opened()
            For n = 1 To 5
                Click(form, 100 * n, 200)
                ' Each main ball puts flag fvbg 25 pixels above the click and the ball's top left
                ' 12 right and 40 above it, so a click at (300, 200) gives the flag at (300, 175)
                ' and the ball at (312, 160).
                Assert.True(Drawn(form, 100 * n, 200, "fvbg", 100 * n, 175, 100 * n + 12, 160))
            Next
            Click(form, 150, 120)
            Assert.True(Drawn(form, 150, 120, "fvbg", 150, 95, 162, 80, bonus:=True))
            Dim frame As Bitmap = form.PictureBox1.Image
            ' Range(190, 300) scans x from 190 to 489 on row 355 for at least one SandyBrown pixel
            ' after the bonus ball is drawn.
            Assert.Contains(Enumerable.Range(190, 300), Function(x) frame.GetPixel(x, 355).ToArgb() = Color.SandyBrown.ToArgb())
            Click(form, 150, 300)
            ' A seventh click must leave neither a main ball nor a bonus ball at its point.
            Assert.False(Drawn(form, 150, 300, "fvbg", 150, 275, 162, 260))
            Assert.False(Drawn(form, 150, 300, "fvbg", 150, 275, 162, 260, bonus:=True))
        End Using
    End Sub

    <Fact>
    Public Sub ClearButtonPaintsTheFrameAgainAndStartsANewGrid()
        Using form = Opened()
            For n = 1 To 6
                Click(form, 100 * n, 200)
            Next
            form.Button1.PerformClick()
            Dim frame As Bitmap = form.PictureBox1.Image
            ' Points next to the first and sixth clicks and on the SandyBrown row must all be back
            ' to NavajoWhite.
            For Each p In {New Point(100, 199), New Point(125, 173), New Point(600, 199), New Point(300, 355)}
                Assert.Equal(Color.NavajoWhite.ToArgb(), frame.GetPixel(p.X, p.Y).ToArgb())
            Next
            ' A main ball drawn after six earlier clicks shows the button reset the click count
            ' too.
            Click(form, 300, 350)
            Assert.True(Drawn(form, 300, 350, "fvbg", 300, 325, 312, 310))
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnTheLastPixelOfTheFrameDraws()
        Using form = Opened()
            Dim x = form.PictureBox1.ClientSize.Width - 1
            Dim y = form.PictureBox1.ClientSize.Height - 1
            Click(form, x, y)
            ' At the bottom right corner the flag becomes fvbd, with its top left 25 up and left
            ' of the click and the ball 40 left and 35 up.
            Assert.True(Drawn(form, x, y, "fvbd", x - 25, y - 25, x - 40, y - 35))
        End Using
    End Sub

    ' Right of the click on the x=590 column, above it on the y=60 row, for main and bonus balls alike.
    <Fact>
    Public Sub ClicksOnColumn590AndRow60Draw()
        Using form = Opened()
            Click(form, 590, 30)
            Assert.True(Drawn(form, 590, 30, "fvhg", 590, 30, 605, 45))
            Click(form, 620, 60)
            Assert.True(Drawn(form, 620, 60, "fvbd", 595, 35, 580, 25))
            ' With the two earlier clicks these make five main balls, so the click at (590, 200)
            ' is the sixth and draws the bonus ball.
            For n = 1 To 3
                Click(form, 100 * n, 300)
            Next
            Click(form, 590, 200)
            Assert.True(Drawn(form, 590, 200, "fvbg", 590, 175, 602, 160, bonus:=True))
            form.Button1.PerformClick()
            ' After the reset, five main clicks make the next click, on row 60, the bonus one.
            For n = 1 To 5
                Click(form, 100 * n, 300)
            Next
            Click(form, 300, 60)
            Assert.True(Drawn(form, 300, 60, "fvbg", 300, 35, 312, 20, bonus:=True))
        End Using
    End Sub

    <Fact>
    Public Sub DonationAddressThatCannotBeOpenedReachesTheMenu()
        Using form = Opened()
            ' An address the system cannot open must let its exception escape RunUrl to the
            ' caller.
            Assert.ThrowsAny(Of Exception)(Sub() form.RunUrl("www.author-site.example/donation.html"))
        End Using
    End Sub

End Class
