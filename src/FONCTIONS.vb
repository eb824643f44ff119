''' <summary>
''' Module of standalone bitmap helpers for random integers, filled triangles, sprite copying with a
''' colour key, two kinds of scaling, and text drawing. The triangle, sprite and text helpers draw
''' onto the bitmap they are given and return that same bitmap, so several calls can build up one
''' canvas. The two resizers instead return a new bitmap and leave the source unchanged.
''' </summary>
Module fonctions

    Public Function alea(entre As Integer, jusque As Integer, Optional randomiz As Boolean = False)

        ' Randomize reseeds Rnd from the system timer; without it, Rnd simply continues its
        ' current sequence.
        If randomiz = True Then Randomize()

        ' Rnd() is in [0, 1), so each whole number from entre to jusque is equally likely.
        Return Int(Rnd() * (jusque - entre + 1)) + entre

    End Function

    Public Function dessiner_une_forme_pointue_pleine_3points(bit As Bitmap, couleur As Color, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer, x3 As Integer, y3 As Integer)
        Dim draw = Graphics.FromImage(bit)

        Dim pointDessin1 As New Point(x1, y1)
        Dim pointDessin2 As New Point(x2, y2)
        Dim pointDessin3 As New Point(x3, y3)
        Dim curvePoints As Point() = New Point() {pointDessin1, pointDessin2, pointDessin3}
        ' With three points, FillPolygon fills a triangle directly on the caller's bitmap.
        draw.FillPolygon(New SolidBrush(couleur), curvePoints)
        Return bit
    End Function

    Public Function méthode_setpixel(grande_image As Bitmap, petite_image As Bitmap, dx As Integer, dy As Integer)

        Dim w_grande_image As Integer
        Dim h_grande_image As Integer
        Dim w_petite_image As Integer
        Dim h_petite_image As Integer
        Dim i, j As Integer
        Dim couleur_courante As Color
        Dim couleur_a_ne_pas_dessiner As Color

        ' Source pixels of exactly this opaque magenta are skipped, so that colour acts as
        ' transparency.
        couleur_a_ne_pas_dessiner = Color.FromArgb(255, 0, 255)

        w_petite_image = petite_image.Width
        h_petite_image = petite_image.Height
        w_grande_image = grande_image.Width
        h_grande_image = grande_image.Height


        For i = 0 To w_petite_image - 1
            For j = 0 To h_petite_image - 1

                couleur_courante = petite_image.GetPixel(i, j)

                ' The bounds test clips the sprite to the canvas; e.g. dx = -3 drops source
                ' columns 0 to 2, which would land left of the canvas edge.
                If couleur_courante <> couleur_a_ne_pas_dessiner AndAlso (i + dx >= 0 And j + dy >= 0 _
                    And i + dx < w_grande_image And j + dy < h_grande_image) Then
                    grande_image.SetPixel(i + dx, j + dy, couleur_courante)
                End If

            Next
        Next

        Return grande_image

    End Function

    Public Function redimensionner(petite_image As Bitmap, w_petite As Integer, h_petite As Integer)

        'resizedBitmap définit la nouvelle taille de l'image 
        Dim resizedBitmap As New Bitmap(w_petite, h_petite)

        Dim newgraphic As Graphics = Graphics.FromImage(resizedBitmap)
        'cette ligne de code effectue le redimensionnement 
        'et le met dans la variable resizedBitmap
        newgraphic.DrawImage(petite_image, 0, 0, w_petite, h_petite)
        Return resizedBitmap
    End Function

    Public Function redim_image_bien_net(petite_image As Bitmap, nb_fois As Single)

        Dim i, j As Integer
        Dim petite_image_big As Bitmap
        ' CInt rounds the scaled size; e.g. a 10x7 image at 1.5 gives 15x10, because 10.5 rounds
        ' to the even 10.
        petite_image_big = New Bitmap(CInt(petite_image.Width * nb_fois), CInt(petite_image.Height * nb_fois))
        Dim petite_image_big_graphic As Graphics = Graphics.FromImage(petite_image_big)

        For i = 0 To petite_image.Width - 1
            For j = 0 To petite_image.Height - 1
                ' Each source pixel becomes one solid square of side nb_fois, giving sharp
                ' nearest-neighbour scaling; e.g. at 3, pixel (2,1) fills the square at (6,3).
                petite_image_big_graphic.FillRectangle(New SolidBrush(petite_image.GetPixel(i, j)), New Rectangle(i * nb_fois, j * nb_fois, nb_fois, nb_fois))
            Next
        Next

        Return petite_image_big

    End Function

    Public Function ecrire_sur_image(bit As Bitmap, txt As String, l As Integer, t As Integer, couleur As Brush, taillepolice As Integer, Optional forme As FontStyle = FontStyle.Regular, Optional police As String = "")
        Dim graph = Graphics.FromImage(bit)
        Dim font As New System.Drawing.Font(police, taillepolice, forme)
        graph.DrawString(txt, font, couleur, l, t)
        ' Font and Graphics are released here, while the bitmap stays with the caller.
        font.Dispose()
        graph.Dispose()
        Return bit
    End Function

End Module
