Imports System.IO

Module fonctions

    ''' <summary>
    ''' Reads a ".bin" file from the given folder, or from the startup folder when the folder is
    ''' empty, and replaces the caller's array with the deserialized object. If the file is absent,
    ''' the array is left as it was.
    ''' </summary>
    Sub charger_en_flux_vers_tableau(ByVal nom_du_fichier_binaire As String, ByRef tableau As Array, Optional ByVal dossier_ As String = "")
        If dossier_ = "" Then dossier_ = Application.StartupPath
        Dim nom_du_fichier As String = dossier_ & "\" & nom_du_fichier_binaire & ".bin"
        If Not My.Computer.FileSystem.FileExists(nom_du_fichier) Then Exit Sub

        ' récupération du tableau depuis le fichier de paramètres

        Dim fichier_param As FileStream
        Dim Format As System.Runtime.Serialization.Formatters.Binary.BinaryFormatter

        fichier_param = System.IO.File.OpenRead(nom_du_fichier)
        ' The Finally closes the stream even when deserialization throws, so the error still
        ' reaches the caller but the file is not left open.
        Try
            Format = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
            tableau = Format.Deserialize(fichier_param)
        Finally
            fichier_param.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Draws the text with its top-left corner at (l, t) and returns the same bitmap, so calls can
    ''' be chained.
    ''' </summary>
    Function ecrire_sur_image(ByVal bit As Bitmap, ByVal txt As String, ByVal l As Integer, ByVal t As Integer, ByVal couleur As Brush, ByVal taillepolice As Integer, Optional ByVal forme As FontStyle = FontStyle.Regular, Optional ByVal police As String = "")
        Dim gr As Graphics = Graphics.FromImage(bit)
        Dim fo As Font
        fo = New Font(police, taillepolice, forme)

        gr.DrawString(txt, fo, couleur, l, t)
        fo.Dispose()
        gr.Dispose()
        Return bit
    End Function

    Function alea(ByVal entre As Integer, ByVal jusque As Integer, Optional ByVal randomiz As Boolean = False)
        ' The generator is reseeded only when asked; otherwise the current sequence continues.
        If randomiz Then Randomize()
        ' Rnd is in [0, 1), so the result runs from entre to jusque inclusive; for 3 to 5, Rnd
        ' 0.99 gives Floor(2.97)+3 = 5.
        Return Math.Floor(Rnd() * (jusque - entre + 1)) + entre
    End Function

    Function distance(ByVal l1 As Integer, ByVal t1 As Integer, ByVal l2 As Integer, ByVal t2 As Integer)
        ' For (0,0) and (3,4) this gives Sqrt(9+16) = 5.
        Distance = Math.Sqrt((Math.Pow(l1 - l2, 2) + (Math.Pow(Math.Abs(t1 - t2), 2))))
    End Function

    Function nb_jours_écoulés(ByVal date_antérieure As Date)
        ' Days is the truncated whole-day count: 36 hours gives 1, and a future date gives a
        ' negative number.
        Return Now.Subtract(date_antérieure).Days
    End Function

    ''' <summary>
    ''' Builds the same ".nxb" path as sauvegarder_paramètre, so a value saved under a name is read
    ''' back under that name. It returns Nothing when the file is missing.
    ''' </summary>
    Function charger_paramètre(ByRef nom_paramètre As String)
        Dim nom_fic As String
        nom_fic = Application.StartupPath & "\" & nom_paramètre & ".nxb"

        If Not My.Computer.FileSystem.FileExists(nom_fic) Then Exit Function

        Dim fichier_param As System.IO.FileStream
        Dim valeur_sauvegardée As String

        fichier_param = System.IO.File.OpenRead(nom_fic)
        Try
            Dim formate = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
            valeur_sauvegardée = formate.Deserialize(fichier_param)
        Finally
            fichier_param.Close()
        End Try
        Return valeur_sauvegardée
    End Function

    Function dessiner_ellipse(ByVal bit As Bitmap, ByVal couleur As Color, ByVal l As Integer, ByVal t As Integer, ByVal w As Integer, ByVal h As Integer, ByVal epaisseur As Integer)
        Dim gr As Graphics = Graphics.FromImage(bit)

        ' The pen straddles the outline, so the box shrinks by half the thickness on each side to
        ' keep the stroke inside l, t, w, h. With thickness 4, l 10 and w 100, it draws from 12
        ' with width 96.
        l = l + epaisseur / 2
        t = t + epaisseur / 2
        w = w - epaisseur
        h = h - epaisseur
        Using stylo As New Pen(couleur, epaisseur)
            gr.DrawEllipse(stylo, l, t, w, h)
        End Using
        gr.Dispose()
        Return bit
    End Function

    Function dessiner_image_af(ByVal petite_image As Bitmap, ByVal image_arriere_plan As Bitmap, ByVal l As Integer, ByVal t As Integer, Optional ByVal w_petite As Integer = 0, Optional ByVal h_petite As Integer = 0)
        Dim gr As Graphics = Graphics.FromImage(image_arriere_plan)
        ' The image keeps its own size only when both sizes are zero.
        If w_petite = 0 And h_petite = 0 Then w_petite = petite_image.Width : h_petite = petite_image.Height

        gr.DrawImage(petite_image, l, t, w_petite, h_petite)
        gr.Dispose()
        Return image_arriere_plan
    End Function

    Sub sauvegarder_paramètre(ByVal nom_paramètre As String, ByVal valeur As String)
        Dim nom_fic As String
        nom_fic = Application.StartupPath & "\" & nom_paramètre & ".nxb"
        ' Attributes are reset first so that a read-only file can still be deleted before
        ' OpenWrite creates it again.
        If My.Computer.FileSystem.FileExists(nom_fic) Then
            SetAttr(nom_fic, vbNormal)
            System.IO.File.Delete(nom_fic)
        End If

        Dim donnees As System.IO.FileStream
        Dim format As System.Runtime.Serialization.Formatters.Binary.BinaryFormatter

        donnees = System.IO.File.OpenWrite(nom_fic)

        format = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        ' With a Nothing value, the file is still created but left empty.
        If valeur IsNot Nothing Then format.Serialize(donnees, valeur)

        donnees.Close()
    End Sub

End Module
