''' <summary>
''' Tests the shared helpers: parameter storage in .nxb files under the startup folder, restoring an
''' array from a serialized .bin file, drawing onto bitmaps, and numeric helpers for random draws,
''' distances and elapsed days. Each file-based test uses a uniquely named file or folder and
''' deletes it in a Finally block, so a failed run leaves nothing behind.
''' </summary>
Public Class fonctionsTests

    <Fact>
    Sub sauvegarder_puis_charger_paramètre()
        Dim nom As String = "test_param_" & Guid.NewGuid().ToString("N")
        Try
            sauvegarder_paramètre(nom, "première")
            Assert.Equal("première", charger_paramètre(nom))
            sauvegarder_paramètre(nom, "seconde")
            Assert.Equal("seconde", charger_paramètre(nom))
            ' A name that was never saved loads as Nothing rather than throwing.
            Assert.Null(charger_paramètre(nom & "_jamais"))
        Finally
            File.Delete(Path.Combine(Application.StartupPath, nom & ".nxb"))
        End Try
    End Sub

    <Fact>
    Sub charger_en_flux_vers_tableau_lit_le_fichier_bin()
        Dim dossier As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dossier)
        Try
            Using fichier = File.Create(Path.Combine(dossier, "scores.bin"))
                ' The loader reads "<name>.bin" from the given folder, so this file is found as
                ' "scores".
                Call New BinaryFormatter().Serialize(fichier, New Integer() {3, 1, 4})
            End Using
            Dim tableau As Array = New Integer() {0}
            charger_en_flux_vers_tableau("scores", tableau, dossier)
            Assert.Equal(New Integer() {3, 1, 4}, tableau)
            ' A missing file leaves the array as it was, without raising an error.
            charger_en_flux_vers_tableau("absent", tableau, dossier)
            Assert.Equal(New Integer() {3, 1, 4}, tableau)
        Finally
            Directory.Delete(dossier, True)
        End Try
    End Sub

    <Fact>
    Sub ecrire_sur_image_dessine_le_texte_dans_la_couleur()
        Dim bit As Bitmap = ecrire_sur_image(New Bitmap(100, 50), "HW", 2, 2, Brushes.Red, 24, FontStyle.Bold)
        Dim trouvé As Boolean = False
        For x = 0 To bit.Width - 1
            For y = 0 To bit.Height - 1
                If bit.GetPixel(x, y).ToArgb() = Color.Red.ToArgb() Then trouvé = True
            Next
        Next
        Assert.True(trouvé)
    End Sub

    <Fact>
    Sub dessiner_ellipse_trace_le_contour()
        ' The arguments are colour, box x, y, width, height and pen width.
        Dim bit As Bitmap = dessiner_ellipse(New Bitmap(100, 100), Color.Blue, 10, 10, 80, 80, 6)
        ' (50,12) lies on the top of the outline, the centre stays transparent, and (50,8), above
        ' the box, stays untouched.
        Assert.Equal(Color.Blue.ToArgb(), bit.GetPixel(50, 12).ToArgb())
        Assert.Equal(0, bit.GetPixel(50, 50).ToArgb())
        Assert.Equal(0, bit.GetPixel(50, 8).ToArgb())
    End Sub

    <Fact>
    Sub dessiner_image_af_pose_la_petite_image()
        Dim petite As New Bitmap(4, 4)
        Graphics.FromImage(petite).Clear(Color.Red)
        Dim fond As Bitmap = dessiner_image_af(petite, New Bitmap(30, 30), 5, 5)
        ' Without a size, the 4x4 image at (5,5) covers pixels 5 to 8, so (7,7) is red and (10,10)
        ' is empty.
        Assert.Equal(Color.Red.ToArgb(), fond.GetPixel(7, 7).ToArgb())
        Assert.Equal(0, fond.GetPixel(10, 10).ToArgb())
        ' With a 16x16 size the image is stretched over pixels 5 to 20, so (18,18) is red and
        ' (25,25) is not.
        fond = dessiner_image_af(petite, New Bitmap(30, 30), 5, 5, 16, 16)
        Assert.Equal(Color.Red.ToArgb(), fond.GetPixel(18, 18).ToArgb())
        Assert.Equal(0, fond.GetPixel(25, 25).ToArgb())
    End Sub

    <Fact>
    Sub alea_reste_dans_les_bornes_et_tire_les_bouts_aussi_souvent()
        Dim compte(2) As Integer
        For i = 1 To 6000
            ' The third argument is True only on the first draw.
            Dim n As Integer = alea(0, 2, i = 1)
            Assert.InRange(n, 0, 2)
            compte(n) += 1
        Next
        ' chaque valeur est attendue 2000 fois ; un bout tiré moitié moins souvent en aurait 1500
        Assert.InRange(compte(0), 1800, 2200)
        Assert.InRange(compte(2), 1800, 2200)
    End Sub

    <Fact>
    Sub distance_de_deux_points()
        ' A 3-4-5 right triangle gives an exact distance of 5.
        Assert.Equal(5.0, CDbl(distance(0, 0, 3, 4)))
    End Sub

    <Fact>
    Sub nb_jours_écoulés_depuis_une_date()
        ' CInt rounds the result, so a count slightly off 12 still passes.
        Assert.Equal(12, CInt(nb_jours_écoulés(Now.AddDays(-12))))
    End Sub

End Class
