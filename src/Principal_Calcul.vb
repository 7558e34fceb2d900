' Runs the simulation engine for the current project and shows its yearly results on the form. The
' click handler writes the demand file and then calls CalculsDymola. CalculsDymola serializes the
' project to XML, writes dsin.txt from the project, the selected collector and the weather
' station, and clears the result display. It then stages the weather data as meteo3.txt, starts
' dymosim.exe in Directory_Calcul and polls until the process exits. Only exit code 0 leads to
' reading PerformanceSysteme.txt into Resultat, refreshing the grids and charts, and running the
' economic calculation; the cleanup of unneeded files runs in every case.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Text

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds dsin.txt in Directory_Calcul and overwrites any earlier copy. The file is the header
    ''' resource, then one line per scalar parameter, then the middle resource, the two
    ''' incidence-angle tables, and the end resource. Each parameter line has its value in the
    ''' second column and the variable name after "#". Most of the other columns are fixed text that
    ''' must keep the layout used by the resource blocks. Some values are rescaled on the way out:
    ''' pipe and insulation sizes are divided by 1000, collector capacity is multiplied by 1000, and
    ''' backup power is multiplied by 1,000,000.
    ''' </summary>
    Private Sub ecriture_dsin_dymola()
        'écriture du fichier dsin (conditions initiales dymola)
        FileName_tmp = Directory_Calcul & "dsin.txt"



        ' False means the file is truncated rather than appended to, and Encoding.Default writes
        ' with the system's ANSI code page. The Finally block closes the writer even when a lookup
        ' below throws, so a partly written file can remain on disk.
        Dim sw As New StreamWriter(FileName_tmp, False, Encoding.Default)
        Try
            Dim tampon As String
            Dim i As Integer

            ' The header resource is written verbatim. The extra line break makes sure the first
            ' parameter line starts on a line of its own.
            sw.Write(My.Resources.new_beginDSIN)
            sw.WriteLine()

            tampon = "  -1       0      0       0      1   281   # StandAlone "
            sw.WriteLine(tampon)
            tampon = " -1 2.9314999999999998E+002       0                 1.0000000000000000E+100  1   280   # TemperatureINI"
            sw.WriteLine(tampon)
            tampon = " -1 2.9314999999999998E+002       0                 1.0000000000000000E+100  1   280   # TemperatureAMB"
            sw.WriteLine(tampon)
            tampon = " -1      30                       0                       0                  1   280   # DebitUnit"
            sw.WriteLine(tampon)
            tampon = " -1       1                       0                       0                  1   282   # NbLogement"
            sw.WriteLine(tampon)
            ' The latitude and longitude come from the weather station picked in StationMeteo. If
            ' nothing is selected, SelectedIndex is -1 and the lookup throws. Convert.ToString
            ' formats numbers with the current culture, so the decimal separator written here
            ' follows the system settings.
            tampon = "  -1 " & Convert.ToString(Meteos(StationMeteo.SelectedIndex).Latitude) & "    0     0    1   280   # Latitude"
            sw.WriteLine(tampon)
            tampon = "  -1  " & Convert.ToString(Meteos(StationMeteo.SelectedIndex).Longitude) & "   0  0  1  280   # Longitude"
            sw.WriteLine(tampon)
            tampon = "  -1  3600  0  0  1  280   # TimeZone"
            sw.WriteLine(tampon)



            ' The total aperture is SEntree multiplied by Nombre. For example, 2.5 and 4 are
            ' written as 10.
            tampon = " -1 " & Convert.ToString(Project.Collector.SEntree * Project.Collector.Nombre) & " 0 0 1 280 # Surface "
            sw.WriteLine(tampon)
            tampon = " -1 " & Convert.ToString(Project.Collector.eta0_SE) & " 0  0 1 280  # eta0 "
            sw.WriteLine(tampon)
            tampon = " -1 " & Convert.ToString(Project.Collector.a1_SE) & " 0  0 1 280   # a1 "
            sw.WriteLine(tampon)
            tampon = " -1 " & Convert.ToString(Project.Collector.a2_SE) & " 0  0 1 280   # a2 "
            sw.WriteLine(tampon)
            tampon = " -1 " & Convert.ToString(Project.Collector.b0) & " 0  0 1 280   # b0 "
            sw.WriteLine(tampon)


            tampon = " -1      " & Convert.ToString(Project.Collector.Slope) & "      0     0      1   280   # Tilt "
            sw.WriteLine(tampon)
            tampon = " -1       " & Convert.ToString(Project.Collector.Azim) & "      0     0      1   280   # Azimuth"
            sw.WriteLine(tampon)

            tampon = "  -1 " & Convert.ToString(Project.Solar_loop.Ltuyaux) & " 0 0 1 280   # LongueurAller "
            sw.WriteLine(tampon)
            ' Dtuyaux and Eisolant are divided by 1000 before writing. For example, 22 is written
            ' as 0.022.
            tampon = "   -1 " & Convert.ToString(Project.Solar_loop.Dtuyaux / 1000) & "     0     0     1   280   # Diametre "
            sw.WriteLine(tampon)
            tampon = "   -1 " & Convert.ToString(Project.Solar_loop.Eisolant / 1000) & "     0     0     1   280   # EpaisseurIsolant "
            sw.WriteLine(tampon)
            tampon = " -1 " & Convert.ToString(Project.Solar_loop.Kisolant) & " 0 0 1 280   # Lambda "
            sw.WriteLine(tampon)


            tampon = "-1 3.7314999999999998E+002 0 1.0000000000000000E+100 1 280 # TemperatureMAX "
            sw.WriteLine(tampon)
            tampon = "  -1 3800 0 0 1 280 # cp_fluid "
            sw.WriteLine(tampon)

            ' C_SE is multiplied by 1000. For example, 7.5 is written as 7500.
            tampon = "   -1    " & Convert.ToString(Project.Collector.C_SE * 1000) & "      0        0       1   280   # CcaptUnit "
            sw.WriteLine(tampon)
            ' Lines whose first column is 0 take no value from the project and are written as
            ' fixed text.
            tampon = "    0       0       0       0      6   256   # Ccapt "
            sw.WriteLine(tampon)
            tampon = "    0       0       0       0      6   256   # Cfluid "
            sw.WriteLine(tampon)
            tampon = "  0       0     0          0                  6   256   # Ctot "
            sw.WriteLine(tampon)

            tampon = " -1     700     0          0                  1   280   # PmaxCapt "
            sw.WriteLine(tampon)
            tampon = " -1       3     0          0                  1   280   # DTech "
            sw.WriteLine(tampon)
            tampon = "  0       0     0          0                  6   256   # UA "
            sw.WriteLine(tampon)

            tampon = "  -1 2.2105260001E+001     0      0       1   280   # DTsol "
            sw.WriteLine(tampon)
            tampon = "  0      0      0          0                  6   256   # Psol "
            sw.WriteLine(tampon)
            tampon = " -1 " & Convert.ToString(Project.Tank.Vbal) & "    0    0     1   280   # VolumeTank "
            sw.WriteLine(tampon)
            tampon = " -1 " & Convert.ToString(Project.Tank.Hbal) & "    0    0     1   280   # Height "
            sw.WriteLine(tampon)
            tampon = " -1 " & Convert.ToString(Project.Tank.EisolantBal / 1000) & "    0    0   1   280   # EpaisseurIsolantTank "
            sw.WriteLine(tampon)
            tampon = " -1 " & Convert.ToString(Project.Tank.KisolantBal) & "    0    0   1   280   # LambdaTank "
            sw.WriteLine(tampon)
            tampon = "   0  4  0  0  6 258   # NnodesTank "
            sw.WriteLine(tampon)


            ' Pmax is multiplied by 1,000,000. For example, 0.15 is written as 150000. The gas
            ' unit on the next lines uses the same scaling, and its parameters carry suffix 2
            ' where the wood unit's carry suffix 1.
            tampon = "   0 " & Convert.ToString(Project.Appoint_bois.Pmax * 1000000) & "       0                       0                  6   256   # Pmax1 "
            sw.WriteLine(tampon)
            tampon = "    0 1.0000000000000001E-005       0                       0                  6   256   # G1 "
            sw.WriteLine(tampon)

            tampon = "  0 " & Convert.ToString(Project.Appoint_gaz.Pmax * 1000000) & "       0                       0                  6   256   # Pmax2"
            sw.WriteLine(tampon)
            tampon = "    0 1.0000000000000001E-005       0                       0                  6   256   # G2 "
            sw.WriteLine(tampon)

            ' The maintenance parameters are written in pairs, wood unit first and gas unit
            ' second. Each name ends with the unit's digit, so the two project objects must not be
            ' swapped.
            tampon = " -1 " & Convert.ToString(Project.Appoint_bois.MaintAnStart) & "       0                       0                  1   280   # MaintAnStart1 "
            sw.WriteLine(tampon)

            tampon = " -1 " & Convert.ToString(Project.Appoint_bois.MaintAnPeriod) & "       0                       0                  1   280   # MaintAnPeriod1 "
            sw.WriteLine(tampon)

            tampon = " -1       " & Convert.ToString(Project.Appoint_bois.MaintAnOff) & "                       0                       0                  1   282   # MaintAnOff1 "
            sw.WriteLine(tampon)

            tampon = " -1       " & Convert.ToString(Project.Appoint_gaz.MaintAnStart) & "                       0                       0                  1   280   # MaintAnStart2 "
            sw.WriteLine(tampon)

            tampon = " -1 " & Convert.ToString(Project.Appoint_gaz.MaintAnPeriod) & "       0                       0                  1   280   # MaintAnPeriod2 "
            sw.WriteLine(tampon)

            tampon = " -1       " & Convert.ToString(Project.Appoint_gaz.MaintAnOff) & "                       0                       0                  1   282   # MaintAnOff2 "
            sw.WriteLine(tampon)

            tampon = " -1 " & Convert.ToString(Project.Appoint_bois.MaintRegWidth) & "       0                       0                  1   280   # MaintRegWidth1 "
            sw.WriteLine(tampon)

            tampon = " -1 " & Convert.ToString(Project.Appoint_bois.MaintRegPeriod) & "       0                       0                  1   280   # MaintRegPeriod1 "
            sw.WriteLine(tampon)
            tampon = " -1      " & Convert.ToString(Project.Appoint_bois.MaintRegnPeriod) & "                       0                       0                  1   282   # MaintRegnPeriod1 "
            sw.WriteLine(tampon)

            tampon = " -1     " & Convert.ToString(Project.Appoint_gaz.MaintRegWidth) & "                       0                       0                  1   280   # MaintRegWidth2 "
            sw.WriteLine(tampon)
            tampon = " -1 " & Convert.ToString(Project.Appoint_gaz.MaintRegPeriod) & "       0                       0                  1   280   # MaintRegPeriod2 "
            sw.WriteLine(tampon)
            tampon = " -1       " & Convert.ToString(Project.Appoint_gaz.MaintRegnPeriod) & "                       0                       0                  1   282   # MaintRegnPeriod2 "
            sw.WriteLine(tampon)

            tampon = " -1 " & Convert.ToString(Project.Appoint_bois.Eff) & "       0                       0                  1   280   # Efficiency_1"
            sw.WriteLine(tampon)
            tampon = " -1 " & Convert.ToString(Project.Appoint_gaz.Eff) & "       0                       0                  1   280   # Efficiency_2"
            sw.WriteLine(tampon)
            tampon = " -1      " & Convert.ToString(Project.Appoint_bois.CO2) & "                       0                       0                  1   280   # CO2_1"
            sw.WriteLine(tampon)
            tampon = " -1     " & Convert.ToString(Project.Appoint_gaz.CO2) & "                       0                       0                  1   280   # CO2_2"
            sw.WriteLine(tampon)

            ' The middle resource sits between the scalar parameters and the angle tables, so
            ' nothing may be written between these two parts.
            sw.Write(My.Resources.middleDSIN)


            ' longitudinal incident angle for the solar collector

            substrings_theta = Convert.ToString(Capteurs(Project.Collector.IdCollector).thetaL).Split()
            ' thetaL and K_thetaL are whitespace-separated lists taken from the collector chosen
            ' by IdCollector. Entries are paired by position, so K_thetaL needs at least as many
            ' entries as thetaL or the loop throws. For example, "0 30 60" with "1 0.97 0.9" gives
            ' rows 1 to 3, with the angle in column 1 and the coefficient in column 2.
            substrings_K = Convert.ToString(Capteurs(Project.Collector.IdCollector).K_thetaL).Split()

            ' The row index in the variable name is i + 1 because the table rows are numbered from
            ' 1, while the split arrays start at 0.
            For i = 0 To substrings_theta.Count - 1
                tampon = "-1      " & Convert.ToString(substrings_theta(i)) & "                       0                       0                  1   280   # solarCollector.K_thetaL.table[" & Convert.ToString(i + 1) & ",1]"
                sw.WriteLine(tampon)

                tampon = "-1      " & Convert.ToString(substrings_K(i)) & "                       0                       0                  1   280   # solarCollector.K_thetaL.table[" & Convert.ToString(i + 1) & ",2]"
                sw.WriteLine(tampon)


            Next

            ' These fixed lines finish the longitudinal table and set up the transversal table.
            ' Its rows must follow immediately after them.
            tampon = "-1       1                       0                       0                1   281   # solarCollector.K_thetaL.verboseRead "
            sw.WriteLine(tampon)

            tampon = "0       2                       0                       0                6   258   # solarCollector.K_thetaL.columns[1]"
            sw.WriteLine(tampon)
            tampon = "0       1                       1                       5                6   258   # solarCollector.K_thetaL.smoothness"
            sw.WriteLine(tampon)
            tampon = "0       0                       0                       0                6  1282   # solarCollector.K_thetaL.tableID.id"
            sw.WriteLine(tampon)
            tampon = "0       0                       0                       0                6  1280   # solarCollector.K_thetaL.tableOnFileRead"
            sw.WriteLine(tampon)
            tampon = "0       0                       0                       0                6   256   # solarCollector.Kb"
            sw.WriteLine(tampon)
            tampon = "0       0                       0                       0                6   256   # solarCollector.product.u2"
            sw.WriteLine(tampon)
            tampon = "0       0                       0                       0                6   256   # solarCollector.product.y"
            sw.WriteLine(tampon)
            tampon = "0       0                       0                       0                6   256   # solarCollector.AngleLongitudinal"
            sw.WriteLine(tampon)
            tampon = "0       0                       0                       0                6   256   # solarCollector.AngleTransversal"
            sw.WriteLine(tampon)
            tampon = "0       1                       0                       0                6   258   # solarCollector.K_thetaT.n"
            sw.WriteLine(tampon)
            tampon = "0       0                       0                       0                6   256   # solarCollector.K_thetaT.u[1]"
            sw.WriteLine(tampon)
            tampon = "0       0                       0                       0                6   257   # solarCollector.K_thetaT.tableOnFile"
            sw.WriteLine(tampon)


            ' transversal incident angle for the solar collector

            substrings_theta = Convert.ToString(Capteurs(Project.Collector.IdCollector).thetaT).Split()
            ' The same two fields are reused here, so the longitudinal lists are overwritten. The
            ' transversal rows follow the same pairing rule and 1-based numbering.
            substrings_K = Convert.ToString(Capteurs(Project.Collector.IdCollector).K_thetaT).Split()

            For i = 0 To substrings_theta.Count - 1
                tampon = "-1      " & Convert.ToString(substrings_theta(i)) & "                       0                       0                  1   280   # solarCollector.K_thetaT.table[" & Convert.ToString(i + 1) & ",1]"
                sw.WriteLine(tampon)

                tampon = "-1      " & Convert.ToString(substrings_K(i)) & "                       0                       0                  1   280   # solarCollector.K_thetaT.table[" & Convert.ToString(i + 1) & ",2]"
                sw.WriteLine(tampon)


            Next

            ' The end resource closes the file layout. The closing line break ends the last line.
            sw.Write(My.Resources.new_endDSIN)
            sw.WriteLine()
        Finally
            ' Disposing flushes the buffered text, so dsin.txt is complete on disk before the
            ' engine is started.
            If sw IsNot Nothing Then
                sw.Dispose()
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Saves the project as XML, writes dsin.txt, clears old results, prepares the weather file,
    ''' runs dymosim.exe and waits for it, then displays the results if it exited with code 0.
    ''' </summary>
    Private Sub CalculsDymola(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim stream_M As StreamWriter
        Dim valueDymola As Integer = -1
        Dim FileName As String


        'création du fichier FichierDymola.xml qui récapitule le projet
        ' met à jour le fichier
        stream_M = New StreamWriter(Directory_Calcul & "FichierDymola.xml")
        ' The serializer is built from Project's runtime type, so any derived type is written with
        ' its own fields.
        Dim writer As New System.Xml.Serialization.XmlSerializer(Project.GetType)
        ' Change_Projet runs with the same sender and arguments before serialization, so whatever
        ' it updates in Project ends up in the XML.
        Change_Projet(sender, e)
        writer.Serialize(stream_M, Project)
        ' Closing flushes the XML to FichierDymola.xml before the later steps run.
        stream_M.Close()


        'écriture du fichier dsin
        ecriture_dsin_dymola()

        'Effacage des anciens resultats
        Effacage_resultats()

        ' Whatever the source, the weather data always ends up in Directory_Calcul under the name
        ' meteo3.txt.
        FileName = Directory_Calcul & "meteo3.txt"


        'recopie du fichier meteo dans meteo.txt
        If Project.Meteo.IdStation < 1000 Then

            ' Stations with IdStation below 1000 are embedded resources. The resource name is the
            ' file name without its last four characters, with hyphens turned into underscores.
            ' For example, "ab-cd.txt" becomes "ab_cd". A name shorter than four characters makes
            ' Remove throw.
            Dim Name As String = Project.Meteo.fichier.Remove(Project.Meteo.fichier.Length - 4, 4)

            Name = Name.Replace("-", "_")

            Using stream_ecr As New StreamWriter(FileName, False, Encoding.Default)


                ' GetObject returns Nothing when no resource has that name, and Write then writes
                ' nothing, which leaves an empty meteo3.txt.
                stream_ecr.Write(My.Resources.ResourceManager.GetObject(Name))

            End Using


        Else
            ' From IdStation 1000 upward, fichier is taken as a path to a file on disk, and that
            ' file is copied to meteo3.txt.
            FileCopy(Project.Meteo.fichier, FileName)
           
        End If

        ' If the engine is missing, valueDymola stays at -1, so the result display and the
        ' economic calculation are skipped. The cleanup still runs.
        If File.Exists(Directory_Calcul & "dymosim.exe") Then
            'Lancement noyau calcul
            ChargementNoyauCalcul.Visible = True
            ChargementNoyauCalcul.Text = "Calcul en cours"
            ' Update repaints the label straight away, because the wait loop below blocks the UI
            ' thread and stops normal painting.
            ChargementNoyauCalcul.Update()
            Using myProcess As New Process
                ' The engine is started with Directory_Calcul as its working directory, where
                ' dsin.txt and meteo3.txt were just written. Backslashes are converted to the
                ' platform's directory separator.
                myProcess.StartInfo.WorkingDirectory = Directory_Calcul.Replace("\"c, IO.Path.DirectorySeparatorChar)
                myProcess.StartInfo.FileName = "dymosim.exe"
                myProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                myProcess.Start()

                ProgressBar1.Visible = True
                ProgressBar1.Value = 0
                ' The loop polls once per second on the UI thread. Until the engine exits, the
                ' form handles no input and only repaints through the explicit Update calls.
                Do While (Not (myProcess.HasExited))

                    System.Threading.Thread.Sleep(1000)

                    ' The bar only shows activity; it does not measure progress. Value is an
                    ' Integer, so the sum of 2.5 is rounded to even: 0 becomes 2, 2 becomes 4, and
                    ' so on, one step of 2 per second. After 98 the next value is 100, which is
                    ' above 98 and resets the bar to 0, so one cycle takes about 50 seconds.
                    ProgressBar1.Value += 2.5
                    If ProgressBar1.Value > 98 Then
                        ProgressBar1.Value = 0
                    End If
                    ProgressBar1.Update()
                Loop

                ' The loop only ends once the process has exited, so the exit code is always
                ' captured here.
                If (myProcess.HasExited) Then
                    valueDymola = myProcess.ExitCode
                    ProgressBar1.Visible = False
                    ChargementNoyauCalcul.Visible = False
                End If
            End Using
           
        Else
            MessageBox.Show("Le fichier dymosim.exe n'a pas été trouvé.", "Fin de la simulation")
           
        End If

        ' This runs only when the engine ran and exited with code 0.
        If valueDymola = 0 Then
            ' Resultat is filled and displayed before NoyauCalcul is set and Calculs_Economiques
            ' runs.
            Affichage_resultats_DYMOLA()
            NoyauCalcul = "DYMOLA"
            Calculs_Economiques()
        End If
        ' Cleanup runs whether the engine succeeded, failed or was not found.
        EffaceFichiersInutiles()

    End Sub

    Private Sub Dymola_Generation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dymola_Generation.Click
        ' The demand file is written before CalculsDymola produces the other input files and
        ' starts the engine.
        Ecriture_fichier_besoin(ReadFileNameBesoin)

        CalculsDymola(sender, e)

    End Sub
    ''' <summary>
    ''' Turns the engine's PerformanceSysteme.txt into Resultat. A series of search-and-replace
    ''' passes normalizes the separators, the file is loaded into Resultats, and 13 columns for 12
    ''' rows are copied over. The rows hold running totals, which is why Affichage_resultats takes
    ''' differences between consecutive rows and uses row 11 as the annual figure.
    ''' </summary>
    Private Sub Affichage_resultats_DYMOLA()

        'Lecture du fichier de résultats généré par dymola
        Dim int_i, int_j As Integer
        Dim Sngle_tp As Single


        FileName = Directory_Calcul & "PerformanceSysteme.txt"
        FileName_Output = Directory_Calcul & "PerformanceSysteme.mon"


        'acceptation d'un triplet de virgule double point point virgule

        'remplacement de la première occurence de virgule
        Utilitaires.ChercherRemplacerFichierTexte(FileName, FileName_Output, ",", " ", Message)
        'remplacement des autres ocurences
        Utilitaires.ChercherRemplacerFichierTexte(FileName_Output, FileName, " ", ";", Message)
        ' Each pass reads one of the two files and writes the other, so the passes alternate
        ' between .txt and .mon. After the seventh pass the final text is in FileName_Output,
        ' which is the file read below. Adding or removing a pass changes which file holds the
        ' result.
        Utilitaires.ChercherRemplacerFichierTexte(FileName, FileName_Output, " ", ";", Message)


        ' Runs of semicolons are shrunk step by step, longest first, so the columns end up
        ' separated by single semicolons.
        Utilitaires.ChercherRemplacerFichierTexte(FileName_Output, FileName, ";;;;", ";", Message)
        Utilitaires.ChercherRemplacerFichierTexte(FileName, FileName_Output, ";;;", ";", Message)
        Utilitaires.ChercherRemplacerFichierTexte(FileName_Output, FileName, ";;", ";", Message)
        Utilitaires.ChercherRemplacerFichierTexte(FileName, FileName_Output, ";;", ";", Message)

        'mise en mémoire des données du fichier de résultats
        Utilitaires.LectureFichierTexte(FileName_Output, Resultats, EnteteResultats, NbreResultats, NbreDataResultats, Message, 0)


        ' int_j selects one of the 13 result series and reads it from column int_j + 1, so column
        ' 0 is never used. int_i covers the 12 monthly rows.
        For int_j = 0 To 12
            For int_i = 0 To 11
                ' Int rounds down toward negative infinity before the sign is removed. For
                ' example, -3.7 becomes -4 and then 4, and 123456.7 becomes 123456, which is
                ' stored as 123.456 after the division by 1000. Surchauffe and CO2_evite are
                ' stored without that division.
                Sngle_tp = Int(Convert.ToSingle(Resultats(int_i, int_j + 1)))
                If Sngle_tp < 0 Then
                    Sngle_tp = -Sngle_tp
                End If
                If int_j = 0 Then Me.Resultat.Irr(int_i) = Sngle_tp / 1000
                If int_j = 1 Then Me.Resultat.Energie_Capteur(int_i) = Sngle_tp / 1000
                If int_j = 2 Then Me.Resultat.Energie_solaire_Eff(int_i) = Sngle_tp / 1000
                If int_j = 3 Then Me.Resultat.Energie_solaire_Utile(int_i) = Sngle_tp / 1000
                If int_j = 4 Then Me.Resultat.Energie_Appoint(int_i) = Sngle_tp / 1000

                If int_j = 5 Then Me.Resultat.Energie_Appoint_Bois(int_i) = Sngle_tp / 1000
                If int_j = 6 Then Me.Resultat.Energie_Appoint_Gaz(int_i) = Sngle_tp / 1000

                If int_j = 7 Then Me.Resultat.Energie_Fournie(int_i) = Sngle_tp / 1000
                If int_j = 8 Then Me.Resultat.Energie_Pertes_Ballon(int_i) = Sngle_tp / 1000
                If int_j = 9 Then Me.Resultat.Energie_Pertes_Tuyaux_Solaire(int_i) = Sngle_tp / 1000
                If int_j = 10 Then Me.Resultat.Energie_Besoin(int_i) = Sngle_tp / 1000
                If int_j = 11 Then Me.Resultat.Surchauffe(int_i) = Sngle_tp
                If int_j = 12 Then Me.Resultat.CO2_evite(int_i) = Sngle_tp
            Next
        Next

        ' The annual useful solar energy is multiplied back by 1000 and divided by the total
        ' aperture. For example, 5000 with 10 of area gives 500000. An area of zero makes the
        ' floating-point division return infinity.
        Me.Resultat.Productivite_solaire = Me.Resultat.Energie_solaire_Utile(11) * 1000 / (Project.Collector.SEntree * Project.Collector.Nombre)
        ' The annual coverage is useful solar energy divided by supplied energy, both taken from
        ' the year-end row. For example, 4000 over 10000 gives 40.
        Me.Resultat.Taux_de_Couverture_solaire = 100 * Me.Resultat.Energie_solaire_Utile(11) / Me.Resultat.Energie_Fournie(11)

        Affichage_resultats()
       
    End Sub
    ''' <summary>
    ''' Fills the seven columns of the monthly grid (12 rows) and the annual grid (row 0), plus two
    ''' charts. Resultat holds running totals, so month 0 is shown as it is and month i is
    ''' rounded(i) minus rounded(i−1). For example, 10.4 then 25.6 round to 10 and 26, so month 2
    ''' shows 16. Each annual cell is row 11 rounded, and every figure is shown without its sign.
    ''' </summary>
    Private Sub Affichage_resultats()
        Dim i As Integer
        'effacage des resultats présent dans la zone chart
        ChartCapteur.Series(0).Points.Clear()
        ChartTCS.Series(0).Points.Clear()
        LabelCO2evite.Text = ""
        'First row
        Dim Sngl_Temp As Single
        ' Decimal.Round rounds halves to even, so 12.5 becomes 12 and 13.5 becomes 14. The result
        ' is then converted back to Single.
        Sngl_Temp = Decimal.Round(Me.Resultat.Irr(0))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsMensuels.Rows(0).Cells(0).Value = Convert.ToString(Sngl_Temp)
        'the rest of the rows
        For i = 1 To 11
            Sngl_Temp = Decimal.Round(Me.Resultat.Irr(i)) - Decimal.Round(Me.Resultat.Irr(i - 1))
            If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
            DataGridResultatsMensuels.Rows(i).Cells(0).Value = Convert.ToString(Sngl_Temp)
        Next
        'last row
        Sngl_Temp = Decimal.Round(Me.Resultat.Irr(11))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsAnnuels.Rows(0).Cells(0).Value = Convert.ToString(Sngl_Temp)
        '---------------------------------------------------------------------------------------

        'First row
        Sngl_Temp = Decimal.Round(Me.Resultat.Energie_Capteur(0))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsMensuels.Rows(0).Cells(1).Value = Convert.ToString(Sngl_Temp)
        'the rest of the rows
        For i = 1 To 11
            Sngl_Temp = Decimal.Round(Me.Resultat.Energie_Capteur(i)) - Decimal.Round(Me.Resultat.Energie_Capteur(i - 1))
            If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
            DataGridResultatsMensuels.Rows(i).Cells(1).Value = Convert.ToString(Sngl_Temp)
        Next
        'last row
        Sngl_Temp = Decimal.Round(Me.Resultat.Energie_Capteur(11))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsAnnuels.Rows(0).Cells(1).Value = Convert.ToString(Sngl_Temp)
        '----------------------------------------------------------------------------------

        'First row
        Sngl_Temp = Decimal.Round(Me.Resultat.Energie_solaire_Utile(0))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsMensuels.Rows(0).Cells(2).Value = Convert.ToString(Sngl_Temp)
        ' The first month is added before the loop and eleven more inside it, so each chart gets
        ' 12 points. This matches the series that was cleared at the start of the method.
        ChartCapteur.Series(0).Points.AddY(Convert.ToSingle(Sngl_Temp))
        'the rest of the rows
        For i = 1 To 11
            Sngl_Temp = Decimal.Round(Me.Resultat.Energie_solaire_Utile(i)) - Decimal.Round(Me.Resultat.Energie_solaire_Utile(i - 1))
            If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
            DataGridResultatsMensuels.Rows(i).Cells(2).Value = Convert.ToString(Sngl_Temp)
            'Ajout du résultat au graphique
            ChartCapteur.Series(0).Points.AddY(Convert.ToSingle(Sngl_Temp))
            ChartCapteur.Series(0).Color = Color.SteelBlue

        Next
        'last row
        Sngl_Temp = Decimal.Round(Me.Resultat.Energie_solaire_Utile(11))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsAnnuels.Rows(0).Cells(2).Value = Convert.ToString(Sngl_Temp)
        '----------------------------------------------------------------------------------

        'First row
        Sngl_Temp = Decimal.Round(Me.Resultat.Energie_Appoint_Bois(0))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsMensuels.Rows(0).Cells(3).Value = Convert.ToString(Sngl_Temp)
        'the rest of the rows
        For i = 1 To 11
            Sngl_Temp = Decimal.Round(Me.Resultat.Energie_Appoint_Bois(i)) - Decimal.Round(Me.Resultat.Energie_Appoint_Bois(i - 1))
            If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
            DataGridResultatsMensuels.Rows(i).Cells(3).Value = Convert.ToString(Sngl_Temp)
        Next
        'last row
        Sngl_Temp = Decimal.Round(Me.Resultat.Energie_Appoint_Bois(11))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsAnnuels.Rows(0).Cells(3).Value = Convert.ToString(Sngl_Temp)
        '----------------------------------------------------------------------------------

        'First row
        Sngl_Temp = Decimal.Round(Me.Resultat.Energie_Appoint_Gaz(0))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsMensuels.Rows(0).Cells(4).Value = Convert.ToString(Sngl_Temp)
        'the rest of the rows
        For i = 1 To 11
            Sngl_Temp = Decimal.Round(Me.Resultat.Energie_Appoint_Gaz(i)) - Decimal.Round(Me.Resultat.Energie_Appoint_Gaz(i - 1))
            If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
            DataGridResultatsMensuels.Rows(i).Cells(4).Value = Convert.ToString(Sngl_Temp)
        Next
        'last row
        Sngl_Temp = Decimal.Round(Me.Resultat.Energie_Appoint_Gaz(11))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsAnnuels.Rows(0).Cells(4).Value = Convert.ToString(Sngl_Temp)
        '------------------------------------------------------------------------------------
        'First row
        Sngl_Temp = Decimal.Round(Me.Resultat.Energie_solaire_Utile(0) / Me.Resultat.Energie_Fournie(0) * 100)
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsMensuels.Rows(0).Cells(5).Value = Convert.ToString(Sngl_Temp)
        ChartTCS.Series(0).Points.AddY(Convert.ToSingle(Sngl_Temp))
        'the rest of the rows
        For i = 1 To 11

            ' Monthly coverage uses the change in both running totals before rounding. For
            ' example, useful energy going from 100 to 180 and supplied energy from 300 to 500
            ' gives 80 over 200, which is 40.
            Sngl_Temp = Decimal.Round((Me.Resultat.Energie_solaire_Utile(i) - Me.Resultat.Energie_solaire_Utile(i - 1)) / (Me.Resultat.Energie_Fournie(i) - Me.Resultat.Energie_Fournie(i - 1)) * 100)
            If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
            DataGridResultatsMensuels.Rows(i).Cells(5).Value = Convert.ToString(Sngl_Temp)
            'Ajout du résultat au graphique
            ChartTCS.Series(0).Points.AddY(Convert.ToSingle(Sngl_Temp))
            'Ajout de la couleur du graphique
            ChartTCS.Series(0).Color = Color.Orange
        Next
        'last row
        Sngl_Temp = Decimal.Round(Me.Resultat.Energie_solaire_Utile(11) / Me.Resultat.Energie_Fournie(11) * 100)
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsAnnuels.Rows(0).Cells(5).Value = Convert.ToString(Sngl_Temp)
        '---------------------------------------------------------------------

        'First row
        Sngl_Temp = Decimal.Round(Me.Resultat.Surchauffe(0))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsMensuels.Rows(0).Cells(6).Value = Convert.ToString(Sngl_Temp)
        'the rest of the rows
        For i = 1 To 11
            Sngl_Temp = Decimal.Round(Me.Resultat.Surchauffe(i)) - Decimal.Round(Me.Resultat.Surchauffe(i - 1))
            If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
            DataGridResultatsMensuels.Rows(i).Cells(6).Value = Convert.ToString(Sngl_Temp)
        Next
        'last row
        Sngl_Temp = Decimal.Round(Me.Resultat.Surchauffe(11))
        If Sngl_Temp < 0 Then Sngl_Temp = -Sngl_Temp
        DataGridResultatsAnnuels.Rows(0).Cells(6).Value = Convert.ToString(Sngl_Temp)

        ' With the "#" and "#.#" patterns, a value of zero is shown as an empty box.
        BoxProdSolaire.Text = Format(Me.Resultat.Productivite_solaire, "#")
        BoxTauxCouvSolaire.Text = Format(Me.Resultat.Taux_de_Couverture_solaire, "#.#")


        ' CO2 is shown as the year-end total, rounded down, with no monthly breakdown.
        LabelCO2evite.Text = Convert.ToString(Decimal.Floor(Me.Resultat.CO2_evite(11)))
        ' Reactivation des menus pour exporter des résultats ou voir le rapport complet

        AffichageRapport.Enabled = True
        AffichageRapport2.Enabled = True
        ExportResultat.Enabled = True
    End Sub


    ''' <summary>
    ''' Blanks the same grid cells, label and charts that Affichage_resultats fills, before a new
    ''' run starts.
    ''' </summary>
    Private Sub Effacage_resultats()
        Dim i, j As Integer
        'effacage des resultats présent dans la zone chart
        ChartCapteur.Series(0).Points.Clear()
        ChartTCS.Series(0).Points.Clear()
        LabelCO2evite.Text = ""
        ' Columns 0 to 6 match the seven result columns written by Affichage_resultats.
        For j = 0 To 6
            For i = 0 To 11
                DataGridResultatsMensuels.Rows(i).Cells(j).Value = ""
            Next
            DataGridResultatsAnnuels.Rows(0).Cells(j).Value = ""
        Next
        ' These Update calls repaint straight away, because the simulation that follows blocks the
        ' UI thread.
        LabelCO2evite.Update()
        DataGridResultatsAnnuels.Update()
        DataGridResultatsMensuels.Update()
        ChartCapteur.Update()
        ChartTCS.Update()

    End Sub


    Private Sub AffichageRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AffichageRapport.Click
        ' In Visual Basic, comparing a Nothing string with "" gives True, so a project that was
        ' never saved also triggers the message.
        If FileNameProject = "" Then
            MessageBox.Show("Enregistrer au préalable l'étude", "Etude non sauvegardée")
        Else
            ' The report opens as a modal dialog, so the main form waits until it is closed.
            AffichageResultats.ShowDialog()
        End If

    End Sub


End Class
