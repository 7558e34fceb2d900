' Lets the user pick weather and demand data for a study and converts them into hourly text tables
' for a calculation step; it also switches which input boxes the user can see or edit, and rejects
' impossible start days. Weather can come from a library station, chosen through StationMeteo and
' Meteos, or from a user file whose path goes into Project.Meteo.fichier and is then checked by
' VerificationFichierMeteo. Both paths call LectureFichierMeteo, which must set MessageMeteo and
' the shared FichierMeteo_* and TableauMeteo fields before anything is displayed or written. The
' export methods write 8761 rows keyed by seconds into Directory_Calcul. ChangeEtude is set to
' True whenever the weather source or file changes.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Math
Imports System.Data.SqlTypes

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    Private Sub RechercheWeb_picto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechercheWeb_picto.Click
        ' Opens a map search for the town typed in Ville inside the embedded WebBrowser, with the
        ' text appended as the value of the q query parameter.
        Me.WebBrowser1.Navigate("https://maps.google.fr/maps?q=" & Ville.Text)

    End Sub

    ''' <summary>
    ''' One handler serves the Click of both source radio buttons. While UpDate_Onglet_Info is True
    ''' nothing is changed, so setting the buttons from code neither toggles the panels nor marks
    ''' the study as changed.
    ''' </summary>
    Private Sub RadioButton_DonneesClimatiques_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_DonneesClimatiques_Fichier.Click, RadioButton_DonneesClimatiques_Biblio.Click
        If UpDate_Onglet_Info = False Then
            ' Biblio unchecked means file mode: the station list is hidden and the file group box
            ' is shown. The two panels are always set to opposite visibility.
            If RadioButton_DonneesClimatiques_Biblio.Checked = False Then
                StationMeteo.Visible = False
                GroupBox_DonneesClimatiques_Fichier.Visible = True
                ChangeEtude = True
            Else
                StationMeteo.Visible = True
                GroupBox_DonneesClimatiques_Fichier.Visible = False
                ChangeEtude = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the weather file named in Project.Meteo.fichier. On an error code it shows a message.
    ''' On success it shows the file's summary values and overwrites Project.Meteo with the file's
    ''' data. Str is a 13-element scratch array (indices 0 to 12) handed to the reader.
    ''' </summary>
    Private Sub VerificationFichierMeteo()
        Dim Str(12) As String

        ' Project.Meteo.fichier must already hold the full path.
        ' Button_SelectionnerFichierClimatique_Click sets it just before calling this method.
        FileNameMeteo = Me.Project.Meteo.fichier
        ' The code below reads MessageMeteo and the FichierMeteo_* values right after this call,
        ' so the reader is expected to set all of them, with "OK" meaning success.
        LectureFichierMeteo(FileNameMeteo, FichierMeteo_Nom, FichierMeteo_Latitude, FichierMeteo_TempExtMoy, FichierMeteo_IrradGlobTot, TableauMeteo, Str, NbLigneMeteo, NbColonneMeteo, MessageMeteo)
        If MessageMeteo <> "OK" Then
            ' Each known error code maps to its own message, and the second argument of
            ' MessageBox.Show is the caption. Any other code, including an empty string, falls
            ' through to "Erreur inconnue".
            Select Case MessageMeteo
                Case "ErreurLatitude"
                    MessageBox.Show("Erreur sur la latitude", "Le fichier de données météo n'est pas conforme aux spécifications requises.")
                Case "ErreurSurColonneHeure"
                    MessageBox.Show("Erreur sur la colonne ""Heures"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")
                Case "ErreurSurColonneJour"
                    MessageBox.Show("Erreur sur la colonne ""Jours"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")
                Case "ErreurSurColonneIrradGlob"
                    MessageBox.Show("Erreur sur la colonne ""Irradiation Globale"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")
                Case "ErreurSurColonneIrradDiffus"
                    MessageBox.Show("Erreur sur la colonne ""Irradiation Diffuse"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")
                Case "ErreurSurColonneTempExt"
                    MessageBox.Show("Erreur sur la colonne ""Température Extérieure"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")
                Case "ErreurSurColonneHumRelat"
                    MessageBox.Show("Erreur sur la colonne ""Humidité Relative"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")
                Case "ErreurSurColonneTempEauFroide"
                    MessageBox.Show("Erreur sur la colonne ""Température Eau Froide"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")
                Case "NombreLigneInsuffisant"
                    MessageBox.Show("Nombre de lignes insuffisant.", "Le fichier de données météo n'est pas conforme aux spécifications requises.")
                Case "ErreurFichier"
                    MessageBox.Show("Le nom du fichier n'existe pas", "Le fichier de données météo n'est pas conforme aux spécifications requises.")
                Case Else
                    MessageBox.Show("Erreur inconnue.", "Le fichier de données météo n'est pas conforme aux spécifications requises.")
            End Select
        Else

            ' Keeps one decimal by flooring, not rounding: 45.678 becomes 456.78, floors to 456,
            ' then shows 45.6. For negatives the floor goes downward, so -3.25 becomes -32.5,
            ' floors to -33, and shows -3.3.
            LabelFichierMeteo_Lat.Text = Convert.ToString(Decimal.Floor(CDec(FichierMeteo_Latitude * 10)) / 10)

            LabelFichierMeteo_TempExt.Text = Convert.ToString(Decimal.Floor(CDec(FichierMeteo_TempExtMoy * 10)) / 10)

            ' Total irradiation is shown as a whole number, floored, so 1234.9 shows as 1234.
            LabelFichierMeteo_Irrad.Text = Convert.ToString(Decimal.Floor(CDec(FichierMeteo_IrradGlobTot)))

            ' Identity, name and latitude come from the file. Every Project.Meteo field the reader
            ' does not return is reset to 0, so values left over from a library station chosen
            ' earlier do not stay in the project.
            Me.Project.Meteo.IdStation = 1000
            Me.Project.Meteo.Station = FichierMeteo_Nom
            Me.Project.Meteo.Latitude = FichierMeteo_Latitude
            Me.Project.Meteo.Longitude = 0
            Me.Project.Meteo.TextBase = 0
            Me.Project.Meteo.TEF_Av = 0
            Me.Project.Meteo.dtampl = 0
            Me.Project.Meteo.Departement = 0
            Me.Project.Meteo.Altitude = 0
            ' Here fichier holds the full path chosen in the dialog. Ecriture_fichier_meteo
            ' instead stores a bare name that it resolves under Directory_Data\Meteo.
            Me.Project.Meteo.fichier = FileNameMeteo
            Me.Project.Meteo.BibliothequeMeteo = False
            ChangeEtude = True
        End If
    End Sub

    ''' <summary>
    ''' The dialog opens in Directory_Etudes. On Cancel nothing changes. On OK the path is stored in
    ''' Project.Meteo.fichier before VerificationFichierMeteo runs, because that method reads its
    ''' path from there.
    ''' </summary>
    Private Sub Button_SelectionnerFichierClimatique_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SelectionnerFichierClimatique.Click

        OpenFileDialog_FichierClimatique.InitialDirectory = Directory_Etudes

        If OpenFileDialog_FichierClimatique.ShowDialog() = Windows.Forms.DialogResult.OK Then

            FileNameMeteo = OpenFileDialog_FichierClimatique.FileName
            Me.Project.Meteo.fichier = FileNameMeteo

            ' SafeFileName is the file name without its folder, so the label shows only the short
            ' name.
            Label_NomFichierClimatique.Text = OpenFileDialog_FichierClimatique.SafeFileName

            VerificationFichierMeteo()
        End If

    End Sub

    ''' <summary>
    ''' Only records the chosen demand file path in ReadFileNameBesoin, and only when the dialog
    ''' returns OK. The file is neither read nor checked here; Ecriture_fichier_besoin takes a path
    ''' as its parameter.
    ''' </summary>
    Private Sub Button_SelectionnerFichierBesoin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SelectionnerFichierBesoin.Click


        OpenFileDialog_FichierBesoin.InitialDirectory = Directory_Etudes

        If OpenFileDialog_FichierBesoin.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ReadFileNameBesoin = OpenFileDialog_FichierBesoin.FileName

        End If

    End Sub

    ''' <summary>
    ''' Exports the newly selected station's hourly data first, then shows its name and TextBase.
    ''' Meteos is indexed by SelectedIndex, so the list items must be in the same order as Meteos.
    ''' </summary>
    Private Sub StationMeteo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StationMeteo.SelectedIndexChanged

        Ecriture_fichier_meteo()

        Me.ReseauMeteoSite.Text = Meteos(Me.StationMeteo.SelectedIndex).Station
        Me.ReseauMeteoTextRef.Text = Meteos(Me.StationMeteo.SelectedIndex).TextBase
    End Sub

    ''' <summary>
    ''' Loads the weather file of the selected library station, writes it to Meteo.txt in
    ''' Directory_Calcul, and stores the minimum of column 4 in Project.Reseau.Tref.
    ''' </summary>
    Private Sub Ecriture_fichier_meteo()
        Dim I As Integer
        Dim Str(12) As String

        Me.Project.Meteo.fichier = Meteos(Me.StationMeteo.SelectedIndex).fichier

        ' Library files are resolved under Directory_Data plus "\Meteo\", so Project.Meteo.fichier
        ' holds only the name relative to that folder.
        FileNameMeteo = Directory_Data & "\Meteo\" & Me.Project.Meteo.fichier

        LectureFichierMeteo(FileNameMeteo, FichierMeteo_Nom, FichierMeteo_Latitude, FichierMeteo_TempExtMoy, FichierMeteo_IrradGlobTot, TableauMeteo, Str, NbLigneMeteo, NbColonneMeteo, MessageMeteo)


        ' Assigns the shared FileName field, not a local variable. Directory_Calcul is joined with
        ' no separator, so it must already end with one.
        FileName = Directory_Calcul & "Meteo.txt"
        ' On a read failure the method returns before the writer opens, so any existing Meteo.txt
        ' and the current Tref stay as they were.
        If MessageMeteo <> "OK" Then
            MessageBox.Show("Erreur de lecture du fichier meteo: " & MessageMeteo)
            Exit Sub
        End If
        ' Append is False, so Meteo.txt is replaced on every call. Encoding.Default is the
        ' system's ANSI code page.
        Using outputfile As New System.IO.StreamWriter(FileName, False, System.Text.Encoding.Default)
            Dim TexteFichier As String
            ' Header: "#1" and a tab on one line, then a declaration of a table with 8761 rows and
            ' 7 columns (one time column plus six data columns), matching the rows written below.
            TexteFichier = "#1" & vbTab & vbNewLine & "double Meteo(" & 8761 & "," & 7 & ")   # comment line "
            outputfile.WriteLine(TexteFichier)

            ' TrefMin starts at 200, above the column 4 values it is meant to catch, and ends as
            ' the lowest column 4 value over the 8761 rows. If every value is 200 or more, Tref
            ' ends up as 200.
            Dim TrefMin As Single = 200
            ' 0 To 8760 inclusive gives 8761 rows, so TableauMeteo needs at least 8761 rows and
            ' columns 1 to 6. Column 0 is not written; elapsed seconds replace it (row 1 is 3600,
            ' the last row is 8760 × 3600 = 31536000).
            For I = 0 To 8760
                If TableauMeteo(I, 4) < TrefMin Then TrefMin = TableauMeteo(I, 4)
                ' Values are space-separated. Convert.ToString uses the current culture, so under
                ' a French locale the decimals are written with a comma.
                TexteFichier = Convert.ToString(I * 3600) & " " & _
                               Convert.ToString(TableauMeteo(I, 1)) & " " & _
                               Convert.ToString(TableauMeteo(I, 2)) & " " & _
                               Convert.ToString(TableauMeteo(I, 3)) & " " & _
                               Convert.ToString(TableauMeteo(I, 4)) & " " & _
                               Convert.ToString(TableauMeteo(I, 5)) & " " & _
                               Convert.ToString(TableauMeteo(I, 6))
                outputfile.WriteLine(TexteFichier)
            Next I

            ' Set only after the whole loop has finished, so Tref is the minimum over the full
            ' year.
            Me.Project.Reseau.Tref = TrefMin
        End Using

    End Sub

    ''' <summary>
    ''' The FileName parameter hides the class field of the same name, so this method reads the path
    ''' passed in. It writes Besoin.txt with time plus columns 1 to 3 of TableauBesoin.
    ''' </summary>
    Private Sub Ecriture_fichier_besoin(ByVal FileName As String)
        Dim Str(12) As String
        Dim I As Integer

        ' The reader is expected to set Message, TableauBesoin and the size fields, as with the
        ' weather reader. The final argument 1 is passed as given.
        LectureFichierTexte(FileName, TableauBesoin, Str, NbLigneBesoin, NbColonneBesoin, Message, 1)

        ' WriteFileNameBesoin is assigned before the error check, so it points at Besoin.txt even
        ' when reading fails and nothing is written.
        WriteFileNameBesoin = Directory_Calcul & "Besoin.txt"
        If Message <> "OK" Then
            MessageBox.Show("Erreur de lecture du fichier besoin: " & Message)
            Exit Sub
        End If

        Using outputfile As New System.IO.StreamWriter(WriteFileNameBesoin, False, System.Text.Encoding.Default)
            Dim TexteFichier As String
            ' Declares 8761 rows and 4 columns: seconds plus three demand columns, matching the
            ' loop below.
            TexteFichier = "#1" & vbTab & vbNewLine & "double Besoin(" & 8761 & "," & 4 & ")   # comment line "
            outputfile.WriteLine(TexteFichier)
            ' Same layout as the weather export: rows 0 to 8760, first column I × 3600 seconds,
            ' culture-formatted values. TableauBesoin needs at least 8761 rows.
            For I = 0 To 8760
                TexteFichier = Convert.ToString(I * 3600) & " " & _
                               Convert.ToString(TableauBesoin(I, 1)) & " " & _
                               Convert.ToString(TableauBesoin(I, 2)) & " " & _
                               Convert.ToString(TableauBesoin(I, 3))
                outputfile.WriteLine(TexteFichier)
            Next I
        End Using

    End Sub

    ''' <summary>
    ''' Index 0 shows GroupBox43 and hides GroupBox44. Any other index, including -1 when nothing is
    ''' selected, shows GroupBox44 instead. Exactly one of the two is visible afterwards.
    ''' </summary>
    Private Sub ReseauChoixTdep_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReseauChoixTdep.SelectedIndexChanged
        If ReseauChoixTdep.SelectedIndex = 0 Then
            GroupBox43.Visible = True
            GroupBox44.Visible = False

        Else
            GroupBox43.Visible = False
            GroupBox44.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Three-way switch: index 0 shows GroupBox46, index 1 shows GroupBox48, and every other index,
    ''' including 2 or -1, shows GroupBox47. Exactly one of the three is visible afterwards.
    ''' </summary>
    Private Sub ReseauChoixTret_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReseauChoixTret.SelectedIndexChanged
        If ReseauChoixTret.SelectedIndex = 0 Then
            GroupBox46.Visible = True
            GroupBox48.Visible = False
            GroupBox47.Visible = False
        ElseIf ReseauChoixTret.SelectedIndex = 1 Then

            GroupBox46.Visible = False
            GroupBox48.Visible = True
            GroupBox47.Visible = False
        Else
            GroupBox46.Visible = False
            GroupBox48.Visible = False
            GroupBox47.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Despite its name, handles ReseauChoixEnergieProduite. Index 0 makes the twelve monthly
    ''' Global boxes editable and locks the per-use breakdown. Any other index does the reverse.
    ''' White marks an editable box and WhiteSmoke a locked one.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReseauChoixEnergieProduite.SelectedIndexChanged

        If ReseauChoixEnergieProduite.SelectedIndex = 0 Then
            ' GroupBox45 is visible only in this branch; the Else branch hides it.
            GroupBox45.Visible = True

            Global1.BackColor = Color.White
            Global2.BackColor = Color.White
            Global3.BackColor = Color.White
            Global4.BackColor = Color.White
            Global5.BackColor = Color.White
            Global6.BackColor = Color.White
            Global7.BackColor = Color.White
            Global8.BackColor = Color.White
            Global9.BackColor = Color.White
            Global10.BackColor = Color.White
            Global11.BackColor = Color.White
            Global12.BackColor = Color.White

            Chauffage1.BackColor = Color.WhiteSmoke
            Chauffage2.BackColor = Color.WhiteSmoke
            Chauffage3.BackColor = Color.WhiteSmoke
            Chauffage4.BackColor = Color.WhiteSmoke
            Chauffage5.BackColor = Color.WhiteSmoke
            Chauffage6.BackColor = Color.WhiteSmoke
            Chauffage7.BackColor = Color.WhiteSmoke
            Chauffage8.BackColor = Color.WhiteSmoke
            Chauffage9.BackColor = Color.WhiteSmoke
            Chauffage10.BackColor = Color.WhiteSmoke
            Chauffage11.BackColor = Color.WhiteSmoke
            Chauffage12.BackColor = Color.WhiteSmoke

            ECS1.BackColor = Color.WhiteSmoke
            ECS2.BackColor = Color.WhiteSmoke
            ECS3.BackColor = Color.WhiteSmoke
            ECS4.BackColor = Color.WhiteSmoke
            ECS5.BackColor = Color.WhiteSmoke
            ECS6.BackColor = Color.WhiteSmoke
            ECS7.BackColor = Color.WhiteSmoke
            ECS8.BackColor = Color.WhiteSmoke
            ECS9.BackColor = Color.WhiteSmoke
            ECS10.BackColor = Color.WhiteSmoke
            ECS11.BackColor = Color.WhiteSmoke
            ECS12.BackColor = Color.WhiteSmoke

            UsageFixe1.BackColor = Color.WhiteSmoke
            UsageFixe2.BackColor = Color.WhiteSmoke
            UsageFixe3.BackColor = Color.WhiteSmoke
            UsageFixe4.BackColor = Color.WhiteSmoke
            UsageFixe5.BackColor = Color.WhiteSmoke
            UsageFixe6.BackColor = Color.WhiteSmoke
            UsageFixe7.BackColor = Color.WhiteSmoke
            UsageFixe8.BackColor = Color.WhiteSmoke
            UsageFixe9.BackColor = Color.WhiteSmoke
            UsageFixe10.BackColor = Color.WhiteSmoke
            UsageFixe11.BackColor = Color.WhiteSmoke
            UsageFixe12.BackColor = Color.WhiteSmoke

            Pertes1.BackColor = Color.WhiteSmoke
            Pertes2.BackColor = Color.WhiteSmoke
            Pertes3.BackColor = Color.WhiteSmoke
            Pertes4.BackColor = Color.WhiteSmoke
            Pertes5.BackColor = Color.WhiteSmoke
            Pertes6.BackColor = Color.WhiteSmoke
            Pertes7.BackColor = Color.WhiteSmoke
            Pertes8.BackColor = Color.WhiteSmoke
            Pertes9.BackColor = Color.WhiteSmoke
            Pertes10.BackColor = Color.WhiteSmoke
            Pertes11.BackColor = Color.WhiteSmoke
            Pertes12.BackColor = Color.WhiteSmoke


            ' The Total boxes are locked here. The Else branch never touches their colour or
            ' ReadOnly, so after any switch they keep whatever state they last had.
            Total1.BackColor = Color.WhiteSmoke
            Total2.BackColor = Color.WhiteSmoke
            Total3.BackColor = Color.WhiteSmoke
            Total4.BackColor = Color.WhiteSmoke
            Total5.BackColor = Color.WhiteSmoke
            Total6.BackColor = Color.WhiteSmoke
            Total7.BackColor = Color.WhiteSmoke
            Total8.BackColor = Color.WhiteSmoke
            Total9.BackColor = Color.WhiteSmoke
            Total10.BackColor = Color.WhiteSmoke
            Total11.BackColor = Color.WhiteSmoke
            Total12.BackColor = Color.WhiteSmoke

            ' Only the Global boxes are writable in this mode. ReadOnly mirrors the colours set
            ' above, and the twelve numbered boxes of each row are handled alike.
            Global1.ReadOnly = False
            Global2.ReadOnly = False
            Global3.ReadOnly = False
            Global4.ReadOnly = False
            Global5.ReadOnly = False
            Global6.ReadOnly = False
            Global7.ReadOnly = False
            Global8.ReadOnly = False
            Global9.ReadOnly = False
            Global10.ReadOnly = False
            Global11.ReadOnly = False
            Global12.ReadOnly = False

            Chauffage1.ReadOnly = True
            Chauffage2.ReadOnly = True
            Chauffage3.ReadOnly = True
            Chauffage4.ReadOnly = True
            Chauffage5.ReadOnly = True
            Chauffage6.ReadOnly = True
            Chauffage7.ReadOnly = True
            Chauffage8.ReadOnly = True
            Chauffage9.ReadOnly = True
            Chauffage10.ReadOnly = True
            Chauffage11.ReadOnly = True
            Chauffage12.ReadOnly = True

            ECS1.ReadOnly = True
            ECS2.ReadOnly = True
            ECS3.ReadOnly = True
            ECS4.ReadOnly = True
            ECS5.ReadOnly = True
            ECS6.ReadOnly = True
            ECS7.ReadOnly = True
            ECS8.ReadOnly = True
            ECS9.ReadOnly = True
            ECS10.ReadOnly = True
            ECS11.ReadOnly = True
            ECS12.ReadOnly = True

            UsageFixe1.ReadOnly = True
            UsageFixe2.ReadOnly = True
            UsageFixe3.ReadOnly = True
            UsageFixe4.ReadOnly = True
            UsageFixe5.ReadOnly = True
            UsageFixe6.ReadOnly = True
            UsageFixe7.ReadOnly = True
            UsageFixe8.ReadOnly = True
            UsageFixe9.ReadOnly = True
            UsageFixe10.ReadOnly = True
            UsageFixe11.ReadOnly = True
            UsageFixe12.ReadOnly = True

            Pertes1.ReadOnly = True
            Pertes2.ReadOnly = True
            Pertes3.ReadOnly = True
            Pertes4.ReadOnly = True
            Pertes5.ReadOnly = True
            Pertes6.ReadOnly = True
            Pertes7.ReadOnly = True
            Pertes8.ReadOnly = True
            Pertes9.ReadOnly = True
            Pertes10.ReadOnly = True
            Pertes11.ReadOnly = True
            Pertes12.ReadOnly = True


            Total1.ReadOnly = True
            Total2.ReadOnly = True
            Total3.ReadOnly = True
            Total4.ReadOnly = True
            Total5.ReadOnly = True
            Total6.ReadOnly = True
            Total7.ReadOnly = True
            Total8.ReadOnly = True
            Total9.ReadOnly = True
            Total10.ReadOnly = True
            Total11.ReadOnly = True
            Total12.ReadOnly = True

        Else
            ' Breakdown mode: Global is locked and Chauffage, ECS, UsageFixe and Pertes become
            ' editable. Total is deliberately left out of every assignment in this branch.
            GroupBox45.Visible = False

            Global1.BackColor = Color.WhiteSmoke
            Global2.BackColor = Color.WhiteSmoke
            Global3.BackColor = Color.WhiteSmoke
            Global4.BackColor = Color.WhiteSmoke
            Global5.BackColor = Color.WhiteSmoke
            Global6.BackColor = Color.WhiteSmoke
            Global7.BackColor = Color.WhiteSmoke
            Global8.BackColor = Color.WhiteSmoke
            Global9.BackColor = Color.WhiteSmoke
            Global10.BackColor = Color.WhiteSmoke
            Global11.BackColor = Color.WhiteSmoke
            Global12.BackColor = Color.WhiteSmoke

            Chauffage1.BackColor = Color.White
            Chauffage2.BackColor = Color.White
            Chauffage3.BackColor = Color.White
            Chauffage4.BackColor = Color.White
            Chauffage5.BackColor = Color.White
            Chauffage6.BackColor = Color.White
            Chauffage7.BackColor = Color.White
            Chauffage8.BackColor = Color.White
            Chauffage9.BackColor = Color.White
            Chauffage10.BackColor = Color.White
            Chauffage11.BackColor = Color.White
            Chauffage12.BackColor = Color.White

            ECS1.BackColor = Color.White
            ECS2.BackColor = Color.White
            ECS3.BackColor = Color.White
            ECS4.BackColor = Color.White
            ECS5.BackColor = Color.White
            ECS6.BackColor = Color.White
            ECS7.BackColor = Color.White
            ECS8.BackColor = Color.White
            ECS9.BackColor = Color.White
            ECS10.BackColor = Color.White
            ECS11.BackColor = Color.White
            ECS12.BackColor = Color.White

            UsageFixe1.BackColor = Color.White
            UsageFixe2.BackColor = Color.White
            UsageFixe3.BackColor = Color.White
            UsageFixe4.BackColor = Color.White
            UsageFixe5.BackColor = Color.White
            UsageFixe6.BackColor = Color.White
            UsageFixe7.BackColor = Color.White
            UsageFixe8.BackColor = Color.White
            UsageFixe9.BackColor = Color.White
            UsageFixe10.BackColor = Color.White
            UsageFixe11.BackColor = Color.White
            UsageFixe12.BackColor = Color.White

            Pertes1.BackColor = Color.White
            Pertes2.BackColor = Color.White
            Pertes3.BackColor = Color.White
            Pertes4.BackColor = Color.White
            Pertes5.BackColor = Color.White
            Pertes6.BackColor = Color.White
            Pertes7.BackColor = Color.White
            Pertes8.BackColor = Color.White
            Pertes9.BackColor = Color.White
            Pertes10.BackColor = Color.White
            Pertes11.BackColor = Color.White
            Pertes12.BackColor = Color.White


            ' ReadOnly mirrors the colour choice above: WhiteSmoke boxes are locked and White
            ' boxes are writable.
            Global1.ReadOnly = True
            Global2.ReadOnly = True
            Global3.ReadOnly = True
            Global4.ReadOnly = True
            Global5.ReadOnly = True
            Global6.ReadOnly = True
            Global7.ReadOnly = True
            Global8.ReadOnly = True
            Global9.ReadOnly = True
            Global10.ReadOnly = True
            Global11.ReadOnly = True
            Global12.ReadOnly = True

            Chauffage1.ReadOnly = False
            Chauffage2.ReadOnly = False
            Chauffage3.ReadOnly = False
            Chauffage4.ReadOnly = False
            Chauffage5.ReadOnly = False
            Chauffage6.ReadOnly = False
            Chauffage7.ReadOnly = False
            Chauffage8.ReadOnly = False
            Chauffage9.ReadOnly = False
            Chauffage10.ReadOnly = False
            Chauffage11.ReadOnly = False
            Chauffage12.ReadOnly = False

            ECS1.ReadOnly = False
            ECS2.ReadOnly = False
            ECS3.ReadOnly = False
            ECS4.ReadOnly = False
            ECS5.ReadOnly = False
            ECS6.ReadOnly = False
            ECS7.ReadOnly = False
            ECS8.ReadOnly = False
            ECS9.ReadOnly = False
            ECS10.ReadOnly = False
            ECS11.ReadOnly = False
            ECS12.ReadOnly = False

            UsageFixe1.ReadOnly = False
            UsageFixe2.ReadOnly = False
            UsageFixe3.ReadOnly = False
            UsageFixe4.ReadOnly = False
            UsageFixe5.ReadOnly = False
            UsageFixe6.ReadOnly = False
            UsageFixe7.ReadOnly = False
            UsageFixe8.ReadOnly = False
            UsageFixe9.ReadOnly = False
            UsageFixe10.ReadOnly = False
            UsageFixe11.ReadOnly = False
            UsageFixe12.ReadOnly = False

            Pertes1.ReadOnly = False
            Pertes2.ReadOnly = False
            Pertes3.ReadOnly = False
            Pertes4.ReadOnly = False
            Pertes5.ReadOnly = False
            Pertes6.ReadOnly = False
            Pertes7.ReadOnly = False
            Pertes8.ReadOnly = False
            Pertes9.ReadOnly = False
            Pertes10.ReadOnly = False
            Pertes11.ReadOnly = False
            Pertes12.ReadOnly = False


        End If
    End Sub

    ''' <summary>
    ''' Checks only when the day changes, by matching the exact French month text. February rejects
    ''' 29, 30 and 31, so 29 is refused even in leap years. April, June, September and November
    ''' reject 31. A rejected day shows an alert and resets to "1". Changing the month after
    ''' choosing the day is not checked here.
    ''' </summary>
    Private Sub ReseauDebJ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReseauDebJ.SelectedIndexChanged
        If ReseauDebM.Text = "Février" Then
            If ReseauDebJ.Text = "29" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebJ.Text = "1"
            End If
            If ReseauDebJ.Text = "30" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebJ.Text = "1"
            End If
            If ReseauDebJ.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebJ.Text = "1"
            End If
        ElseIf ReseauDebM.Text = "Avril" Then
            If ReseauDebJ.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebJ.Text = "1"
            End If
        ElseIf ReseauDebM.Text = "Juin" Then
            If ReseauDebJ.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebJ.Text = "1"
            End If
        ElseIf ReseauDebM.Text = "Septembre" Then
            If ReseauDebJ.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebJ.Text = "1"
            End If
        ElseIf ReseauDebM.Text = "Novembre" Then
            If ReseauDebJ.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebJ.Text = "1"
            End If
        End If

    End Sub

End Class
