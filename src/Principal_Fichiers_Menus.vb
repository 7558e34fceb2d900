' Loads the sensor, backup-heating and insulation catalogues from XML files in the Data folder,
' handles the main window's File and Help menu commands, and fills the shared Project object with
' default values. Principal_Load sets the number culture and the Data, Etudes and Calcul folder
' paths, loads the three catalogues, then calls Initialize_Project, which reads entry 0 of each
' catalogue. Catalogues, project and file name are held in fields shared across the Principal
' class. Projects are written and read as XML through Sauve_Project and Charge_Project. Quitter is
' the single exit path: it offers to save, clears the Calcul folder, then ends the process.
Option Strict Off
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Math

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the shared Capteurs list with the contents of Capteurs.xml and lists each entry in
    ''' two combo boxes in the same order, so a combo index equals an index into Capteurs.
    ''' </summary>
    Private Sub Charge_Fichier_Capteur()
        'Le contenu du fichier capteurs est chargé dans une liste dont chaque élément contient les
        'données pour un capteur.

        ComboNomCapteur.Items.Clear()
        ComboCapteur.Items.Clear()

        'Vérification existence du fichier capteurs :
        FileName = Directory_Data & "Capteurs.xml"
        ' Directory_Data must already be set by Principal_Load; otherwise the file is searched for
        ' under an incomplete path.
        If IO.File.Exists(FileName) Then
            'Lecture du contenu du fichier capteurs :
            Dim reader As New System.IO.StreamReader(FileName)
            Dim serializer As New Xml.Serialization.XmlSerializer(GetType(List(Of Capteur)))
            Try
                ' A file that is not valid XML for this list type raises an exception here; the
                ' Finally block still closes the reader before it propagates.
                Capteurs = CType(serializer.Deserialize(reader), List(Of Capteur))
            Finally
                reader.Close()
            End Try

            'Remplissage de la combobox correspondant au nom du capteur sur l'onglet Circuit solaire :
            For i = 0 To Capteurs.Count - 1
                ' Each label is the maker and the product joined by " : ". Initialize_Project
                ' builds Collector.Nom the same way, so the two texts match.
                ComboNomCapteur.Items.Add(Capteurs(i).Fabricant & " : " & Capteurs(i).NomProduit)
                ComboCapteur.Items.Add(Capteurs(i).Fabricant & " : " & Capteurs(i).NomProduit)
            Next
        Else
            ' A missing file is treated as fatal: after the message, End stops the whole
            ' application at once.
            MessageBox.Show("Le fichier de données capteurs " & FileName & " n'a pas été trouvé.", "Erreur d'exécution : Arrêt de l'application")
            End
        End If

        ' Selecting item 0 requires at least one sensor in the file. An empty list leaves no item
        ' 0 to select.
        ComboCapteur.SelectedIndex = 0
        Affichage_Caracteristiques_Capteur()

    End Sub

    ''' <summary>
    ''' Does for Appoint.xml what Charge_Fichier_Capteur does for sensors. The shared Appoints list
    ''' and the two backup-energy combo boxes end up in the same order, so a combo index equals an
    ''' index into Appoints.
    ''' </summary>
    Private Sub Charge_Fichier_Appoint()
        'Le contenu du fichier appoint est chargé dans une liste dont chaque élément contient les
        'données pour un appoint.

        'Remplissage de la combobox correspondant au système d'appoint choisi pour le système 1 (onglet centrale) 
        ComboEnergieAppoint1.Items.Clear()
        'Remplissage de la combobox correspondant au système d'appoint choisi pour le système 2 (onglet centrale) 
        ComboEnergieAppoint2.Items.Clear()

        'Vérification existence du fichier appoint :
        FileName = Directory_Data & "Appoint.xml"
        If IO.File.Exists(FileName) Then
            'Lecture du contenu du fichier appoint :
            Dim reader As New System.IO.StreamReader(FileName)
            Dim serializer As New Xml.Serialization.XmlSerializer(GetType(List(Of Appoint)))
            Try
                Appoints = CType(serializer.Deserialize(reader), List(Of Appoint))
            Finally
                reader.Close()
            End Try

            ' Both lists are filled together, so the two backup systems offer the same choices.
            ' Both then default to the first entry, which again needs a non-empty file.
            For i = 0 To Appoints.Count - 1
                ComboEnergieAppoint1.Items.Add(Appoints(i).NomAppoint)
                ComboEnergieAppoint2.Items.Add(Appoints(i).NomAppoint)
            Next
        Else
            MessageBox.Show("Le fichier de données des systèmes d'appoint " & FileName & " n'a pas été trouvé.", "Erreur d'exécution : Arrêt de l'application")
            End
        End If

        'Premier appoint choisi par défaut
        ComboEnergieAppoint1.SelectedIndex = 0
        ComboEnergieAppoint2.SelectedIndex = 0


    End Sub

    ''' <summary>
    ''' Does the same for Isolants.xml. The pipe and tank insulation combos both list the Material
    ''' of each entry, in the order of the shared Isolants list.
    ''' </summary>
    Private Sub Charge_Fichier_Isolant()
        'Le contenu du fichier isolants est chargé dans une liste dont chaque élément contient les
        'données pour un isolant.

        'Remplissage de la combobox correspondant au nom d'isolant pour le circuit solaire (onglet circuit solaire)
        ComboIsolantTuyau.Items.Clear()
        'Remplissage de la combobox correspondant au nom d'isolant pour le ballon (onglet stockage)
        ComboIsolantBallon.Items.Clear()

        'Vérification existence du fichier Isolants :
        FileName = Directory_Data & "Isolants.xml"
        If IO.File.Exists(FileName) Then
            'Lecture du contenu du fichier isolants :
            Dim reader As New System.IO.StreamReader(FileName)
            Dim serializer As New Xml.Serialization.XmlSerializer(GetType(List(Of Isolant)))
            Try
                ' Initialize_Project later reads Isolants(0) for both pipe and tank, so this list
                ' must hold at least one entry before it runs.
                Isolants = CType(serializer.Deserialize(reader), List(Of Isolant))
            Finally
                reader.Close()
            End Try

            For i = 0 To Isolants.Count - 1
                ComboIsolantTuyau.Items.Add(Isolants(i).Material)
                ComboIsolantBallon.Items.Add(Isolants(i).Material)
            Next
        Else
            MessageBox.Show("Le fichier de données isolant " & FileName & " n'a pas été trouvé.", "Erreur d'exécution : Arrêt de l'application")
            End
        End If

        ' The two combo boxes are set independently, and both start on the first insulation
        ' material.
        ComboIsolantTuyau.SelectedIndex = 0
        ComboIsolantBallon.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' The steps run in a fixed order: culture, then folder paths, then catalogues, then default
    ''' project, then display. Each step uses what the steps before it set up.
    ''' </summary>
    Private Sub Principal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Forçage de l'utilisation du point décimal comme séparateur décimal
        Dim ci = New Globalization.CultureInfo("fr-FR")
        ci.NumberFormat.NumberDecimalSeparator = "."
        System.Threading.Thread.CurrentThread.CurrentCulture = ci

        'On supprime l'onglet matériel quand le choix dans le menu Outils (settings) est false.
        If My.Settings.GestionMateriel = False Then
            ' The tab is removed rather than hidden, so it stays absent for this session whatever
            ' the setting becomes later.
            Infogen.TabPages.Remove(TabPage_Matériel)
        End If
        If My.Settings.RapportComplémentaire = False Then
            AffichageRapport2.Visible = False
        Else
            AffichageRapport2.Visible = True
        End If

        'Le navigateur de l'onglet capteur n'est visible que quand l'utilisateur clique sur détails.
        WebBrowserCapteur.Visible = False

        'Chemin d'accés Dossier Data et Etude 
        FileName = System.IO.Directory.GetCurrentDirectory()
        ' The paths are built from the process's current working directory, not from the
        ' executable's folder. Launching from another directory changes where Data, Etudes and
        ' Calcul are searched.
        Directory_Data = FileName & "\Data\"
        Directory_Etudes = FileName & "\Etudes\"
        Directory_Calcul = FileName & "\Calcul\"

        'Chargement de la liste des stations météo
        Charge_Station_Meteo()

        'Chargement des listes de capteurs, isolants et appoints
        ChangeBallon = False
        ChangeCapteur = False
        ' The three catalogues must be loaded before Initialize_Project, which copies values from
        ' entry 0 of Capteurs, Isolants and Appoints.
        Charge_Fichier_Capteur()
        Charge_Fichier_Appoint()
        Charge_Fichier_Isolant()

        'Chargement d'un projet tipé (à adapter à l'étude)
        Initialize_Project()

        'Mise en place du projet tipé.
        UpDate_Onglet()

        'Positionnement des indicateurs de modification d'étude et capteur système à False :
        ChangeEtude = False
        ' The flags are cleared again after the default project has been displayed, so the
        ' start-up state counts as unmodified.
        ChangeBallon = False
        ChangeCapteur = False

        'Pas d'affichage rapport et fichier enregistrable sans calcul :
        AffichageRapport.Enabled = False
        ' Report and export stay disabled until a calculation has produced results.
        AffichageRapport2.Enabled = False
        ExportResultat.Enabled = False

        ProgressBar1.Visible = True
        ChargementNoyauCalcul.Visible = False
        Label184.Visible = False

        'mise à blanc des tableaux de resultats
        DataGridResultatsMensuels.RowCount = 12
        ' The monthly grid gets 12 rows, indices 0 to 11, one per month, each 28 pixels high.
        For k = 0 To 11
            DataGridResultatsMensuels.Rows(k).Height = 28
        Next k


        ' The annual grid gets a single row of the same height.
        DataGridResultatsAnnuels.RowCount = 1
        DataGridResultatsAnnuels.Rows(0).Height = 28

    End Sub

    ''' <summary>
    ''' Deletes every file in the Calcul folder except those whose full path contains one of seven
    ''' kept names. The match is a case-sensitive substring test, so "Meteo.txt.bak" is kept, while
    ''' "meteo.txt" would be deleted.
    ''' </summary>
    Private Sub EffaceFichiersInutiles()
        Dim fileEntries As String() = System.IO.Directory.GetFiles(Directory_Calcul, "*.*")
        Dim fichier As String

        For Each fichier In fileEntries
            ' The And chain deletes a file only when none of the seven names occurs anywhere in
            ' its path. A single match keeps it.
            If fichier.IndexOf("dymosim.lib") = -1 And
                fichier.IndexOf("dymosim.exp") = -1 And
                fichier.IndexOf("dymosim.exe") = -1 And
                fichier.IndexOf("dsin.txt") = -1 And
                fichier.IndexOf("Besoin.txt") = -1 And
                fichier.IndexOf("Meteo.txt") = -1 And
                fichier.IndexOf("Tsol.txt") = -1 Then
                ' Delete runs without a Try, so a locked file raises an exception that ends the
                ' loop early.
                System.IO.File.Delete(fichier)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Shared exit path for the Quitter menu item and for closing the window. If the study has
    ''' changed, it offers to save, then always cleans the Calcul folder and ends the process.
    ''' </summary>
    Private Sub Quitter()

        ' Despite its name, ProjectCanceled stays True while the user keeps trying to pick a file.
        ' It turns False only when they agree to quit without saving.
        Dim ProjectCanceled As Boolean = True

        If ChangeEtude = True Then
            Result = MessageBox.Show("L'étude a été modifiée. L'enregistrer ?", "Enregistrer les modifications", MessageBoxButtons.YesNo)
            If Result = DialogResult.Yes Then
                ' A project that already has a file name is saved in place, with no dialog.
                If FileNameProject <> "" Then 'file has been saved already
                    Sauve_Project(FileNameProject)
                Else  'file has not been saved already
                    'Enregistrement du projet
                    SaveFileDialog.InitialDirectory = Directory_Etudes
                    SaveFileDialog.FileName = ""
                    ' The loop repeats until a name is chosen, which saves the project, or until
                    ' the user confirms leaving without saving. Answering No to that question
                    ' shows the dialog again.
                    Do While (FileNameProject = "") And (ProjectCanceled = True)
                        SaveFileDialog.ShowDialog()
                        FileNameProject = SaveFileDialog.FileName
                        If FileNameProject = "" Then
                            Result = MessageBox.Show("Aucun nom de fichier spécifé. Voulez-vous quitter sans enregistrer ?", "Enregistrer les modifications", MessageBoxButtons.YesNo)
                            If Result = DialogResult.Yes Then ProjectCanceled = False
                        Else
                            Sauve_Project(FileNameProject)
                        End If
                    Loop

                End If
            End If
        End If

        ' Cleanup and End run whether or not the study was saved. End terminates the process
        ' without returning to the caller.
        EffaceFichiersInutiles()

        End

    End Sub

    ''' <summary>
    ''' Closing the window goes through Quitter, so it gets the same save prompt and cleanup as the
    ''' menu command. End in Quitter stops the process before the close event finishes.
    ''' </summary>
    Private Sub Principal_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Quitter()
    End Sub


    Private Sub AProposDOCaSimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AProposDOcaSimToolStripMenuItem.Click
        Apropos.ShowDialog()
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem.Click
        Quitter()
    End Sub

    ''' <summary>
    ''' Resets Project to the defaults, clears FileNameProject through Initialize_Project, and
    ''' refreshes the tabs. The next save will therefore ask for a name or use InfoGen.Nom.
    ''' </summary>
    Private Sub NouveauProjetToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauProjetToolStripMenuItem2.Click
        'Chargement d'un projet tipé (à adapter à l'étude)
        Initialize_Project()

        'Mise en place du projet tipé.
        UpDate_Onglet()
        ' Results from a previous calculation are cleared so they do not appear beside a fresh
        ' project.
        Effacage_resultats()

    End Sub
    Private Sub OuvrirUnProjetToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OuvrirUnProjetToolStripMenuItem1.Click

        OpenFileDialog.InitialDirectory = Directory_Etudes
        ' Only OK loads a file; cancelling leaves the current project and FileNameProject
        ' unchanged.
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            FileNameProject = OpenFileDialog.FileName
            ' The loaded file becomes the current file name, so a later plain save overwrites it
            ' without asking.
            Charge_Project(FileNameProject)
            UpDate_Onglet()
            AffichageRapport.Enabled = False
            AffichageRapport2.Enabled = False
            ' Results belong to the previous project, so report and export are disabled until a
            ' new calculation is run.
            ExportResultat.Enabled = False

            ProgressBar1.Visible = False
            ChargementNoyauCalcul.Visible = False
            ' Results are cleared only when a study has been loaded.
            Effacage_resultats()
        End If

    End Sub

    Private Sub SauvegarderToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SauvegarderToolStripMenuItem2.Click
        SaveFileDialog.InitialDirectory = Directory_Etudes
        SaveFileDialog.FileName = ""
        ' A study named in InfoGen is saved without a dialog under that name plus ".ocasim". That
        ' file is placed in Directory_Etudes.
        If FileNameProject = "" Then
            ' The automatic name is used only when the study has no file yet. After that, every
            ' save goes to the same file.
            If Project.InfoGen.Nom <> "" Then
                FileNameProject = Directory_Etudes & Project.InfoGen.Nom & ".ocasim"
            Else
                ' The dialog's FileName was cleared beforehand, so cancelling returns "" and the
                ' check below skips the save.
                SaveFileDialog.ShowDialog()
                FileNameProject = SaveFileDialog.FileName
            End If

        End If
        ' An empty name means no file was chosen, and nothing is written.
        If FileNameProject <> "" Then
            Sauve_Project(FileNameProject)
        End If
    End Sub

    ''' <summary>
    ''' Writes the shared Project as XML to the given path, overwriting any existing file there.
    ''' </summary>
    Private Sub Sauve_Project(ByVal Filename As String)

        Dim writer As New System.IO.StreamWriter(Filename)
        ' The serializer is built from the runtime type of Project, so every public serializable
        ' member of that object is written.
        Dim serializer As New Xml.Serialization.XmlSerializer(Project.GetType)
        ' Try/Finally closes the writer even when serialization fails; the exception still reaches
        ' the caller.
        Try
            serializer.Serialize(writer, Project)
        Finally
            writer.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Always asks for a new file name, even if the project already has one.
    ''' </summary>
    Private Sub SauvergarderSousToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SauvergarderSousToolStripMenuItem.Click

        'Enregistrement du projet
        SaveFileDialog.InitialDirectory = Directory_Etudes
        SaveFileDialog.FileName = ""
        SaveFileDialog.ShowDialog()
        ' Cancelling sets FileNameProject to "", so the next plain save behaves as for a
        ' never-saved study.
        FileNameProject = SaveFileDialog.FileName
        If FileNameProject <> "" Then
            Sauve_Project(FileNameProject)
        End If

    End Sub
    ''' <summary>
    ''' Replaces the shared Project with the one read from the given XML file.
    ''' </summary>
    Private Sub Charge_Project(ByVal Filename As String)


        'Lecture du contenu du fichier projet :

        Dim reader As New System.IO.StreamReader(Filename)
        ' The serializer's type comes from the current Project instance, so Project must already
        ' hold an object of that type before loading.
        Dim serializer As New Xml.Serialization.XmlSerializer(Project.GetType)
        Try
            ' An unreadable or mismatched file raises an exception here that this method does not
            ' catch; Project keeps its old value in that case.
            Project = CType(serializer.Deserialize(reader), Project)
        Finally
            reader.Close()
        End Try


    End Sub

    Private Sub AfficherLaideToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AfficherLaideToolStripMenuItem1.Click

        ' The help file is looked up relative to the current working directory, like the data
        ' folders set in Principal_Load.
        If System.IO.File.Exists("OCaSim.chm") Then
            Help.ShowHelp(Me, "OCaSim.chm")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If

    End Sub

    ''' <summary>
    ''' Puts every field of the shared Project back to a fixed default state. It runs at start-up
    ''' and for the New Project command. It reads entry 0 of the Capteurs, Isolants and Appoints
    ''' catalogues, so all three must be loaded first.
    ''' </summary>
    Private Sub Initialize_Project()
        'Ce programme donne un état tipé de projet afin de réactualiser un projet ou de réinitiliser
        'avec toutes les valeurs tipées.
        'Il assure qu'au retour d'un projet rempli les champs tipés sont bien actualisés.

        FileNameProject = ""

        'page informations generales
        Project.InfoGen.Nom = ""
        ' Clearing FileNameProject and the study name makes the next plain save either ask for a
        ' file or, once a name is typed, use it.
        Project.InfoGen.Adresse1 = ""
        Project.InfoGen.Adresse2 = ""
        Project.InfoGen.Ville = ""
        ' The project date defaults to the current day.
        Project.InfoGen.DateProjet = Today
        Project.InfoGen.EtudeRealiseePar = ""
        Project.InfoGen.MaitreOuvrage = ""
        Project.InfoGen.Temp = 0

        'initialisation des données meteo
        Project.Meteo.IdStation = 13
        ' The default weather station's data is set field by field here rather than read from the
        ' station list.
        Project.Meteo.Station = "Chambery"
        Project.Meteo.Latitude = 45.8
        Project.Meteo.Longitude = 5.53
        Project.Meteo.TextBase = -10.0
        Project.Meteo.TEF_Av = 10.58
        Project.Meteo.dtampl = 4.25
        Project.Meteo.Departement = 73
        Project.Meteo.Altitude = 239.0
        Project.Meteo.fichier = "Chambery-14-mtgn.txt"
        Project.Meteo.BibliothequeMeteo = True

        'initialisation installation solaire
        Project.SolarPlant.Centralise = True
        Project.SolarPlant.Decentralise = False
        Project.SolarPlant.Avec = True
        Project.SolarPlant.Sans = False
        Project.SolarPlant.RetourRetour = True
        Project.SolarPlant.RetourDepart = False

        'initialisation Collecteur
        Project.Collector.IdCollector = 0
        ' Collector data is copied from catalogue entry 0 at reset time, so later edits to the
        ' catalogue file do not change a saved project.
        Project.Collector.Nom = Capteurs(Project.Collector.IdCollector).Fabricant & " : " & Capteurs(Project.Collector.IdCollector).NomProduit
        Project.Collector.Nombre = 40
        Project.Collector.SHorsTout = Capteurs(Project.Collector.IdCollector).SHorsTout
        Project.Collector.SEntree = Capteurs(Project.Collector.IdCollector).SEntree
        Project.Collector.eta0_SE = Capteurs(Project.Collector.IdCollector).eta0_SE
        Project.Collector.a1_SE = Capteurs(Project.Collector.IdCollector).a1_SE
        Project.Collector.a2_SE = Capteurs(Project.Collector.IdCollector).a2_SE
        Project.Collector.C_SE = Capteurs(Project.Collector.IdCollector).C_SE
        Project.Collector.b0 = Capteurs(Project.Collector.IdCollector).b0
        Project.Collector.Slope = 30.0
        Project.Collector.Azim = 0.0

        'initialisation circuit solaire
        Project.Solar_loop.Ltuyaux = 100.0
        ' The diameter is computed in metres and stored in millimetres, rounded by "#.#". Example
        ' with SEntree = 2 and 40 collectors: 2 × 40 × 30 / 1000 / 3600 = 0.000667; divided by 0.5
        ' gives 0.001333; × 4 / π gives 0.001698; the square root is 0.0412 m, which becomes
        ' "41.2" mm.
        Project.Solar_loop.Dtuyaux = Format(Sqrt(Project.Collector.SEntree * Project.Collector.Nombre * 30 / 1000 / 3600 / 0.5 * 4 / PI) * 1000, "#.#") 'Diamètre des tuyaux calcul en m rendu en mm. On vise une vitesse de 0.5m/s à pleine charge. 
        ' The default insulation thickness equals the computed pipe diameter, 41.2 in the example
        ' above.
        Project.Solar_loop.Eisolant = Project.Solar_loop.Dtuyaux
        Project.Solar_loop.Idisolant = 0
        ' Pipe and tank insulation both start from catalogue entry 0, matching the combo defaults
        ' set in Charge_Fichier_Isolant.
        Project.Solar_loop.NomIsolant = Isolants(Project.Solar_loop.Idisolant).Material
        Project.Solar_loop.Kisolant = Isolants(Project.Solar_loop.Idisolant).HeatConductivity

        'initialisation Ballon solaire
        Project.Tank.Vbal = 2.0
        Project.Tank.Hbal = 2.5
        Project.Tank.EisolantBal = 150.0
        Project.Tank.Idisolant = 0
        Project.Tank.NomIsolant = Isolants(Project.Tank.Idisolant).Material
        Project.Tank.KisolantBal = Isolants(Project.Tank.Idisolant).HeatConductivity

        'initialisation Appoint bois
        Project.Appoint_bois.Pmax = 1.25
        Project.Appoint_bois.G = 0
        Project.Appoint_bois.MaintAn = "Non"
        Project.Appoint_bois.MaintReg = "Aucune"
        Project.Appoint_bois.DebJ = 1
        Project.Appoint_bois.FinJ = 1
        Project.Appoint_bois.DebM = "Janvier"
        Project.Appoint_bois.FinM = "Janvier"
        Project.Appoint_bois.Eff = 0.8
        Project.Appoint_bois.Idappoint = 0
        ' Both backup systems take the CO2 value of Appoints(0), while their own capacities and
        ' efficiencies differ.
        Project.Appoint_bois.CO2 = Appoints(Project.Appoint_bois.Idappoint).CO2

        'initialisation Appoint gaz
        Project.Appoint_gaz.Pmax = 5.0
        Project.Appoint_gaz.G = 0
        Project.Appoint_gaz.MaintAn = "Non"
        Project.Appoint_gaz.MaintReg = "Aucune"
        Project.Appoint_gaz.DebJ = 1
        Project.Appoint_gaz.FinJ = 1
        Project.Appoint_gaz.DebM = "Janvier"
        Project.Appoint_gaz.FinM = "Janvier"
        Project.Appoint_gaz.Eff = 0.9
        Project.Appoint_gaz.Idappoint = 0
        Project.Appoint_gaz.CO2 = Appoints(Project.Appoint_gaz.Idappoint).CO2

        'initialisation Réseau
        Project.Reseau.ChoixReseau = "Paramètres fixes"
        Project.Reseau.TCH = 70.0
        Project.Reseau.TFR = 50.0
        Project.Reseau.Qreseau = 0.015
        ' The network site copies the station name, so it must be assigned after the weather
        ' defaults above.
        Project.Reseau.Site = Project.Meteo.Station
        Project.Reseau.Tref = 0
        Project.Reseau.DebJ = 1
        Project.Reseau.FinJ = 15
        Project.Reseau.DebM = "Octobre"
        Project.Reseau.FinM = "Mai"
        Project.Reseau.ChoixTdep = "Fixe"
        Project.Reseau.TdepFixeC = 70.0
        Project.Reseau.TdepFixe = 70.0
        Project.Reseau.TdepextVar1C = -15.0
        Project.Reseau.TdepextVar2C = 10.0
        Project.Reseau.TdepVar1C = 100.0
        Project.Reseau.TdepVar2C = 80.0
        Project.Reseau.TdepextVar1 = -15.0
        Project.Reseau.TdepextVar2 = 10.0
        Project.Reseau.TdepVar1 = 100.0
        Project.Reseau.TdepVar2 = 80.0
        Project.Reseau.ChoixTret = "Débit variable - Température fixe"
        ' The fields ending in C are given values separate from their plain counterparts. They
        ' differ for QretFixe (200 versus 100), TretextVar3 (12 versus 14) and TretVar1 to
        ' TretVar3.
        Project.Reseau.QretFixeC = 200.0
        Project.Reseau.QretFixe = 100.0
        Project.Reseau.TretFixeC = 50.0
        Project.Reseau.TretFixe = 50.0
        Project.Reseau.QretVarFixe = 10.0
        Project.Reseau.TretextVar1C = -10.0
        Project.Reseau.TretextVar2C = 5.0
        Project.Reseau.TretextVar3C = 12.0
        Project.Reseau.TretVar1C = 44.0
        Project.Reseau.TretVar2C = 38.0
        Project.Reseau.TretVar3C = 54.0
        Project.Reseau.TretextVar1 = -10.0
        Project.Reseau.TretextVar2 = 5.0
        Project.Reseau.TretextVar3 = 14.0
        Project.Reseau.TretVar1 = 54.0
        Project.Reseau.TretVar2 = 54.0
        Project.Reseau.TretVar3 = 54.0
        Project.Reseau.QretVarVarC = 5.0
        Project.Reseau.QretVarVar = 5.0
        Project.Reseau.ReseauChoixEnergieProduite = "Global"
        Project.Reseau.Global1 = 870
        Project.Reseau.Global2 = 830
        Project.Reseau.Global3 = 690
        Project.Reseau.Global4 = 430
        Project.Reseau.Global5 = 350
        Project.Reseau.Global6 = 325
        Project.Reseau.Global7 = 300
        Project.Reseau.Global8 = 300
        Project.Reseau.Global9 = 360
        Project.Reseau.Global10 = 580
        Project.Reseau.Global11 = 750
        Project.Reseau.Global12 = 900
        ' The total is the sum of the twelve monthly values: 870 + 830 + 690 + 430 + 350 + 325 +
        ' 300 + 300 + 360 + 580 + 750 + 900 = 6685.
        Project.Reseau.GlobalTotal = Project.Reseau.Global1 + Project.Reseau.Global2 + Project.Reseau.Global3 + Project.Reseau.Global4 +
                                        Project.Reseau.Global5 + Project.Reseau.Global6 + Project.Reseau.Global7 + Project.Reseau.Global8 +
                                        Project.Reseau.Global9 + Project.Reseau.Global10 + Project.Reseau.Global11 + Project.Reseau.Global12
        Project.Reseau.Chauffage1 = 0
        Project.Reseau.Chauffage2 = 0
        Project.Reseau.Chauffage3 = 0
        Project.Reseau.Chauffage4 = 0
        Project.Reseau.Chauffage5 = 0
        Project.Reseau.Chauffage6 = 0
        Project.Reseau.Chauffage7 = 0
        Project.Reseau.Chauffage8 = 0
        Project.Reseau.Chauffage9 = 0
        Project.Reseau.Chauffage10 = 0
        Project.Reseau.Chauffage11 = 0
        Project.Reseau.Chauffage12 = 0
        ' With every month at 0, this total and the ones below are also 0. They are still computed
        ' from the months so each total stays consistent with its monthly values.
        Project.Reseau.ChauffageTotal = Project.Reseau.Chauffage1 + Project.Reseau.Chauffage2 + Project.Reseau.Chauffage3 + Project.Reseau.Chauffage4 +
                                            Project.Reseau.Chauffage5 + Project.Reseau.Chauffage6 + Project.Reseau.Chauffage7 + Project.Reseau.Chauffage8 +
                                             Project.Reseau.Chauffage9 + Project.Reseau.Chauffage10 + Project.Reseau.Chauffage11 + Project.Reseau.Chauffage12
        Project.Reseau.ECS1 = 0
        Project.Reseau.ECS2 = 0
        Project.Reseau.ECS3 = 0
        Project.Reseau.ECS4 = 0
        Project.Reseau.ECS5 = 0
        Project.Reseau.ECS6 = 0
        Project.Reseau.ECS7 = 0
        Project.Reseau.ECS8 = 0
        Project.Reseau.ECS9 = 0
        Project.Reseau.ECS10 = 0
        Project.Reseau.ECS11 = 0
        Project.Reseau.ECS12 = 0
        Project.Reseau.ECSTotal = Project.Reseau.ECS1 + Project.Reseau.ECS2 + Project.Reseau.ECS3 + Project.Reseau.ECS4 +
                                         Project.Reseau.ECS5 + Project.Reseau.ECS6 + Project.Reseau.ECS7 + Project.Reseau.ECS8 +
                                         Project.Reseau.ECS9 + Project.Reseau.ECS10 + Project.Reseau.ECS11 + Project.Reseau.ECS12
        Project.Reseau.UsageFixe1 = 0
        Project.Reseau.UsageFixe2 = 0
        Project.Reseau.UsageFixe3 = 0
        Project.Reseau.UsageFixe4 = 0
        Project.Reseau.UsageFixe5 = 0
        Project.Reseau.UsageFixe6 = 0
        Project.Reseau.UsageFixe7 = 0
        Project.Reseau.UsageFixe8 = 0
        Project.Reseau.UsageFixe9 = 0
        Project.Reseau.UsageFixe10 = 0
        Project.Reseau.UsageFixe11 = 0
        Project.Reseau.UsageFixe12 = 0
        Project.Reseau.UsageFixeTotal = Project.Reseau.UsageFixe1 + Project.Reseau.UsageFixe2 + Project.Reseau.UsageFixe3 + Project.Reseau.UsageFixe4 +
                                              Project.Reseau.UsageFixe5 + Project.Reseau.UsageFixe6 + Project.Reseau.UsageFixe7 + Project.Reseau.UsageFixe8 +
                                              Project.Reseau.UsageFixe9 + Project.Reseau.UsageFixe10 + Project.Reseau.UsageFixe11 + Project.Reseau.UsageFixe12
        Project.Reseau.Pertes1 = 0
        Project.Reseau.Pertes2 = 0
        Project.Reseau.Pertes3 = 0
        Project.Reseau.Pertes4 = 0
        Project.Reseau.Pertes5 = 0
        Project.Reseau.Pertes6 = 0
        Project.Reseau.Pertes7 = 0
        Project.Reseau.Pertes8 = 0
        Project.Reseau.Pertes9 = 0
        Project.Reseau.Pertes10 = 0
        Project.Reseau.Pertes11 = 0
        Project.Reseau.Pertes12 = 0
        Project.Reseau.PertesTotal = Project.Reseau.Pertes1 + Project.Reseau.Pertes2 + Project.Reseau.Pertes3 + Project.Reseau.Pertes4 +
                                         Project.Reseau.Pertes5 + Project.Reseau.Pertes6 + Project.Reseau.Pertes7 + Project.Reseau.Pertes8 +
                                         Project.Reseau.Pertes9 + Project.Reseau.Pertes10 + Project.Reseau.Pertes11 + Project.Reseau.Pertes12
        Project.Reseau.Total1 = 0
        Project.Reseau.Total2 = 0
        Project.Reseau.Total3 = 0
        Project.Reseau.Total4 = 0
        Project.Reseau.Total5 = 0
        Project.Reseau.Total6 = 0
        Project.Reseau.Total7 = 0
        Project.Reseau.Total8 = 0
        Project.Reseau.Total9 = 0
        Project.Reseau.Total10 = 0
        Project.Reseau.Total11 = 0
        Project.Reseau.Total12 = 0
        Project.Reseau.TotalTotal = Project.Reseau.Total1 + Project.Reseau.Total2 + Project.Reseau.Total3 + Project.Reseau.Total4 +
                                         Project.Reseau.Total5 + Project.Reseau.Total6 + Project.Reseau.Total7 + Project.Reseau.Total8 +
                                         Project.Reseau.Total9 + Project.Reseau.Total10 + Project.Reseau.Total11 + Project.Reseau.Total12
        ' These two values sit alongside the monthly global-use figures that follow, all of which
        ' start at 0.
        Project.Reseau.GlobalPertes = 8.0
        Project.Reseau.GlobalTECS = 60
        Project.Reseau.GlobalUsageFixe1 = 0
        Project.Reseau.GlobalUsageFixe2 = 0
        Project.Reseau.GlobalUsageFixe3 = 0
        Project.Reseau.GlobalUsageFixe4 = 0
        Project.Reseau.GlobalUsageFixe5 = 0
        Project.Reseau.GlobalUsageFixe6 = 0
        Project.Reseau.GlobalUsageFixe7 = 0
        Project.Reseau.GlobalUsageFixe8 = 0
        Project.Reseau.GlobalUsageFixe9 = 0
        Project.Reseau.GlobalUsageFixe10 = 0
        Project.Reseau.GlobalUsageFixe11 = 0
        Project.Reseau.GlobalUsageFixe12 = 0

        'initialisation bâtiment
        Project.Building.NbLog_Palier = 1000
        Project.Building.TconsECS = 45
        Project.Building.NbLogement1 = 4
        Project.Building.Appoint = 1

        'initialisation des données economiques RT 2012
        Project.DonneesEco.CoutCentraleSolaireUnitaire = 500.0
        ' Unit costs, aid rates, loan and discount rates, price rises and analysis length start
        ' from these fixed values and can be edited in the project.
        Project.DonneesEco.CoutStockageUnitaire = 200.0
        Project.DonneesEco.ConsoElec = 0.35
        Project.DonneesEco.EntretienRenouv = 1.0
        Project.DonneesEco.LocTerrain = 0.0
        Project.DonneesEco.FraisGestionAssu = 0.3
        Project.DonneesEco.TauxAideCentraleSolaire = 30.0
        Project.DonneesEco.TauxAideStockage = 30.0
        Project.DonneesEco.FondPropre = 0.0
        Project.DonneesEco.TauxEmprunt = 3.0
        Project.DonneesEco.DureeAnalyseEco = 20.0
        Project.DonneesEco.PrixElec = 60.0
        Project.DonneesEco.PrixEnergie1 = 45.0
        Project.DonneesEco.PrixEnergie2 = 35.0
        Project.DonneesEco.TauxActualisation = 4.0
        Project.DonneesEco.AugmPrixElec = 3.0
        Project.DonneesEco.AugmPrixEnergie1 = 3.0
        Project.DonneesEco.AugmPrixEnergie2 = 3.0
        Project.DonneesEco.AugmPrixMO = 2.0

    End Sub


End Class
