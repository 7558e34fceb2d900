' Plain stand-in for the compiled simulation model dymosim.exe, which cannot be had on these
' machines. OCaSim (Principal_Calcul.vb, CalculsDymola) starts it with the working directory set to
' Calcul\. It reads dsin.txt, meteo3.txt and Besoin.txt from there, simulates the year with the
' plain energy balance of Modele.vb and writes PerformanceSysteme.txt for
' Affichage_resultats_DYMOLA. Exit code 0 on success, 1 when an input file is missing, 2 when an
' input cannot be read.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Text

Module Dymosim

    ''' <summary>Données météo horaires de meteo3.txt, une case par heure (0 à 8760).</summary>
    Public Class DonneesMeteo
        Public IrradGlob As Double()   ' irradiation globale horizontale [W/m²]
        Public IrradDiff As Double()   ' irradiation diffuse horizontale [W/m²]
        Public TempExt As Double()     ' température extérieure [°C]
        Public Latitude As Double      ' latitude de l'en-tête (si dsin.txt n'en donne pas)
    End Class

    ''' <summary>Besoin horaire du réseau lu dans Besoin.txt, une case par heure.</summary>
    Public Class DonneesBesoin
        Public Tdepart As Double()     ' température de départ réseau [°C]
        Public Tretour As Double()     ' température de retour réseau [°C]
        Public Debit As Double()       ' débit réseau [kg/h]
    End Class

    ' En-tête de PerformanceSysteme.txt : le temps puis les 13 cumuls lus par
    ' Affichage_resultats_DYMOLA, dans cet ordre (14 champs, pas plus : EnteteResultats(13)).
    Private ReadOnly NomsColonnes As String() = {"Temps", "Irr", "Energie_Capteur", "Energie_solaire_Eff",
        "Energie_solaire_Utile", "Energie_Appoint", "Energie_Appoint_Bois", "Energie_Appoint_Gaz",
        "Energie_Fournie", "Energie_Pertes_Ballon", "Energie_Pertes_Tuyaux_Solaire", "Energie_Besoin",
        "Surchauffe", "CO2_evite"}

    Private ReadOnly Blancs As Char() = {" "c, ControlChars.Tab}

    Function Main() As Integer
        For Each nom In {"dsin.txt", "meteo3.txt", "Besoin.txt"}
            If Not File.Exists(nom) Then
                Console.Error.WriteLine("dymosim : fichier d'entrée absent : " & Path.Combine(Directory.GetCurrentDirectory(), nom))
                Return 1
            End If
        Next

        Try
            Dim parametres = LectureDsin("dsin.txt")
            Dim meteo = LectureMeteo("meteo3.txt")
            Dim besoin = LectureBesoin("Besoin.txt")

            Dim centrale As New CentraleSolaire(parametres, meteo, besoin)
            Dim lignes = centrale.Simuler(ValeurObligatoire(parametres, "StartTime"),
                                          ValeurObligatoire(parametres, "StopTime"),
                                          ValeurObligatoire(parametres, "Increment"))
            EcriturePerformance("PerformanceSysteme.txt", lignes)
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("dymosim : " & ex.Message)
            Return 2
        End Try
    End Function

    ''' <summary>
    ''' Lit un nombre écrit avec un point ou une virgule décimale : OCaSim écrit avec
    ''' Convert.ToString, donc selon la culture du poste ("0,78" sur un poste français).
    ''' </summary>
    Public Function LireNombre(ByVal texte As String, ByRef valeur As Double) As Boolean
        Return Double.TryParse(texte.Replace(","c, "."c), NumberStyles.Float, CultureInfo.InvariantCulture, valeur)
    End Function

    ''' <summary>Valeur d'un paramètre de dsin.txt, ou la valeur par défaut s'il est absent.</summary>
    Public Function Valeur(ByVal parametres As Dictionary(Of String, Double), ByVal nom As String, ByVal defaut As Double) As Double
        Dim v As Double
        If parametres.TryGetValue(nom, v) Then Return v
        Return defaut
    End Function

    ''' <summary>Valeur d'un paramètre que le modèle ne peut pas deviner.</summary>
    Public Function ValeurObligatoire(ByVal parametres As Dictionary(Of String, Double), ByVal nom As String) As Double
        Dim v As Double
        If parametres.TryGetValue(nom, v) Then Return v
        Throw New InvalidDataException("paramètre '" & nom & "' absent de dsin.txt")
    End Function

    ''' <summary>
    ''' Lit dsin.txt : chaque ligne "champs # Nom [commentaire]" donne une valeur. Une ligne à un
    ''' seul champ (bloc d'expérience : StartTime, StopTime, Increment...) donne ce champ ; une
    ''' ligne de table à six champs ("-1 valeur min max catégorie drapeaux") donne le deuxième.
    ''' Les autres lignes (en-têtes, commentaires, lignes de table dont la valeur est vide, que
    ''' ecriture_dsin_dymola écrit pour deux espaces de suite dans thetaL) sont ignorées.
    ''' </summary>
    Private Function LectureDsin(ByVal fichier As String) As Dictionary(Of String, Double)
        Dim parametres As New Dictionary(Of String, Double)(StringComparer.OrdinalIgnoreCase)
        For Each ligne In File.ReadAllLines(fichier, Encoding.Default)
            Dim diese = ligne.IndexOf("#"c)
            If diese < 0 Then Continue For
            ' Le nom est le premier mot après # ; la suite de la ligne est un commentaire.
            Dim mots = ligne.Substring(diese + 1).Split(Blancs, StringSplitOptions.RemoveEmptyEntries)
            Dim champs = ligne.Substring(0, diese).Split(Blancs, StringSplitOptions.RemoveEmptyEntries)
            If mots.Length = 0 Then Continue For
            Dim nom = mots(0)
            Dim v As Double
            If champs.Length = 1 AndAlso LireNombre(champs(0), v) Then
                parametres(nom) = v
            ElseIf champs.Length = 6 AndAlso LireNombre(champs(1), v) Then
                parametres(nom) = v
            End If
        Next
        Return parametres
    End Function

    ''' <summary>
    ''' Lit meteo3.txt : une ligne "nom TAB latitude", puis une ligne par heure séparée par des
    ''' tabulations : heure, jour, globale, diffuse [W/m²], Text [°C], HR [%], T eau froide [°C].
    ''' </summary>
    Private Function LectureMeteo(ByVal fichier As String) As DonneesMeteo
        Dim lignes = File.ReadAllLines(fichier, Encoding.Default)
        Dim meteo As New DonneesMeteo
        Dim entete = lignes(0).Split(ControlChars.Tab)
        If entete.Length > 1 Then LireNombre(entete(1).Trim(), meteo.Latitude)

        Dim glob As New List(Of Double), diff As New List(Of Double), text As New List(Of Double)
        For i = 1 To lignes.Length - 1
            Dim champs = lignes(i).Split({ControlChars.Tab, " "c, ";"c}, StringSplitOptions.RemoveEmptyEntries)
            If champs.Length = 0 Then Continue For
            Dim g, d, t As Double
            If champs.Length < 5 OrElse Not (LireNombre(champs(2), g) AndAlso LireNombre(champs(3), d) AndAlso LireNombre(champs(4), t)) Then
                Throw New InvalidDataException("meteo3.txt, ligne " & (i + 1) & " illisible : " & lignes(i))
            End If
            glob.Add(Math.Max(0, g))
            diff.Add(Math.Min(Math.Max(0, d), Math.Max(0, g)))
            text.Add(t)
        Next
        If glob.Count < 8760 Then Throw New InvalidDataException("meteo3.txt : " & glob.Count & " heures lues, 8760 au moins attendues")
        meteo.IrradGlob = glob.ToArray()
        meteo.IrradDiff = diff.ToArray()
        meteo.TempExt = text.ToArray()
        Return meteo
    End Function

    ''' <summary>
    ''' Lit Besoin.txt : "#1", "double Besoin(8761,4) ...", puis une ligne par heure séparée par des
    ''' espaces : temps [s], température de départ [°C], de retour [°C], débit [kg/h].
    ''' </summary>
    Private Function LectureBesoin(ByVal fichier As String) As DonneesBesoin
        Dim tdep As New List(Of Double), tret As New List(Of Double), debit As New List(Of Double)
        Dim numero = 0
        For Each ligne In File.ReadAllLines(fichier, Encoding.Default)
            numero += 1
            Dim texte = ligne.Trim()
            If texte = "" OrElse texte.StartsWith("#") OrElse texte.StartsWith("double") Then Continue For
            Dim champs = texte.Split({" "c, ControlChars.Tab, ";"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim a, b, c As Double
            If champs.Length < 4 OrElse Not (LireNombre(champs(1), a) AndAlso LireNombre(champs(2), b) AndAlso LireNombre(champs(3), c)) Then
                Throw New InvalidDataException("Besoin.txt, ligne " & numero & " illisible : " & ligne)
            End If
            tdep.Add(a)
            tret.Add(b)
            debit.Add(Math.Max(0, c))
        Next
        If tdep.Count < 8760 Then Throw New InvalidDataException("Besoin.txt : " & tdep.Count & " heures lues, 8760 au moins attendues")
        Return New DonneesBesoin With {.Tdepart = tdep.ToArray(), .Tretour = tret.ToArray(), .Debit = debit.ToArray()}
    End Function

    ''' <summary>
    ''' Écrit PerformanceSysteme.txt : une ligne d'en-tête puis une ligne par fin de mois, champs
    ''' séparés par une seule espace, sans espace en début ni en fin de ligne. Les valeurs sont
    ''' des entiers : OCaSim les relit avec Convert.ToSingle dans la culture du poste, où un point
    ''' décimal ne passerait pas. Énergies en kWh (OCaSim divise par 1000 pour afficher des MWh),
    ''' Surchauffe en heures, CO2_evite en kg.
    ''' </summary>
    Private Sub EcriturePerformance(ByVal fichier As String, ByVal lignes As List(Of Double()))
        Using sortie As New StreamWriter(fichier, False, New UTF8Encoding(False))
            sortie.NewLine = ControlChars.CrLf
            sortie.WriteLine(String.Join(" ", NomsColonnes))
            For Each valeurs In lignes
                Dim champs(valeurs.Length - 1) As String
                For j = 0 To valeurs.Length - 1
                    champs(j) = Math.Round(valeurs(j)).ToString("0", CultureInfo.InvariantCulture)
                Next
                sortie.WriteLine(String.Join(" ", champs))
            Next
        End Using
    End Sub

End Module
