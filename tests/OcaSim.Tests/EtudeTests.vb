Imports System.Runtime.InteropServices

''' <summary>
''' Fichiers d'étude (nouveau, sauvegarder, ouvrir, quitter), "A propos", onglet matériel, options
''' d'installation, et les règles sur lesquelles ces travaux reposent.
''' </summary>
Public Class EtudeTests

    Private Shared Function Tous(c As Control) As IEnumerable(Of Control)
        ' This is the same depth-first flattening of a control tree used to reach controls nested
        ' inside a dialog.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Tous(x)))
    End Function

    Private Shared Function Valeurs(f As Principal) As String
        ' Joins into one string every field a study file should save and restore, so a whole state
        ' is compared in one assertion.
        Return String.Join("|", f.NomProjet.Text, f.Ville.Text, f.NombreCapteur.Text, f.Slope.Text, f.StationMeteo.SelectedIndex,
            f.ComboNomCapteur.SelectedIndex, f.ComboIsolantTuyau.SelectedIndex, f.ComboIsolantBallon.SelectedIndex,
            f.ComboEnergieAppoint1.SelectedIndex, f.ComboEnergieAppoint2.SelectedIndex, f.ECO_CoutSolaireUnitaire.Text, f.VolumeBallon.Text)
    End Function

    <Fact>
    Public Sub NouveauSauvegarderSauvegarderSousEtOuvrir()
        Dim f = Demarre()
        ' Autre is the target for "Save As" and later for "Open", so both use one file.
        Dim Dossier = Environment.CurrentDirectory, Autre = Path.Combine(Dossier, "Etudes", "Autre.ocasim")
        ' Chemin is what the dialog handler types, and Boites counts the dialogs it has answered.
        Dim Chemin As String = Nothing, Boites = 0, Defaut = "", Etude = ""
        ' Boîte de fichier de Mono : le chemin dans la zone du nom, puis valider (ou annuler si Nothing).
        ActionDialogue = Sub(d)
            Boites += 1
            ' The exact-type test excludes subclasses of ComboBox, so only a plain editable combo
            ' matches. If Chemin is Nothing the Cancel button is clicked instead.
            Tous(d).OfType(Of ComboBox).First(Function(c) c.GetType Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = Chemin
            CType(If(Chemin Is Nothing, d.CancelButton, d.AcceptButton), Button).PerformClick()
        End Sub
        Sur(Sub()
            ' Defaut is captured before any change, as the state that "Nouveau" must restore.
            Defaut = Valeurs(f)
            f.StationMeteo.SelectedIndex = 14
            f.NombreCapteur.Text = "55"
            f.Slope.Text = "35"
            f.ComboNomCapteur.SelectedIndex = 1
            f.ComboIsolantTuyau.SelectedIndex = 2
            f.ComboIsolantBallon.SelectedIndex = 1
            f.ComboEnergieAppoint1.SelectedIndex = 1
            f.ComboEnergieAppoint2.SelectedIndex = 2
            f.ECO_CoutSolaireUnitaire.Text = "600"
            f.VolumeBallon.Text = "3"
            f.Ville.Text = "Annecy"
            f.NomProjet.Text = "EtudeA"
            ' A result cell is filled too, to show that "Nouveau" also clears results and not only
            ' inputs.
            f.DataGridResultatsMensuels.Rows(0).Cells(0).Value = "12"
            Etude = Valeurs(f)
            f.SauvegarderToolStripMenuItem2.PerformClick()
        End Sub)
        ' Le nom suffit : pas de boîte.
        Assert.Equal(0, Boites)
        ' The file name comes from NomProjet, inside Etudes.
        Assert.Contains("<Nom>EtudeA</Nom>", File.ReadAllText(Path.Combine(Dossier, "Etudes", "EtudeA.ocasim")))
        Chemin = Autre
        ' This is the first dialog: the study is written to Autre, which still carries the 55
        ' collectors.
        Sur(Sub() f.SauvergarderSousToolStripMenuItem.PerformClick())
        Assert.Contains("<Nombre>55</Nombre>", File.ReadAllText(Autre))

        Sur(Sub() f.NouveauProjetToolStripMenuItem2.PerformClick())
        Assert.Equal(Defaut, Valeurs(f))
        ' The cleared result cell holds an empty string, not Nothing.
        Assert.Equal("", f.DataGridResultatsMensuels.Rows(0).Cells(0).Value)
        ' Sans nom, Sauvegarder demande un nom ; l'annulation n'écrit rien, pas même sous le nom précédent.
        Chemin = Nothing
        Sur(Sub() f.SauvegarderToolStripMenuItem2.PerformClick())
        ' Autre still holds EtudeA's content, and no new file was written. The cancelled dialog
        ' counts as the second box.
        Assert.Contains("<Nom>EtudeA</Nom>", File.ReadAllText(Autre))

        Chemin = Autre
        Sur(Sub() f.OuvrirUnProjetToolStripMenuItem1.PerformClick())
        ' Three boxes were answered: "Save As", the cancelled "Save" and "Open".
        Assert.Equal(3, Boites)
        Assert.Equal(Etude, Valeurs(f))
        ' Data derived from the restored selections is checked as well: the wood backup's CO2
        ' factor and the pipe insulation name come back with the indices.
        Assert.Equal(0.227, f.Project.Appoint_bois.CO2, 3)
        Assert.Equal("Mousse élastomère", f.Project.Solar_loop.NomIsolant)
        ' Resetting the handler keeps it from answering dialogs opened by other tests.
        ActionDialogue = Nothing
    End Sub

    ''' <summary>
    ''' These are raw Xlib calls, used to send a window-manager message to a window of another
    ''' process by its id.
    ''' </summary>
    Private Declare Function XOpenDisplay Lib "libX11" (n As IntPtr) As IntPtr
    Private Declare Function XInternAtom Lib "libX11" (d As IntPtr, n As String, e As Boolean) As IntPtr
    Private Declare Function XSendEvent Lib "libX11" (d As IntPtr, w As IntPtr, p As Boolean, m As IntPtr, ByRef ev As MessageClient) As Integer
    Private Declare Function XCloseDisplay Lib "libX11" (d As IntPtr) As Integer

    ''' <summary>XClientMessageEvent (64 bits), à la taille d'un XEvent.</summary>
    <StructLayout(LayoutKind.Explicit, Size:=192)>
    Private Structure MessageClient
        ''' <summary>
        ''' The offsets follow the 64-bit XClientMessageEvent: type at 0, then serial, send_event
        ''' and display before the window at 32, message_type at 40, format at 48 and data at 56.
        ''' The size of 192 is the 24 longs of an XEvent.
        ''' </summary>
        <FieldOffset(0)> Public Type As Integer
        <FieldOffset(32)> Public Fenetre As IntPtr
        <FieldOffset(40)> Public Genre As IntPtr
        <FieldOffset(48)> Public Format As Integer
        ''' <summary>
        ''' Donnee is the first long of data.l, where a WM_PROTOCOLS message carries the protocol
        ''' atom.
        ''' </summary>
        <FieldOffset(56)> Public Donnee As IntPtr
    End Structure

    Private Shared Function Xdo(Arguments As String) As String
        ' Each call is capped at 20 seconds, killing xdotool if needed, and returns trimmed
        ' standard output, such as the window id from a search.
        Dim p = Process.Start(New ProcessStartInfo("xdotool", Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        If Not p.WaitForExit(20000) Then p.Kill()
        Return p.StandardOutput.ReadToEnd.Trim
    End Function

    ''' <summary>Programmes lancés par un test, arrêtés à sa fin même s'il échoue.</summary>
    Private Shared Lances As New List(Of Process)

    ''' <summary>Lance le programme comme son propre processus, puis tape un nom d'étude.</summary>
    Private Shared Function Lancer(Dossier As String, ByRef Fenetre As String) As Process
        ' A dsres.mat file is planted so the quit checks can see whether closing removes it.
        File.WriteAllText(Path.Combine(Dossier, "Calcul", "dsres.mat"), "reste du moteur")
        ' Les fenêtres de l'hôte des tests portent le même titre : on les cache.
        Sur(Sub() Application.OpenForms.Cast(Of Form).ToList.ForEach(Sub(x) x.Hide()))
        Dim i As New ProcessStartInfo("mono", """" & Path.Combine(Dossier, "OcaSim.exe") & """") With {.UseShellExecute = False, .WorkingDirectory = Dossier}
        ' MONO_IOMAP=all lets Mono match paths despite letter case and backslashes.
        i.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim p = Process.Start(i)
        Lances.Add(p)
        ' --sync waits until a visible window whose title starts with "OCaSim SDH" exists. Only
        ' the first id is kept if there are several.
        Fenetre = Xdo("search --sync --onlyvisible --name ""^OCaSim SDH""").Split(CChar(vbLf)).First
        Threading.Thread.Sleep(1500)
        ' After a pause for the window to settle, it clicks at a fixed point in the window and
        ' types Q. That is the name the save later uses, and it makes the study unsaved so
        ' quitting asks first.
        Xdo("mousemove --window " & Fenetre & " 238 88 click 1 sleep 0.3 type Q")
        Return p
    End Function

    <Fact>
    Public Sub QuitterEtFermerLaFenetre()
        ' Finally kills every launched process still running, so a failed assertion does not leave
        ' a window open for later tests.
        Try
            QuitterEtFermer()
        Finally
            ' Only processes that have not exited are killed.
            For Each p In Lances.Where(Function(x) Not x.HasExited)
                p.Kill()
            Next
        End Try
    End Sub

    Private Sub QuitterEtFermer()
        ' Fichier > Quitter : "Yes", puis un nom dans la boîte d'enregistrement.
        Dim Dossier = NouveauDossier(), Fenetre = ""
        ' Fenetre is passed ByRef and comes back as xdotool's decimal window id.
        Dim p = Lancer(Dossier, Fenetre)
        ' These are window-relative points for the File menu and then its Quit entry. The pauses
        ' let the menu open before the second click.
        Xdo("mousemove --window " & Fenetre & " 39 13 click 1 sleep 0.8 mousemove --window " & Fenetre & " 73 103 sleep 0.8 click 1")
        ' Return presses the question's default button, which answers "Yes".
        Xdo("search --sync --name ""Enregistrer les modifications"" sleep 0.5 key Return")
        ' The full path is typed into the Mono "Save As" dialog, and the Return on the next line
        ' confirms it.
        Xdo("search --sync --name ""Save As"" sleep 0.8 type " & Path.Combine(Dossier, "Etudes", "Q.ocasim"))
        Xdo("key Return")
        Assert.True(p.WaitForExit(20000))
        Assert.Contains("<Nom>Q</Nom>", File.ReadAllText(Path.Combine(Dossier, "Etudes", "Q.ocasim")))
        ' Only Meteo.txt and dymosim.exe may remain in Calcul, in ordinal order. Quitting removes
        ' the other engine files, including the planted dsres.mat.
        Assert.Equal("Meteo.txt dymosim.exe", String.Join(" ", Directory.GetFiles(Path.Combine(Dossier, "Calcul")).Select(Function(x) Path.GetFileName(x)).OrderBy(Function(x) x, StringComparer.Ordinal)))

        ' Fermer la fenêtre (WM_DELETE_WINDOW, comme un gestionnaire de fenêtres) : même question, "No".
        Dossier = NouveauDossier()
        ' A fresh folder ensures that no file from the first case can satisfy the checks of this
        ' one.
        p = Lancer(Dossier, Fenetre)
        ' Sur le fil de la fenêtre de l'hôte, pour que Xlib n'y soit pas appelé en même temps.
        Sur(Sub()
            ' The decimal window id from xdotool becomes the X window handle.
            Dim Ecran = XOpenDisplay(IntPtr.Zero), w = New IntPtr(CLng(Fenetre))
            ' 33 is the X11 ClientMessage type. Format 32 means the data is read as longs.
            Dim m As New MessageClient With {.Type = 33, .Fenetre = w, .Format = 32,
                .Genre = XInternAtom(Ecran, "WM_PROTOCOLS", False), .Donnee = XInternAtom(Ecran, "WM_DELETE_WINDOW", False)}
            ' With propagate off and an empty event mask, X delivers the event to the client that
            ' created the window, as a window manager's close request would.
            XSendEvent(Ecran, w, False, IntPtr.Zero, m)
            XCloseDisplay(Ecran)
        End Sub)
        ' Tab moves focus from the default button to "No", so nothing is saved.
        Xdo("search --sync --name ""Enregistrer les modifications"" sleep 0.5 key Tab Return")
        Assert.True(p.WaitForExit(20000))
        ' No .ocasim file may exist anywhere in the folder after the answer "No".
        Assert.Empty(Directory.GetFiles(Dossier, "*.ocasim", SearchOption.AllDirectories))
        ' Even without saving, closing removes dsres.mat.
        Assert.False(File.Exists(Path.Combine(Dossier, "Calcul", "dsres.mat")))
    End Sub

    <Fact>
    Public Sub AProposSOuvreEtSeFerme()
        Dim f = Demarre()
        Dim Texte = ""
        Sur(Sub()
            ' The About form's menu click does not return until the form closes. A timer on the
            ' same UI thread therefore polls every 100 ms, reads the labels once the form is
            ' visible and clicks OK, which lets PerformClick return.
            Dim t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                Dim a = Application.OpenForms.OfType(Of Apropos).FirstOrDefault
                ' Ticks before the form is shown do nothing, so the timer keeps running until it
                ' can act.
                If a Is Nothing OrElse Not a.Visible Then Return
                t.Stop()
                Texte = a.LabelNom.Text & " " & a.LabelVersion.Text
                a.BoutonOK.PerformClick()
            End Sub
            t.Start()
            f.AProposDOcaSimToolStripMenuItem.PerformClick()
        End Sub)
        ' Name and version are joined by a space, so the text must start with "OCaSim Version "
        ' followed by a digit.
        Assert.Matches("^OCaSim Version \d", Texte)
        Assert.False(Application.OpenForms.OfType(Of Apropos).Any(Function(a) a.Visible))
    End Sub

    <Fact>
    Public Sub OngletMateriel()
        ' My.Settings lit ici la configuration de l'hôte des tests : on y met la valeur que le
        ' programme lit dans OcaSim.exe.config.
        OcaSim.My.MySettings.Default("GestionMateriel") = True
        Try
            Dim f = Demarre()
            Dim Catalogue = Path.Combine(Environment.CurrentDirectory, "Data", "Capteurs.xml")
            Dim m = Sur(Sub()
                f.Infogen.SelectedTab = f.TabPage_Matériel
                f.ComboCapteur.SelectedIndex = 1
            End Sub)
            Assert.Empty(m)
            ' Selecting entry 1 loads collector B into the fields and draws its efficiency curve
            ' with 50 points.
            Assert.Equal({"Fabricant générique B", "0.765"}, {f.TextFabricant.Text, f.TextEta0.Text})
            Assert.Equal(50, f.GraphRendementCapteur.Series(0).Points.Count)

            ' With Reponse set to Yes, the overwrite question raised by the save is accepted.
            Reponse = DialogResult.Yes
            m = Sur(Sub()
                f.TextFabricant.Text = "Fabricant X"
                f.EnregistreCapteur.PerformClick()
                f.ComboCapteur.SelectedIndex = 0
            End Sub)
            ' Enregistré : changer de capteur ne demande plus rien (et n'écrit pas B dans A).
            Assert.Equal({"Etes-vous sûr d'enregistrer les modifications du capteur existant ?"}, m)
            ' The catalogue file itself now holds the edited maker.
            Assert.Contains("<Fabricant>Fabricant X</Fabricant>", File.ReadAllText(Catalogue))

            ' Les modifications proposées au changement de capteur vont au capteur affiché (A), pas au nouveau choisi.
            m = Sur(Sub()
                f.TextModele.Text = "Modifié"
                f.ComboCapteur.SelectedIndex = 1
                f.ComboCapteur.SelectedIndex = 0
            End Sub)
            ' Each of the two switches raises one question. A keeps the model typed while it was
            ' displayed, and B keeps the maker saved earlier.
            Assert.Equal(2, m.Count)
            Assert.Equal({"Modifié", "Fabricant X"}, {f.Capteurs(0).NomProduit, f.Capteurs(1).Fabricant})

            ' With Reponse at No, saving as a new collector still adds an entry.
            Reponse = DialogResult.No
            Sur(Sub()
                f.TextModele.Text = "Nouveau 3"
                f.EnregistreNouveauCapteur.PerformClick()
            End Sub)
            ' Four <Capteur> entries in the file mean the new collector was appended. It is fourth
            ' in the list as well, under A's maker, since A was displayed.
            Assert.Equal(4, Text.RegularExpressions.Regex.Matches(File.ReadAllText(Catalogue), "<Capteur>").Count)
            Assert.Equal({"Fabricant générique A : Nouveau 3", "Fabricant générique A : Nouveau 3"}, {f.ComboNomCapteur.Items(3), f.ComboCapteur.Text})

            Dim Erreur = ""
            Sur(Sub()
                f.TextEta0.Text = "2"
                ' ValidateChildren runs the field's validation. The error is read before the text
                ' goes back to a valid 0.8, so later steps are not blocked.
                f.ValidateChildren()
                Erreur = f.ErrorProvider.GetError(f.TextEta0)
                f.TextEta0.Text = "0.8"
            End Sub)
            Assert.Equal("La valeur saisie doit être inférieure à 0.9.", Erreur)

            Sur(Sub()
                f.RadioButtonKeymark.Checked = True
                ' The Keymark choice hides the efficiency graph and shows the web view in its
                ' place.
                Assert.Equal({False, True}, {f.GraphRendementCapteur.Visible, f.WebBrowserCapteur.Visible})
                f.Radio_AppointElec.Checked = True
                f.RadioEchSol_Surf.Checked = True
                f.TextEchSol_Surf.Text = "2"
            End Sub)
            ' Electric backup enables its power box and disables the exchanger UA. Surface mode
            ' enables the surface box and disables UA, which is computed from it: 2 m² gives 700.
            Assert.Equal({True, False, True, False}, {f.TextBox_PRElec.Enabled, f.TextEchApp_UA.Enabled, f.TextEchSol_Surf.Enabled, f.TextEchSol_UA.Enabled})
            Assert.Equal("700", f.TextEchSol_UA.Text)
        Finally
            ' The setting and the answer are restored even on failure, so other tests run with the
            ' defaults.
            OcaSim.My.MySettings.Default("GestionMateriel") = False
            Reponse = DialogResult.OK
        End Try
    End Sub

    <Fact>
    Public Sub InstallationsNonImplementeesRemettentLeChoix()
        Dim f = Demarre()
        ' Each unimplemented option raises the same message, once each, and the choice goes back
        ' to the implemented option.
        Dim m = Sur(Sub()
            f.RadioDecentralise.Checked = True
            f.RadioSans.Checked = True
            f.RadioRetourDepart.Checked = True
        End Sub)
        Assert.Equal(Enumerable.Repeat("Ce type d'installation n'est pas implémenté !", 3), m)
        Assert.True(f.RadioCentralise.Checked And f.RadioAvec.Checked And f.RadioRetourRetour.Checked)
        Assert.False(f.RadioDecentralise.Checked Or f.RadioSans.Checked Or f.RadioRetourDepart.Checked)
    End Sub

    <Theory>
    <InlineData(False, "", 0, 90, "Une valeur est requise.")>
    <InlineData(False, "a1", 0, 90, "n'est pas une valeur numérique correcte.")>
    <InlineData(False, "-0.5", 0, 90, "supérieure à 0.")>
    <InlineData(False, "90.5", 0, 90, "inférieure à 90.")>
    <InlineData(False, "12.5", 0, 90, "")>
    <InlineData(True, "x", 1, 1000, "n'est pas une valeur numérique correcte.")>
    <InlineData(True, "0.5", 1, 1000, "supérieure à 1.")>
    <InlineData(True, "1001", 1, 1000, "inférieure à 1000.")>
    <InlineData(True, "2.5", 1, 1000, "doit être une valeur entière.")>
    <InlineData(True, "40", 1, 1000, "")>
    Public Sub ValidationSaisie(Entier As Boolean, Texte As String, Min As Single, Max As Single, Message As String)
        ' Only startup is needed here: the window provides the UI thread used below.
        Demarre()
        Dim Erreur = "?", Valide = False
        ' Sur le fil de la fenêtre, dans la culture que le programme y met.
        Sur(Sub() Valide = If(Entier, Utilitaires.ValidationSaisieEntier(Texte, Erreur, Min, Max), Utilitaires.ValidationSaisie(Texte, Erreur, Min, Max)))
        ' A result is valid exactly when no message is expected.
        Assert.Equal(Message = "", Valide)
        ' A failing check must end with the expected text, because its start is not compared. The
        ' error itself is the assertion message. Erreur starts as "?", so a valid call must
        ' actually clear it.
        Assert.True(If(Valide, Erreur = "", Erreur.EndsWith(Message)), Erreur)
    End Sub

    <Fact>
    Public Sub DatesImpossiblesRefuseesEtRemises()
        Dim f = Demarre()
        ' The field changed last is the one reset: a day goes back to 1 and a month to Janvier.
        Dim m = Sur(Sub()
            f.ReseauDebM.Text = "Février"
            f.ReseauDebJ.Text = "30"
            f.ReseauFinJ.Text = "31"
            f.ReseauFinM.Text = "Avril"
            f.ComboMaintenanceAnnuelleBois.Text = "Oui"
            f.FinMaintenanceBoisMois.Text = "Février"
            f.DebutMaintenanceBoisMois.Text = "Mars"
            f.FinMaintenanceGazMois.Text = "Juin"
            f.FinMaintenanceGazJour.Text = "31"
        End Sub)
        ' Day 30 in Février is refused. Day 31 followed by Avril resets the month. A bois end in
        ' Février with a start in Mars resets the start month. Day 31 in Juin is refused.
        Assert.Equal({"Date incorrecte", "Date incorrecte", "Date de fin antérieure à la date de début", "Date incorrecte"}, m)
        Assert.Equal({"1", "Février", "31", "Janvier", "Janvier", "Février", "1", "Juin"},
            {f.ReseauDebJ.Text, f.ReseauDebM.Text, f.ReseauFinJ.Text, f.ReseauFinM.Text, f.DebutMaintenanceBoisMois.Text,
             f.FinMaintenanceBoisMois.Text, f.FinMaintenanceGazJour.Text, f.FinMaintenanceGazMois.Text})
        ' Fin ramenée au même mois que le début, avant son jour : le début revient au 1er.
        m = Sur(Sub()
            ' The start month is already Janvier from the previous reset, and the end stays in
            ' Février while the days are set.
            f.FinMaintenanceBoisJour.Text = "10"
            f.DebutMaintenanceBoisJour.Text = "20"
            f.FinMaintenanceBoisMois.Text = "Janvier"
        End Sub)
        Assert.Equal({"Date de fin antérieure à la date de début"}, m)
        Assert.Equal("1 Janvier 10 Janvier", String.Join(" ", f.DebutMaintenanceBoisJour.Text, f.DebutMaintenanceBoisMois.Text, f.FinMaintenanceBoisJour.Text, f.FinMaintenanceBoisMois.Text))
    End Sub

    <Fact>
    Public Sub ConversionsDesPertesDuBallon()
        Dim f = Demarre()
        Dim Lus As New List(Of Single)
        ' Val reads the leading number whatever the culture. Each call appends UA, CE and CR,
        ' three values in that order.
        Dim Lire = Sub() Lus.AddRange({f.TextPertes_UA, f.TextPertes_CE, f.TextPertes_CR}.Select(Function(t) CSng(Val(t.Text))))
        Sur(Sub()
            f.TextVolume.Text = "0.3"
            f.RadioPertes_UA.Checked = True
            f.TextPertes_UA.Text = "2"
            Lire()
            f.RadioPertes_CE.Checked = True
            f.TextPertes_CE.Text = "10.8"
            Lire()
            f.RadioPertes_CR.Checked = True
            f.TextPertes_CR.Text = "0.4"
            Lire()
            f.RadioPertes_Theo.Checked = True
            f.TextDiametre.Text = "0.6"
            f.TextPertes_LambdaIso.Text = "0.04"
            f.TextPertes_EpIso.Text = "0.05"
            Lire()
        End Sub)
        ' UA (W/K), CE = 1.08 UA (kWh/24h), CR = 24 UA / litres ; le calcul théorique donne 2.40 W/K.
        Dim Attendus = {2, 2.16, 0.16, 10, 10.8, 0.8, 5, 5.4, 0.4, 2.4, 2.59, 0.19}
        ' 0.3 m³ is 300 litres. UA 2 gives CE 2.16 and CR 48 / 300 = 0.16. CE 10.8 gives UA 10. CR
        ' 0.4 gives UA 0.4 × 300 / 24 = 5 and CE 5.4.
        For i = 0 To 11
            ' A tolerance of ±0.011 covers values shown with two decimals.
            Assert.InRange(Lus(i), Attendus(i) - 0.011, Attendus(i) + 0.011)
        Next
    End Sub

    <Fact>
    Public Sub CalculsEconomiquesSurUnCasConnu()
        Dim f = Demarre()
        Sur(Sub()
            With f.Project.DonneesEco
                ' The field is 2 m² × 50 = 100 m². Investment after aid is 36000, of which 6000 is
                ' own funds and 30000 is borrowed.
                f.Project.Collector.SEntree = 2 : f.Project.Collector.Nombre = 50 : f.Project.Tank.Vbal = 10
                .CoutCentraleSolaireUnitaire = 500 : .CoutStockageUnitaire = 200 : .TauxAideCentraleSolaire = 30 : .TauxAideStockage = 50
                .FondPropre = 6000 : .TauxEmprunt = 10 : .DureeAnalyseEco = 2 : .TauxActualisation = 10
                .ConsoElec = 0 : .EntretienRenouv = 1 : .LocTerrain = 0 : .FraisGestionAssu = 0 : .AugmPrixMO = 0
            End With
            ' Element 11 is the only energy value set. The energy terms in the LCOE below are
            ' built from it.
            f.Resultat.Energie_solaire_Utile(11) = 100
            ' Calculs_Economiques is private, so reflection calls it directly on these inputs
            ' without running a simulation.
            GetType(Principal).GetMethod("Calculs_Economiques", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
        End Sub)
        ' 100 m² x 500 + 10 m3 x 200 ; aides 15000 + 1000 ; 30000 empruntés à 10 % sur 2 ans : annuités
        ' actualisées 33000 ; exploitation 520 + 520/1.1 ; énergie 100 + 100/1.1.
        Assert.Equal(52000, f.Resultat.InvestHorsAide, 0)
        ' Operation cost is 1 % of 52000, that is 520 a year. Year 1 is not discounted: the 10 %
        ' annuity of 17285.7 gives 17285.7 + 17285.7 / 1.1 = 33000.
        Assert.Equal(520, f.Resultat.InvestHorsAideParM2, 1)
        Assert.Equal(16000, f.Resultat.AideTotale, 0)
        Assert.Equal(36000, f.Resultat.InvestAvecAide, 0)
        Assert.Equal((6000 + 33000 + 520 + 520 / 1.1) / (100 + 100 / 1.1), f.Resultat.LCOE, 1)
        ' 80 equals the 16000 of aid over the 200 energy units of the two undiscounted years.
        ' 11.63 is the number of MWh in a tonne of oil equivalent.
        Assert.Equal(80 * 11.63, f.Resultat.AideParTEP, 1)
        ' Amounts are shown in thousands. The LCOE works out as 39992.7 / 190.9 = 209.5, shown as
        ' "209".
        Assert.Equal({"52", "16", "36", "209"}, {f.ECO_InvestHorsAide.Text, f.ECO_AideTotale.Text, f.ECO_InvestAvecAide.Text, f.ECO_LCOE.Text})
        ' Emprunt à taux nul : 30000 remboursés en 2 annuités de 15000.
        Sur(Sub()
            ' A zero rate needs its own path: without interest, the 30000 loan is repaid in two
            ' equal annuities.
            f.Project.DonneesEco.TauxEmprunt = 0
            GetType(Principal).GetMethod("Calculs_Economiques", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
        End Sub)
        Assert.Equal((6000 + 15000 + 15000 / 1.1 + 520 + 520 / 1.1) / (100 + 100 / 1.1), f.Resultat.LCOE, 1)
    End Sub

End Class
