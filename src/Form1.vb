''' <summary>
''' A six-pick number grid drawn where the user clicks on a picture. At load, every pixel of a 668
''' by 439 area gets a random hidden ball number (1 to 56) and a hidden mega ball number (1 to 46),
''' and the ball images are cloned from resources into arrays indexed by those numbers. Each mouse
''' press draws a frame image and the ball for the hidden number under the cursor onto one shared
''' bitmap, which is then shown in the PictureBox. The first five presses use ball images and the
''' sixth uses a mega ball image plus a caption; later presses are ignored until the reset button
''' repaints the background and zeroes the counter.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' One cell per pixel coordinate (0 to 667, 0 to 438), so the mouse X and Y from the PictureBox
    ''' index it directly; each value is later used as an index into sphere.
    ''' </summary>
    Dim numcachés(667, 438) As Integer
    ''' <summary>
    ''' Same layout as numcachés, but each value indexes megaball and is read only on the sixth
    ''' pick.
    ''' </summary>
    Dim megaballcachés(667, 438) As Integer

    Dim bitfond As New Bitmap(667, 438)
    Dim fvbg As Bitmap = My.Resources.fv
    Dim fvhg As Bitmap = My.Resources.fvhg
    Dim fvbd As Bitmap = My.Resources.fvbd
    Dim fvhd As Bitmap = My.Resources.fvhd

    ''' <summary>
    ''' Count of picks in the current grid, 0 to 6; it decides which image set is drawn and when
    ''' input stops.
    ''' </summary>
    Dim nbnum As Integer = 0

    'Déclarations de nos tableaux de Bitmaps
    Dim sphere(56) As Bitmap
    ''' <summary>
    ''' Slot 0 of both arrays is never filled, so the hidden numbers must start at 1.
    ''' </summary>
    Dim megaball(46) As Bitmap

    ''' <summary>
    ''' Paints the rectangle onto the bitmap passed in and returns that same bitmap object, so
    ''' assigning the result back to bitfond keeps the same image.
    ''' </summary>
    Public Function dessiner_rectangle_plein(ByVal bit As Bitmap, ByVal couleur As Color, ByVal l As Integer, _
                                             ByVal t As Integer, ByVal w As Integer, ByVal h As Integer)
        Dim zonedgraph As Graphics = Graphics.FromImage(bit)
        'On définit la zone rectangulaire.
        Dim rect As New Rectangle(l, t, w, h)
        Dim pinceau As New SolidBrush(couleur)
        zonedgraph.FillRectangle(pinceau, rect)
        pinceau.Dispose()
        zonedgraph.Dispose()
        Return bit
    End Function

    ''' <summary>
    ''' The hidden numbers are generated before the images are loaded; neither step depends on the
    ''' other.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        remplissagenumcachés()
        remplissage()
    End Sub

    Sub remplissage()
        ' Clone gives each slot its own bitmap, and the slot number matches the resource's number
        ' so a hidden value maps straight to its picture.
        sphere(1) = My.Resources.b1.Clone
        sphere(2) = My.Resources.b2.Clone
        sphere(3) = My.Resources.b3.Clone
        sphere(4) = My.Resources.b4.Clone
        sphere(5) = My.Resources.b5.Clone
        sphere(6) = My.Resources.b6.Clone
        sphere(7) = My.Resources.b7.Clone
        sphere(8) = My.Resources.b8.Clone
        sphere(9) = My.Resources.b9.Clone
        sphere(10) = My.Resources.b10.Clone
        sphere(11) = My.Resources.b11.Clone
        sphere(12) = My.Resources.b12.Clone
        sphere(13) = My.Resources.b13.Clone
        sphere(14) = My.Resources.b14.Clone
        sphere(15) = My.Resources.b15.Clone
        sphere(16) = My.Resources.b16.Clone
        sphere(17) = My.Resources.b17.Clone
        sphere(18) = My.Resources.b18.Clone
        sphere(19) = My.Resources.b19.Clone
        sphere(20) = My.Resources.b20.Clone
        sphere(21) = My.Resources.b21.Clone
        sphere(22) = My.Resources.b22.Clone
        sphere(23) = My.Resources.b23.Clone
        sphere(24) = My.Resources.b24.Clone
        sphere(25) = My.Resources.b25.Clone
        sphere(26) = My.Resources.b26.Clone
        sphere(27) = My.Resources.b27.Clone
        sphere(28) = My.Resources.b28.Clone
        sphere(29) = My.Resources.b29.Clone
        sphere(30) = My.Resources.b30.Clone
        sphere(31) = My.Resources.b31.Clone
        sphere(32) = My.Resources.b32.Clone
        sphere(33) = My.Resources.b33.Clone
        sphere(34) = My.Resources.b34.Clone
        sphere(35) = My.Resources.b35.Clone
        sphere(36) = My.Resources.b36.Clone
        sphere(37) = My.Resources.b37.Clone
        sphere(38) = My.Resources.b38.Clone
        sphere(39) = My.Resources.b39.Clone
        sphere(40) = My.Resources.b40.Clone
        sphere(41) = My.Resources.b41.Clone
        sphere(42) = My.Resources.b42.Clone
        sphere(43) = My.Resources.b43.Clone
        sphere(44) = My.Resources.b44.Clone
        sphere(45) = My.Resources.b45.Clone
        sphere(46) = My.Resources.b46.Clone
        sphere(47) = My.Resources.b47.Clone
        sphere(48) = My.Resources.b48.Clone
        sphere(49) = My.Resources.b49.Clone
        sphere(50) = My.Resources.b50.Clone
        sphere(51) = My.Resources.b51.Clone
        sphere(52) = My.Resources.b52.Clone
        sphere(53) = My.Resources.b53.Clone
        sphere(54) = My.Resources.b54.Clone
        sphere(55) = My.Resources.b55.Clone
        sphere(56) = My.Resources.b56.Clone
        megaball(1) = My.Resources.m1.Clone
        megaball(2) = My.Resources.m2.Clone
        megaball(3) = My.Resources.m3.Clone
        megaball(4) = My.Resources.m4.Clone
        megaball(5) = My.Resources.m5.Clone
        megaball(6) = My.Resources.m6.Clone
        megaball(7) = My.Resources.m7.Clone
        megaball(8) = My.Resources.m8.Clone
        megaball(9) = My.Resources.m9.Clone
        megaball(10) = My.Resources.m10.Clone
        megaball(11) = My.Resources.m11.Clone
        megaball(12) = My.Resources.m12.Clone
        megaball(13) = My.Resources.m13.Clone
        megaball(14) = My.Resources.m14.Clone
        megaball(15) = My.Resources.m15.Clone
        megaball(16) = My.Resources.m16.Clone
        megaball(17) = My.Resources.m17.Clone
        megaball(18) = My.Resources.m18.Clone
        megaball(19) = My.Resources.m19.Clone
        megaball(20) = My.Resources.m20.Clone
        megaball(21) = My.Resources.m21.Clone
        megaball(22) = My.Resources.m22.Clone
        megaball(23) = My.Resources.m23.Clone
        megaball(24) = My.Resources.m24.Clone
        megaball(25) = My.Resources.m25.Clone
        megaball(26) = My.Resources.m26.Clone
        megaball(27) = My.Resources.m27.Clone
        megaball(28) = My.Resources.m28.Clone
        megaball(29) = My.Resources.m29.Clone
        megaball(30) = My.Resources.m30.Clone
        megaball(31) = My.Resources.m31.Clone
        megaball(32) = My.Resources.m32.Clone
        megaball(33) = My.Resources.m33.Clone
        megaball(34) = My.Resources.m34.Clone
        megaball(35) = My.Resources.m35.Clone
        megaball(36) = My.Resources.m36.Clone
        megaball(37) = My.Resources.m37.Clone
        megaball(38) = My.Resources.m38.Clone
        megaball(39) = My.Resources.m39.Clone
        megaball(40) = My.Resources.m40.Clone
        megaball(41) = My.Resources.m41.Clone
        megaball(42) = My.Resources.m42.Clone
        megaball(43) = My.Resources.m43.Clone
        megaball(44) = My.Resources.m44.Clone
        megaball(45) = My.Resources.m45.Clone
        megaball(46) = My.Resources.m46.Clone
    End Sub

    Sub remplissagenumcachés()
        Dim i As Integer = 0
        Dim j As Integer
        ' Seeded from the clock, so each start hides other numbers.
        Randomize()
        ' Each counter is incremented before the Until test, so i runs 0 to 667 and j runs 0 to
        ' 438, filling every cell of the array.
        Do
            j = 0
            Do
                ' The result is used unchecked as a sphere index in the mouse handler, so it must
                ' lie between 1 and 56.
                numcachés(i, j) = CInt(alea(1, 56, False))
                j = j + 1
            Loop Until j = 439
            i = i + 1
        Loop Until i = 668

        i = 0
        Do
            j = 0
            Do
                ' Must lie between 1 and 46 to be a valid megaball index.
                megaballcachés(i, j) = CInt(alea(1, 46, False))
                j = j + 1
            Loop Until j = 439
            i = i + 1
        Loop Until i = 668

    End Sub

    Sub nouveau()
        nbnum = 0
        ' Covers the whole bitmap with the background colour, which erases every frame and ball
        ' drawn so far.
        bitfond = dessiner_rectangle_plein(bitfond, Color.NavajoWhite, 0, 0, bitfond.Width, bitfond.Height)
        ' Reassigning the image makes the PictureBox show the repainted bitmap.
        PictureBox1.Image = bitfond
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        nbnum = 0
        nouveau()
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown

        Dim px As Integer = e.X
        Dim py As Integer = e.Y
        ' Once six picks are drawn, further presses change nothing until nouveau resets the
        ' counter.
        If nbnum = 6 Then
            Exit Sub
        Else
            nbnum += 1
        End If
        ' The counter is raised before this test, so presses one to five land here and the sixth
        ' press goes to the Else branch.
        If nbnum < 6 Then
            ' The 590 and 60 thresholds choose one of four frame images and offsets so the drawing
            ' is shifted inward near the right and top edges. Example: a press at (600, 30) draws
            ' fvhd at (575, 30) and the ball at (566, 48).
            If px > 590 And py < 60 Then
                bitfond = méthode_setpixel(bitfond, fvhd, px - 25, py)
                bitfond = méthode_setpixel(bitfond, sphere(numcachés(px, py)), px - 34, py + 18)
            End If
            If px > 590 And py >= 60 Then
                bitfond = méthode_setpixel(bitfond, fvbd, px - 25, py - 25)
                bitfond = méthode_setpixel(bitfond, sphere(numcachés(px, py)), px - 40, py - 35)
            End If
            ' Example: a press at (100, 30) draws fvhg at (100, 30) and the ball at (115, 45),
            ' below and to the right of the cursor.
            If px <= 590 And py < 60 Then
                bitfond = méthode_setpixel(bitfond, fvhg, px, py)
                bitfond = méthode_setpixel(bitfond, sphere(numcachés(px, py)), px + 15, py + 15)
            End If
            ' Example: a press at (100, 200) draws fvbg at (100, 175) and the ball at (112, 160).
            If px <= 590 And py >= 60 Then
                bitfond = méthode_setpixel(bitfond, fvbg, px, py - 25)
                bitfond = méthode_setpixel(bitfond, sphere(numcachés(px, py)), px + 12, py - 40)
            End If
        Else
            If px > 590 And py < 60 Then
                bitfond = méthode_setpixel(bitfond, fvhd, px - 25, py)
                bitfond = méthode_setpixel(bitfond, megaball(megaballcachés(px, py)), px - 34, py + 18)
            End If
            If px > 590 And py >= 60 Then
                bitfond = méthode_setpixel(bitfond, fvbd, px - 25, py - 25)
                bitfond = méthode_setpixel(bitfond, megaball(megaballcachés(px, py)), px - 40, py - 35)
            End If
            If px <= 590 And py < 60 Then
                bitfond = méthode_setpixel(bitfond, fvhg, px, py)
                bitfond = méthode_setpixel(bitfond, megaball(megaballcachés(px, py)), px + 15, py + 15)
            End If
            If px <= 590 And py >= 60 Then
                bitfond = méthode_setpixel(bitfond, fvbg, px, py - 25)
                bitfond = méthode_setpixel(bitfond, megaball(megaballcachés(px, py)), px + 12, py - 40)
            End If
        End If
        ' Raised to 6 by this press, so the caption is written once, right after the mega ball is
        ' drawn.
        If nbnum = 6 Then
            bitfond = ecrire_sur_image(bitfond, "Complete grid", 190, 330, Brushes.SandyBrown, 30, FontStyle.Bold, "")
        End If
        ' Reassigns the bitmap so the new drawing is displayed.
        PictureBox1.Image = bitfond
    End Sub

    Sub RunUrl(ByVal sUrl As String)
        ' Process.Start hands the string to the shell, which opens it with the system's default
        ' handler.
        System.Diagnostics.Process.Start(sUrl, String.Empty)
    End Sub

    Private Sub FaireUnDonPaypalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaireUnDonPaypalToolStripMenuItem.Click

        ' If starting the browser throws, the address is shown in a message box instead so the
        ' user can open it by hand.
        Try
            RunUrl("www.author-site.example/donation.html")
        Catch ex As Exception
            MsgBox("link for donation : www.author-site.example/donation.html")
        End Try

    End Sub
End Class
