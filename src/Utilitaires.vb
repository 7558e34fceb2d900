''' <summary>
''' The hourly routines assume a non-leap year of 8760 hours. Each month ends at 24 × its cumulative
''' days, so January ends at 744, February at 1416 and December at 8760.
''' </summary>
Module Utilitaires

    ''' <summary>
    ''' Reads a delimited text file into caller-sized arrays. The first line after the LigneAEviter
    ''' skipped lines fills Entete, and later lines fill Tableau starting at row 0. Comma, semicolon
    ''' and tab all split fields and there is no quoting. Neither array is resized here, so they
    ''' must hold every line and field plus one extra Tableau row for the end-of-file pass.
    ''' </summary>
    Public Sub LectureFichierTexte(ByVal FileName As String, _
                                   ByRef Tableau As String(,), _
                                   ByRef Entete As String(), _
                                   ByRef NbreLigne As Integer, _
                                   ByRef NbreColonne As Integer, _
                                   ByRef message As String, ByRef LigneAEviter As Integer)

        ' FileName         - name of file from which data is read
        ' Tableau          - the Tableau where the read data are stored
        ' DataLine & <>    - reading diverses
        ' message          - error or warning message


        Dim DataLine As String
        Dim DataChar As Char
        Dim OneField As String
        Dim i As Integer
        Dim longueur As Integer
        Dim index As Integer
        Dim ligne As Integer
        Dim col As Integer

        NbreLigne = 0
        NbreColonne = 0

        'exit if file does not exist
        If Not System.IO.File.Exists(FileName) Then
            message = FileName + " does not exist."
            Exit Sub
        End If

        'lecture du fichier texte ds une StreamReader, appelé Fichier
        Using Fichier As System.IO.StreamReader = _
            New System.IO.StreamReader(FileName, System.Text.Encoding.Default)

            'sauter les lignes à éviter
            If LigneAEviter > 0 Then
                For i = 1 To LigneAEviter
                    DataLine = Fichier.ReadLine()
                Next
            End If

            ' The loop also runs once for the Nothing returned at end of file. Len(Nothing) is 0,
            ' so an empty field is stored in column 0 of the row after the last data row, and
            ' ligne is incremented one extra time.
            Do
                'Lecture d'une ligne
                DataLine = Fichier.ReadLine()

                longueur = Len(DataLine)     ' length of the current line
                col = 0                 ' column
                OneField = ""           ' A field is initialised and intended to receive a string
                index = 0               ' ligne du fichier .csv
                While index < longueur       ' parcourir la lgeur de la ligne

                    DataChar = DataLine(index)

                    'arrivée sur un caractère
                    Select Case DataChar
                        ' Each separator closes the current field, so a trailing separator yields
                        ' an empty last field.
                        Case ","c, ";"c, Chr(9)
                            'alimenter l'entete et le tableau
                            If ligne = 0 Then
                                Entete(col) = OneField
                            Else
                                Tableau(ligne - 1, col) = OneField
                            End If
                            col = col + 1
                            OneField = ""

                        Case Else
                            OneField = OneField & DataChar
                    End Select

                    index = index + 1

                End While

                'alimenter l'entete et le tableau
                If ligne = 0 Then
                    Entete(col) = OneField
                Else
                    Tableau(ligne - 1, col) = OneField
                End If
                ligne = ligne + 1
                ' NbreColonne is the highest field index seen on any line, so a line with 3 fields
                ' gives 2.
                If NbreColonne < col Then NbreColonne = col

            Loop While Not DataLine Is Nothing

            ' ligne counts the header, every data line and the extra end-of-file pass, hence -2.
            ' For example, a header plus 3 data lines gives ligne = 5 and NbreLigne = 3. An empty
            ' file gives -1.
            NbreLigne = ligne - 2 ' -2 car on a compté la ligne d'après, vide
            message = "OK"

        End Using

    End Sub

    ''' <summary>
    ''' Reads a tab-separated hourly weather file. The first line holds the city name in field 0 and
    ''' the latitude in field 1. Each later line holds hour, day, global irradiation, diffuse
    ''' irradiation, outside temperature, relative humidity and cold water temperature in fields 0
    ''' to 6. A failed check does not stop the read. Each failure overwrites message, so only the
    ''' last one is reported.
    ''' </summary>
    Public Sub LectureFichierMeteo(ByVal FileName As String, _
                                   ByRef NomVille As String, _
                                   ByRef Latitude As Single, _
                                   ByRef TempExtMoy As Single, _
                                   ByRef IrradGlobTot As Single, _
                                   ByRef Tableau As String(,), _
                                   ByRef Entete As String(), _
                                   ByRef NbreLigne As Integer, _
                                   ByRef NbreColonne As Integer, _
                                   ByRef message As String)

        ' Aim         : Importing freely formatted files (non standard) 
        '
        ' Arguments   :  FileName    - name of file from which data is read
        '                Tableau     - the Tableau where the read data are stored
        '                Entete      - the titles read
        '                NbreLigne   - number of meaningful lines in Tableau
        '                NbreColonne - max index of non empty columns in Tableau
        '                message     - message in return ( = "OK" if this was ok )

        NomVille = ""
        Latitude = 0
        TempExtMoy = 0
        IrradGlobTot = 0
        ' Tableau is reallocated to 8771 rows and 14 columns (0 to 13), so more than 14 fields on
        ' a line, or more than 8770 data lines, go past its bounds. Entete is not resized here and
        ' must hold every header field, at least indices 0 and 1.
        ReDim Tableau(8770, 13)
        NbreLigne = 0
        NbreColonne = 0
        message = "OK"


        Dim DataLine As String
        Dim DataChar As Char
        Dim OneField As String
        Dim longueur As Integer
        Dim index As Integer
        Dim ligne As Integer
        Dim col As Integer
        Dim Heure, Jour, IrradGlob, IrradDiff, TempExt, HumiditeRelat, TempEauFroide As Single


        'exit if file does not exist
        If Not System.IO.File.Exists(FileName) Then
            message = "ErreurFichier"
            Exit Sub
        End If

        'lecture du fichier texte ds une StreamReader, appelé Fichier
        Using Fichier As System.IO.StreamReader = _
        New System.IO.StreamReader(FileName, System.Text.Encoding.Default)

            Do
                'Lecture d'une ligne
                DataLine = Fichier.ReadLine()

                longueur = Len(DataLine)     ' length of the current line
                col = 0                 ' column
                OneField = ""           ' A field is initialised and intended to receive a string
                index = 0               ' ligne du fichier .xls

                While index < longueur       ' parcourir la lgeur de la ligne

                    DataChar = DataLine(index)

                    'arrivée sur un caractère
                    Select Case DataChar

                        Case Chr(9) 'tab entre les $
                            'alimenter l'entete et le tableau
                            If ligne = 0 Then
                                Entete(col) = OneField
                            Else
                                Tableau(ligne - 1, col) = OneField
                            End If
                            col = col + 1
                            OneField = ""

                        Case Else
                            OneField = OneField & DataChar
                    End Select

                    index = index + 1
                End While

                'alimenter l'entete et le tableau
                If ligne = 0 Then
                    Entete(col) = OneField
                Else
                    Tableau(ligne - 1, col) = OneField
                End If
                ligne = ligne + 1
                If NbreColonne < col Then NbreColonne = col



                'quelque soit le fichier météo, on a les colonnes dans l'ordre.

                'il faut recopier le nom de la ville et la latitude
                If ligne = 1 Then
                    ' This runs on the first pass only, when ligne has just become 1. A latitude
                    ' outside 30 to 75 inclusive, or one that is not numeric, sets
                    ' "ErreurLatitude". Convert.ToSingle follows the current culture throughout
                    ' this routine, so the file's decimal separator must match it.
                    NomVille = Entete(0)
                    Try
                        Latitude = Convert.ToSingle(Entete(1))
                        If Latitude > 75 Then message = "ErreurLatitude"
                        If Latitude < 30 Then message = "ErreurLatitude"
                    Catch ex As Exception
                        message = "ErreurLatitude"
                    End Try

                End If

                ' Only Tableau rows 0 to 8760 (ligne 2 to 8762) are checked, which is 8761 rows.
                ' With exactly 8761 data lines, the end-of-file pass has ligne = 8763 and is
                ' skipped. With fewer lines, that pass is checked, its empty hour field fails, and
                ' the line-count check after the loop then replaces the message.
                If ligne > 1 And ligne < 8763 Then

                    ' si première colonne premier chiffre est erroné
                    Try
                        ' The hour field must equal the row index, so the first data line holds 0
                        ' and the last checked line holds 8760.
                        Heure = Convert.ToSingle(Tableau(ligne - 2, 0))
                        If Heure <> ligne - 2 Then message = "ErreurSurColonneHeure"
                    Catch ex As Exception
                        message = "ErreurSurColonneHeure"
                    End Try

                    ' si deuxième colonne n'est pas inferieure à 365
                    Try
                        Jour = Convert.ToSingle(Tableau(ligne - 2, 1))
                        If Jour < 0 Then message = "ErreurSurColonneJour"
                        If Jour > 365 Then message = "ErreurSurColonneJour"
                    Catch ex As Exception
                        message = "ErreurSurColonneJour"
                    End Try

                    ' irradiation globale
                    Try
                        IrradGlob = Convert.ToSingle(Tableau(ligne - 2, 2))
                        If IrradGlob < 0 Then message = "ErreurSurColonneIrradGlob"
                        If IrradGlob > 1200 Then message = "ErreurSurColonneIrradGlob"
                        ' A value outside 0 to 1200 still enters the total. Only a value that
                        ' fails to convert is left out. The same applies to TempExt below.
                        IrradGlobTot = IrradGlobTot + IrradGlob
                    Catch ex As Exception
                        message = "ErreurSurColonneIrradGlob"
                    End Try

                    ' iradiation diffuse
                    Try
                        IrradDiff = Convert.ToSingle(Tableau(ligne - 2, 3))
                        If IrradDiff < 0 Then message = "ErreurSurColonneIrradDiffus"
                        If IrradDiff > 1200 Then message = "ErreurSurColonneIrradDiffus"
                    Catch ex As Exception
                        message = "ErreurSurColonneIrradDiffus"
                    End Try

                    ' temp ext
                    Try
                        TempExt = Convert.ToSingle(Tableau(ligne - 2, 4))
                        If TempExt < -15 Then message = "ErreurSurColonneTempExt"
                        If TempExt > 35 Then message = "ErreurSurColonneTempExt"
                        TempExtMoy = TempExtMoy + TempExt
                    Catch ex As Exception
                        message = "ErreurSurColonneTempExt"
                    End Try

                    ' humidité relative
                    Try
                        HumiditeRelat = Convert.ToSingle(Tableau(ligne - 2, 5))
                        If HumiditeRelat < 0 Then message = "ErreurSurColonneHumRelat"
                        If HumiditeRelat > 100 Then message = "ErreurSurColonneHumRelat"
                    Catch ex As Exception
                        message = "ErreurSurColonneHumRelat"
                    End Try

                    ' temp eau froide
                    Try
                        TempEauFroide = Convert.ToSingle(Tableau(ligne - 2, 6))
                        If TempEauFroide < 0 Then message = "ErreurSurColonneTempEauFroide"
                        If TempEauFroide > 30 Then message = "ErreurSurColonneTempEauFroide"
                    Catch ex As Exception
                        message = "ErreurSurColonneTempEauFroide"
                    End Try

                End If

            Loop While Not DataLine Is Nothing

            ' As in LectureFichierTexte, -2 removes the header and the end-of-file pass. Having
            ' fewer than 8761 data lines overrides any message set during the loop.
            NbreLigne = ligne - 2 ' -2 car on a compté la ligne d'après, vide
            If NbreLigne < 8761 Then message = "NombreLigneInsuffisant"
            ' For example, 8761 hours at 150 give 1314150 / 1000 = 1314.15.
            IrradGlobTot = IrradGlobTot / 1000

            If NbreLigne > 0 Then
                ' The mean divides by NbreLigne. That equals the number of summed rows only when
                ' the file has exactly 8761 data lines.
                TempExtMoy = TempExtMoy / NbreLigne
            End If


        End Using

    End Sub
    Public Sub ChercherRemplacerFichierTexte(ByVal FileName_Input As String, _
                                             ByVal FileName_Output As String, _
                                             ByVal Chercher As String, _
                                             ByVal Remplacer As String, _
                                             ByRef message As String)

        ' effectue un traitement de type chercher et remplacer dans un fichier texte.
        ' Crée un fichier de sortie FileName_Output
        ' Fournit un message de retour

        Dim DataLine, DataLine2 As String
        ' nbChangements counts lines that differ after replacement, not occurrences, so a line
        ' with three matches counts once. lineChanged counts lines written, whether changed or
        ' not.
        Dim nbChangements, lineChanged As Integer
        lineChanged = 0

        'exit if file does not exist
        If Not System.IO.File.Exists(FileName_Input) Then
            message = FileName_Input + " does not exist."
            Exit Sub
        End If

        ' Str puts a leading space before non-negative numbers, so 3 changes in 10 lines give " 3
        ' changements dans  10 lignes lues".
        nbChangements = 0

        Using Fichier As System.IO.StreamReader = _
            New System.IO.StreamReader(FileName_Input, System.Text.Encoding.Default)

            Using Fichier2 As System.IO.StreamWriter = _
                New System.IO.StreamWriter(FileName_Output, False, System.Text.Encoding.Default)

                ' Replacement ignores case (vbTextCompare). The final pass handles the Nothing
                ' returned at end of file. VB compares Nothing and "" as equal, so that pass is
                ' neither counted nor written.
                Do
                    'Lecture d'une ligne
                    DataLine = Fichier.ReadLine()
                    'traitement
                    DataLine2 = Replace(DataLine, Chercher, Remplacer, Compare:=vbTextCompare)
                    'Comptes chaiangement & Ecriture
                    If Not DataLine = DataLine2 Then nbChangements = nbChangements + 1
                    ' Blank lines also equal vbNullString, so they are dropped from the output and
                    ' left out of lineChanged.
                    If Not DataLine = vbNullString Then
                        Fichier2.WriteLine(DataLine2)
                        lineChanged = lineChanged + 1
                    End If


                    'suite de la boucle Do
                Loop While Not DataLine Is Nothing

                'message de retour
                message = Str(nbChangements) + " changements dans " _
                            + Str(lineChanged) + " lignes lues"

            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Writes the layout LectureFichierBinaire expects. NbreLigne and NbreColonne come first as
    ''' Int32. Then, column by column, come the header and NbreLigne cells, each as a
    ''' length-prefixed string. Columns run 0 to NbreColonne inclusive. message is never set here.
    ''' </summary>
    Public Sub SauveFichierBinaire(ByVal FileName As String, _
                                   ByRef Tableau As String(,), _
                                   ByRef Entete As String(), _
                                   ByRef NbreLigne As Integer, _
                                   ByRef NbreColonne As Integer, _
                                   ByRef message As String)

        ' FileMode.Create truncates an existing file. BinaryWriter.Write(String) throws on
        ' Nothing, so every header and cell in range must be assigned.
        Dim BinWriter As New System.IO.BinaryWriter(System.IO.File.Open(FileName, IO.FileMode.Create))

        Try
            BinWriter.Write(NbreLigne)
            BinWriter.Write(NbreColonne)

            For col = 0 To NbreColonne
                BinWriter.Write(Entete(col))
                For ligne = 0 To NbreLigne - 1
                    BinWriter.Write(Tableau(ligne, col))
                Next
            Next

        Finally
            ' Closing the writer also closes the file stream, even when a write throws.
            BinWriter.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Reads the SauveFichierBinaire layout in the same column-major order. Tableau and Entete are
    ''' filled in place, so they must already hold the NbreLigne rows and NbreColonne + 1 columns
    ''' stored in the file.
    ''' </summary>
    Public Sub LectureFichierBinaire(ByVal FileName As String, _
                                     ByRef Tableau As String(,), _
                                     ByRef Entete As String(), _
                                     ByRef NbreLigne As Integer, _
                                     ByRef NbreColonne As Integer, _
                                     ByRef message As String)

        Dim BinReader As New System.IO.BinaryReader(System.IO.File.Open(FileName, IO.FileMode.Open))

        Try
            Try
                BinReader.BaseStream.Seek(0, System.IO.SeekOrigin.Begin)

                'dimensions
                NbreLigne = BinReader.ReadInt32()
                NbreColonne = BinReader.ReadInt32()
                'read titles:

                For col = 0 To NbreColonne
                    Entete(col) = BinReader.ReadString()
                    For ligne = 0 To NbreLigne - 1
                        Tableau(ligne, col) = BinReader.ReadString()
                    Next
                Next
                message = "OK"

            Catch Excep As System.IO.EndOfStreamException
                message = "Fichier non conforme"
                Exit Sub
            End Try

        Finally
            BinReader.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Width and Height must be positive, because Bitmap rejects a zero size.
    ''' </summary>
    Public Sub CaptureImage(ByVal ctrl As System.Windows.Forms.Control, _
                            ByVal fileName As String)

        Dim bm As New Bitmap(ctrl.Width, ctrl.Height)
        ctrl.DrawToBitmap(bm, New Rectangle(0, 0, ctrl.Width, ctrl.Height))
        bm.Save(fileName.Replace("\"c, IO.Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Wmf)

    End Sub

    ''' <summary>
    ''' Accepts a number from MinValue to MaxValue inclusive. On success errorMessage becomes "",
    ''' and on failure it holds the first failed check. Texte must not be Nothing, because its
    ''' Length is read first. Convert.ToSingle follows the current culture, so the decimal separator
    ''' depends on it.
    ''' </summary>
    Public Function ValidationSaisie(ByVal Texte As String, _
                                     ByRef errorMessage As String, _
                                     ByVal MinValue As Single, _
                                     ByVal MaxValue As Single) As Boolean

        If Texte.Length = 0 Then
            errorMessage = "Une valeur est requise."
            Return False
        End If

        Dim value As Single
        Try
            value = Convert.ToSingle(Texte)
        Catch ex As Exception
            value = 0
            errorMessage = "La valeur saisie n'est pas une valeur numérique correcte."
            Return False
        End Try

        If value < MinValue Then
            errorMessage = "La valeur saisie doit être supérieure à " + Convert.ToString(MinValue) + "."
            Return False
        End If
        If value > MaxValue Then
            errorMessage = "La valeur saisie doit être inférieure à " + Convert.ToString(MaxValue) + "."
            Return False
        End If
        errorMessage = ""
        Return True

    End Function
    ''' <summary>
    ''' Makes the same checks as ValidationSaisie, then rejects a fractional value. The range is
    ''' checked first, so "0.5" with MinValue 1 reports the range message.
    ''' </summary>
    Public Function ValidationSaisieEntier(ByVal Texte As String, _
                                           ByRef errorMessage As String, _
                                           ByVal MinValue As Single, _
                                           ByVal MaxValue As Single) As Boolean

        If Texte.Length = 0 Then
            errorMessage = "Une valeur est requise."
            Return False
        End If

        Dim value As Single
        Try
            value = Convert.ToSingle(Texte)
        Catch ex As Exception
            value = 0
            errorMessage = "La valeur saisie n'est pas une valeur numérique correcte."
            Return False
        End Try

        If value < MinValue Then
            errorMessage = "La valeur saisie doit être supérieure à " + Convert.ToString(MinValue) + "."
            Return False
        End If
        If value > MaxValue Then
            errorMessage = "La valeur saisie doit être inférieure à " + Convert.ToString(MaxValue) + "."
            Return False
        End If
        ' Int rounds down, so any fractional part makes the two differ. For example, 2.5 gives 2
        ' and fails, while -3 gives -3 and passes.
        If value <> Int(value) Then
            errorMessage = "La valeur saisie doit être une valeur entière."
            Return False
        End If


        errorMessage = ""
        Return True

    End Function
    ''' <summary>
    ''' For a French month name, gives the days before the month starts and its length in a non-leap
    ''' year. For example, Mars gives 59 = 31 + 28, and December ends at 334 + 31 = 365. Integers
    ''' are stored into the ByRef String arguments as text. A name that matches none of the twelve
    ''' leaves both outputs unchanged.
    ''' </summary>
    Public Sub NbJoursMois(ByVal Mois As String, _
                           ByRef JoursCumules As String, _
                           ByRef JoursParMois As String)

        If Mois = "Janvier" Then
            JoursCumules = 0
            JoursParMois = 31
        End If

        If Mois = "Février" Then
            JoursCumules = 31
            JoursParMois = 28
        End If

        If Mois = "Mars" Then
            JoursCumules = 59
            JoursParMois = 31
        End If

        If Mois = "Avril" Then
            JoursCumules = 90
            JoursParMois = 30
        End If

        If Mois = "Mai" Then
            JoursCumules = 120
            JoursParMois = 31
        End If

        If Mois = "Juin" Then
            JoursCumules = 151
            JoursParMois = 30
        End If

        If Mois = "Juillet" Then
            JoursCumules = 181
            JoursParMois = 31
        End If

        If Mois = "Août" Then
            JoursCumules = 212
            JoursParMois = 31
        End If

        If Mois = "Septembre" Then
            JoursCumules = 243
            JoursParMois = 30
        End If

        If Mois = "Octobre" Then
            JoursCumules = 273
            JoursParMois = 31
        End If

        If Mois = "Novembre" Then
            JoursCumules = 304
            JoursParMois = 30
        End If

        If Mois = "Décembre" Then
            JoursCumules = 334
            JoursParMois = 31
        End If

    End Sub

    ''' <summary>
    ''' Hours are indexed 1 to 8760, so Temp(0) is ignored and Temp needs at least 8761 elements.
    ''' Each month starts at 24 × the cumulative days before it + 1, so March starts at 59 × 24 + 1
    ''' = 1417.
    ''' </summary>
    Public Sub SommeMensuelle(ByVal Temp() As Single, _
                              ByRef ValJanv As Single, _
                              ByRef ValFeb As Single, _
                              ByRef ValMar As Single, _
                              ByRef ValAvr As Single, _
                              ByRef ValMai As Single, _
                              ByRef ValJuin As Single, _
                              ByRef ValJuil As Single, _
                              ByRef ValAout As Single, _
                              ByRef ValSep As Single, _
                              ByRef ValOct As Single, _
                              ByRef ValNov As Single, _
                              ByRef ValDec As Single)

        ValJanv = 0
        ValFeb = 0
        ValMar = 0
        ValAvr = 0
        ValMai = 0
        ValJuin = 0
        ValJuil = 0
        ValAout = 0
        ValSep = 0
        ValOct = 0
        ValNov = 0
        ValDec = 0

        'janvier
        For i As Integer = 1 To 744
            ValJanv = Temp(i) + ValJanv
        Next

        'février
        For i As Integer = 745 To 1416
            ValFeb = Temp(i) + ValFeb
        Next

        'mars
        For i As Integer = 1417 To 2160
            ValMar = Temp(i) + ValMar
        Next

        'avril
        For i As Integer = 2161 To 2880
            ValAvr = Temp(i) + ValAvr
        Next

        'mai
        For i As Integer = 2881 To 3624
            ValMai = Temp(i) + ValMai
        Next

        'juin
        For i As Integer = 3625 To 4344
            ValJuin = Temp(i) + ValJuin
        Next

        'juillet
        For i As Integer = 4345 To 5088
            ValJuil = Temp(i) + ValJuil
        Next

        'août
        For i As Integer = 5089 To 5832
            ValAout = Temp(i) + ValAout
        Next

        'septembre
        For i As Integer = 5833 To 6552
            ValSep = Temp(i) + ValSep
        Next

        'octobre
        For i As Integer = 6553 To 7296
            ValOct = Temp(i) + ValOct
        Next

        'novembre
        For i As Integer = 7297 To 8016
            ValNov = Temp(i) + ValNov
        Next

        'décembre
        For i As Integer = 8017 To 8760
            ValDec = Temp(i) + ValDec
        Next

    End Sub

    ''' <summary>
    ''' Sets P(i) = Temp(i) × the value of the month containing hour i. Unlike SommeMensuelle,
    ''' January starts at index 0, so indices 0 to 8760 are written and Temp and P must each hold at
    ''' least 8761 elements. P is filled in place. The i argument only serves as the loop counter,
    ''' and the value passed in is discarded.
    ''' </summary>
    Public Sub ValAnnuellesDepuisMensuelles(ByVal i As Single, _
                                            ByVal Temp() As Single, _
                                            ByVal ValJanv As Single, _
                                            ByVal ValFeb As Single, _
                                            ByVal ValMar As Single, _
                                            ByVal ValAvr As Single, _
                                            ByVal ValMai As Single, _
                                            ByVal ValJuin As Single, _
                                            ByVal ValJuil As Single, _
                                            ByVal ValAout As Single, _
                                            ByVal ValSep As Single, _
                                            ByVal ValOct As Single, _
                                            ByVal ValNov As Single, _
                                            ByVal ValDec As Single, _
                                            ByRef P() As Single)

        i = 0 ' Heure depuis le 01 janvier 0:00

        'janvier
        For i = 0 To 744                  'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValJanv     'Puissance à un instant t
        Next

        'février
        For i = 745 To 1416 'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValFeb     'Puissance à un instant t
        Next

        'mars
        For i = 1417 To 2160            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValMar     'Puissance à un instant t
        Next

        'avril
        For i = 2161 To 2880            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValAvr    'Puissance à un instant t
        Next

        'mai
        For i = 2881 To 3624            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValMai     'Puissance à un instant t
        Next

        'juin
        For i = 3625 To 4344            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValJuin   'Puissance à un instant t
        Next

        'juillet
        For i = 4345 To 5088            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValJuil    'Puissance à un instant t
        Next

        'août
        For i = 5089 To 5832           'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValAout    'Puissance à un instant t
        Next

        'septembre
        For i = 5833 To 6552           'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValSep   'Puissance à un instant t
        Next

        'octobre
        For i = 6553 To 7296            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValOct   'Puissance à un instant t
        Next

        'novembre
        For i = 7297 To 8016            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValNov  'Puissance à un instant t
        Next

        'décembre
        For i = 8017 To 8760            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp(i) * ValDec   'Puissance à un instant t
        Next

    End Sub
    ''' <summary>
    ''' Uses the same split as ValAnnuellesDepuisMensuelles, but Temp is a scalar, so P is constant
    ''' within each month.
    ''' </summary>
    Public Sub ValAnnuellesDepuisMensuelles2(ByVal i As Single, _
                                            ByVal Temp As Single, _
                                            ByVal ValJanv As Single, _
                                            ByVal ValFeb As Single, _
                                            ByVal ValMar As Single, _
                                            ByVal ValAvr As Single, _
                                            ByVal ValMai As Single, _
                                            ByVal ValJuin As Single, _
                                            ByVal ValJuil As Single, _
                                            ByVal ValAout As Single, _
                                            ByVal ValSep As Single, _
                                            ByVal ValOct As Single, _
                                            ByVal ValNov As Single, _
                                            ByVal ValDec As Single, _
                                            ByRef P() As Single)

        i = 0 ' Heure depuis le 01 janvier 0:00

        'janvier
        For i = 0 To 744                  'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValJanv     'Puissance à un instant t
        Next

        'février
        For i = 745 To 1416 'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValFeb     'Puissance à un instant t
        Next

        'mars
        For i = 1417 To 2160            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValMar     'Puissance à un instant t
        Next

        'avril
        For i = 2161 To 2880            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValAvr    'Puissance à un instant t
        Next

        'mai
        For i = 2881 To 3624            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValMai     'Puissance à un instant t
        Next

        'juin
        For i = 3625 To 4344            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValJuin   'Puissance à un instant t
        Next

        'juillet
        For i = 4345 To 5088            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValJuil    'Puissance à un instant t
        Next

        'août
        For i = 5089 To 5832           'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValAout    'Puissance à un instant t
        Next

        'septembre
        For i = 5833 To 6552           'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValSep   'Puissance à un instant t
        Next

        'octobre
        For i = 6553 To 7296            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValOct   'Puissance à un instant t
        Next

        'novembre
        For i = 7297 To 8016            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValNov  'Puissance à un instant t
        Next

        'décembre
        For i = 8017 To 8760            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            P(i) = Temp * ValDec   'Puissance à un instant t
        Next

    End Sub
    ''' <summary>
    ''' Spreads each monthly value V over its hours with an hourly profile: P(i) = 12.5 × V + 700 ×
    ''' V × coeffHeureECS(h) / SumCoeffHeureECS, where h is the hour of the day in 1 to 24. It
    ''' writes the same index range, 0 to 8760, as ValAnnuellesDepuisMensuelles. SumCoeffHeureECS
    ''' must not be zero, because Single division by zero yields infinity or NaN rather than an
    ''' exception.
    ''' </summary>
    Public Sub ValAnnuellesDepuisMensuelles3(ByVal i As Single, _
                                            ByVal SumCoeffHeureECS As Single, _
                                            ByVal ValJanv As Single, _
                                            ByVal ValFeb As Single, _
                                            ByVal ValMar As Single, _
                                            ByVal ValAvr As Single, _
                                            ByVal ValMai As Single, _
                                            ByVal ValJuin As Single, _
                                            ByVal ValJuil As Single, _
                                            ByVal ValAout As Single, _
                                            ByVal ValSep As Single, _
                                            ByVal ValOct As Single, _
                                            ByVal ValNov As Single, _
                                            ByVal ValDec As Single, _
                                            ByRef P() As Single)

        ' Indices 1 to 24 hold one factor per hour of the day. Indices 0 and 25 stay 0 and are
        ' never read, because the hour computed below is always 1 to 24. The 24 values add up to
        ' 24.0000004. If that sum is passed as SumCoeffHeureECS, any 24 consecutive hours of P
        ' total 300 × V + 700 × V = 1000 × V.
        Dim coeffHeureECS(25) As Single
        coeffHeureECS(1) = 0.44294167
        coeffHeureECS(2) = 0.43294168
        coeffHeureECS(3) = 0.43294168
        coeffHeureECS(4) = 0.43294168
        coeffHeureECS(5) = 0.43294168
        coeffHeureECS(6) = 1.8720417
        coeffHeureECS(7) = 1.8720417
        coeffHeureECS(8) = 1.2929417
        coeffHeureECS(9) = 0.8629417
        coeffHeureECS(10) = 1.2929417
        coeffHeureECS(11) = 1.7329416
        coeffHeureECS(12) = 0.43294168
        coeffHeureECS(13) = 0.8629417
        coeffHeureECS(14) = 0.8629417
        coeffHeureECS(15) = 0.8629417
        coeffHeureECS(16) = 0.43294168
        coeffHeureECS(17) = 1.7329416
        coeffHeureECS(18) = 0.8629417
        coeffHeureECS(19) = 1.8720417
        coeffHeureECS(20) = 1.8720417
        coeffHeureECS(21) = 1.8059417
        coeffHeureECS(22) = 0.43294168
        coeffHeureECS(23) = 0.43294168
        coeffHeureECS(24) = 0.43294168


        i = 0 ' Heure depuis le 01 janvier 0:00

        Dim heure As Integer
        Dim heure2 As Integer


        'janvier
        For i = 0 To 744                  'quand on passe chaque heure : ANNEE NON BISSEXTILE
            ' IEEERemainder returns i - 48 × round(i / 48), with halves rounded to even, so the
            ' result lies in -24 to 24. The branches turn that into i mod 24, with multiples of 24
            ' giving 24 instead of 0. For example, i = 1 gives 1, i = 24 gives +24 and i = 72
            ' gives -24, and both of those map to 24. Also, i = 25 gives -23, which maps to 1, and
            ' i = 48 gives 0, which maps to 24.
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            ' In this formula the 1000 / 24 and the * 24 cancel. With SumCoeffHeureECS = 24 and V
            ' = 10, hour 1 gives 125 + 7000 × 0.44294167 / 24 ≈ 125 + 129.19 = 254.19.
            P(i) = 12.5 * ValJanv + 0.7 * ValJanv * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

        'février
        For i = 745 To 1416 'quand on passe chaque heure : ANNEE NON BISSEXTILE
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            P(i) = 12.5 * ValFeb + 0.7 * ValFeb * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

        'mars
        For i = 1417 To 2160            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            P(i) = 12.5 * ValMar + 0.7 * ValMar * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

        'avril
        For i = 2161 To 2880            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            P(i) = 12.5 * ValAvr + 0.7 * ValAvr * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

        'mai
        For i = 2881 To 3624            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            P(i) = 12.5 * ValMai + 0.7 * ValMai * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

        'juin
        For i = 3625 To 4344            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            P(i) = 12.5 * ValJuin + 0.7 * ValJuin * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

        'juillet
        For i = 4345 To 5088            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            P(i) = 12.5 * ValJuil + 0.7 * ValJuil * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

        'août
        For i = 5089 To 5832           'quand on passe chaque heure : ANNEE NON BISSEXTILE
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            P(i) = 12.5 * ValAout + 0.7 * ValAout * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

        'septembre
        For i = 5833 To 6552           'quand on passe chaque heure : ANNEE NON BISSEXTILE
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            P(i) = 12.5 * ValSep + 0.7 * ValSep * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

        'octobre
        For i = 6553 To 7296            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            P(i) = 12.5 * ValOct + 0.7 * ValOct * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

        'novembre
        For i = 7297 To 8016            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            P(i) = 12.5 * ValNov + 0.7 * ValNov * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

        'décembre
        For i = 8017 To 8760            'quand on passe chaque heure : ANNEE NON BISSEXTILE
            heure = Math.IEEERemainder(i, 48)
            If heure > 0 Then
                heure2 = heure
            ElseIf heure = -24 Then
                heure2 = -heure
            Else
                heure2 = 24 + heure
            End If
            P(i) = 12.5 * ValDec + 0.7 * ValDec * 1000 / 24 * coeffHeureECS(heure2) * 24 / SumCoeffHeureECS   'Puissance à un instant t En Wh (à diviser par 1000)
        Next

    End Sub
    ''' <summary>
    ''' Counts, per month, the hours 1 to 8760 whose value is exactly 1. Any other value, such as 2
    ''' or 0.5, is ignored. The count is then divided by 24, which can leave a fraction: 36 such
    ''' hours give 1.5.
    ''' </summary>
    Public Sub NbJoursChauffeParMois(ByVal Temp() As Single, _
                              ByRef ValJanv As Single, _
                              ByRef ValFeb As Single, _
                              ByRef ValMar As Single, _
                              ByRef ValAvr As Single, _
                              ByRef ValMai As Single, _
                              ByRef ValJuin As Single, _
                              ByRef ValJuil As Single, _
                              ByRef ValAout As Single, _
                              ByRef ValSep As Single, _
                              ByRef ValOct As Single, _
                              ByRef ValNov As Single, _
                              ByRef ValDec As Single)

        ValJanv = 0
        ValFeb = 0
        ValMar = 0
        ValAvr = 0
        ValMai = 0
        ValJuin = 0
        ValJuil = 0
        ValAout = 0
        ValSep = 0
        ValOct = 0
        ValNov = 0
        ValDec = 0

        'janvier
        For i As Integer = 1 To 744
            If Temp(i) = 1 Then ValJanv = Temp(i) + ValJanv
        Next

        'février
        For i As Integer = 745 To 1416
            If Temp(i) = 1 Then ValFeb = Temp(i) + ValFeb
        Next

        'mars
        For i As Integer = 1417 To 2160
            If Temp(i) = 1 Then ValMar = Temp(i) + ValMar
        Next

        'avril
        For i As Integer = 2161 To 2880
            If Temp(i) = 1 Then ValAvr = Temp(i) + ValAvr

        Next

        'mai
        For i As Integer = 2881 To 3624
            If Temp(i) = 1 Then ValMai = Temp(i) + ValMai
        Next

        'juin
        For i As Integer = 3625 To 4344
            If Temp(i) = 1 Then ValJuin = Temp(i) + ValJuin
        Next

        'juillet
        For i As Integer = 4345 To 5088
            If Temp(i) = 1 Then ValJuil = Temp(i) + ValJuil
        Next

        'août
        For i As Integer = 5089 To 5832
            If Temp(i) = 1 Then ValAout = Temp(i) + ValAout
        Next

        'septembre
        For i As Integer = 5833 To 6552
            If Temp(i) = 1 Then ValSep = Temp(i) + ValSep
        Next

        'octobre
        For i As Integer = 6553 To 7296
            If Temp(i) = 1 Then ValOct = Temp(i) + ValOct
        Next

        'novembre
        For i As Integer = 7297 To 8016
            If Temp(i) = 1 Then ValNov = Temp(i) + ValNov
        Next

        'décembre
        For i As Integer = 8017 To 8760
            If Temp(i) = 1 Then ValDec = Temp(i) + ValDec
        Next

        'retranscription en jours complets
        ValJanv = ValJanv / 24
        ValFeb = ValFeb / 24
        ValMar = ValMar / 24
        ValAvr = ValAvr / 24
        ValMai = ValMai / 24
        ValJuin = ValJuin / 24
        ValJuil = ValJuil / 24
        ValAout = ValAout / 24
        ValSep = ValSep / 24
        ValOct = ValOct / 24
        ValNov = ValNov / 24
        ValDec = ValDec / 24

    End Sub

End Module
