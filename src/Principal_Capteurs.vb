' Drives the record editor on the main form and two result actions: opening the report dialog and
' exporting the project with its results to XML. Affichage_Caracteristiques_Capteur copies the
' record selected in ComboCapteur into the edit boxes, stores its index in IndexCapteurAffiche and
' plots a curve from its coefficients. The two save handlers read the boxes back and rewrite the
' whole Capteurs list to Capteurs.xml. ChangeCapteur is the modified flag that
' ComboCapteur_SelectedIndexChanged checks before it replaces the shown record. Validating
' handlers check each numeric box against a range, and the loss radio buttons enable only the tank
' fields that belong to the chosen mode.
Imports System.Xml.Serialization
Imports System.IO

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The report needs a saved study. While FileNameProject is empty, only a message is shown and
    ''' the dialog never opens.
    ''' </summary>
    Private Sub AffichageRapport2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AffichageRapport2.Click
        If FileNameProject = "" Then
            MessageBox.Show("Enregistrer au préalable l'étude", "Etude non sauvegardée")
            Exit Sub
        End If
        AffichageResultats2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes ProjectResultat as XML next to the project file, after refreshing its Project and
    ''' Resultat from the form's current fields.
    ''' </summary>
    Private Sub ExportResultat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportResultat.Click
        Dim FileName As String = FileNameProject
        ' The extension ".ocasim" (seven characters) is dropped, so "Etude.ocasim" becomes
        ' "Etude_Projet.xml". A name of seven characters or fewer keeps its full text before the suffix.
        Dim pos = FileName.Length
        If pos > 7 Then
            FileName = FileName.Remove(pos - 7, 7)
        End If
        FileName = FileName & "_Projet.xml"
        ' A StreamWriter opened on a path creates the file, or overwrites an earlier export with
        ' the same name.
        Dim objWriter As New StreamWriter(FileName)
        Dim XMLProjetResultat As New XmlSerializer(ProjectResultat.GetType)

        ' These are copied in just before serializing, so the export reflects the current project
        ' and results rather than whatever ProjectResultat held before.
        ProjectResultat.Project = Project
        ProjectResultat.Resultat = Resultat

        XMLProjetResultat.Serialize(objWriter, Me.ProjectResultat)

        objWriter.Close()
        MessageBox.Show("Nom de fichier : " & FileName, "Fichier Exporté")
    End Sub

    ''' <summary>
    ''' Reads the record at ComboCapteur.SelectedIndex, so the combo's item order must match the
    ''' order of the Capteurs list. An index of -1, with nothing selected, fails on the list lookup.
    ''' </summary>
    Private Sub Affichage_Caracteristiques_Capteur()
        ' Saves write back to this index, so they reach the record on screen even after the combo
        ' selection has already moved on.
        IndexCapteurAffiche = ComboCapteur.SelectedIndex
        TextFabricant.Text = Capteurs(ComboCapteur.SelectedIndex).Fabricant
        TextModele.Text = Capteurs(ComboCapteur.SelectedIndex).NomProduit
        TextTypeCapteur.Text = Capteurs(ComboCapteur.SelectedIndex).TypeCapteur

        TextSHT.Text = Capteurs(ComboCapteur.SelectedIndex).SHorsTout
        TextSE.Text = Capteurs(ComboCapteur.SelectedIndex).SEntree

        TextEta0.Text = Capteurs(ComboCapteur.SelectedIndex).eta0_SE
        TextA1.Text = Capteurs(ComboCapteur.SelectedIndex).a1_SE
        TextA2.Text = Capteurs(ComboCapteur.SelectedIndex).a2_SE
        TextC.Text = Capteurs(ComboCapteur.SelectedIndex).C_SE
        TextB0.Text = Capteurs(ComboCapteur.SelectedIndex).b0

        TextCertifKeymark.Text = Capteurs(ComboCapteur.SelectedIndex).CertificatKeymark
        TextDateCertif.Text = Capteurs(ComboCapteur.SelectedIndex).DateKeymark

        TextAvisTechnique.Text = Capteurs(ComboCapteur.SelectedIndex).AvisTechnique
        TextDateAvisTech.Text = Capteurs(ComboCapteur.SelectedIndex).DateAvisTechnique

        'Affichage graphique rendement capteur
        GraphRendementCapteur.Series(0).Points.Clear()
        Dim i As Integer
        Dim rend As Single
        Dim DT As Single
        DT = 0
        ' Plots fifty points, with DT running from 0 to about 0.49 in steps of 0.01, summed in
        ' Single, so the values drift slightly. Each point is (eta0 - DT*a1 - DT*DT*1000*a2) * SE
        ' * 1000, taken from the box texts by implicit conversion. With eta0 0.8, a1 4, a2 0.01,
        ' SE 2 and DT 0.1, this gives 0.8 - 0.4 - 0.1 = 0.3, and 0.3 times 2000 is 600.
        For i = 1 To 50
            rend = (TextEta0.Text - DT * TextA1.Text - DT * DT * 1000 * TextA2.Text) * TextSE.Text * 1000
            ' Negative results are plotted as zero, so the curve flattens once the subtracted
            ' terms exceed eta0.
            If rend < 0 Then
                rend = 0
            End If
            GraphRendementCapteur.Series(0).Points.AddXY(DT, rend)
            DT = DT + 0.01

        Next

    End Sub

    ''' <summary>
    ''' Writes the boxes into Capteurs(IndexCapteurAffiche), not into the current combo selection.
    ''' When this runs from ComboCapteur_SelectedIndexChanged, the combo already points at the new
    ''' item, but the boxes and the index still belong to the previous record, so the edits land on
    ''' the right one.
    ''' </summary>
    Private Sub EnregistreCapteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistreCapteur.Click
        'Enregistrer le capteur existant modifié
        Result = MessageBox.Show("Etes-vous sûr d'enregistrer les modifications du capteur existant ?", "Enregistrer les modifications du capteur", MessageBoxButtons.YesNo)
        If Result = DialogResult.Yes Then
            Capteurs(IndexCapteurAffiche).Fabricant = TextFabricant.Text
            Capteurs(IndexCapteurAffiche).NomProduit = TextModele.Text
            Capteurs(IndexCapteurAffiche).TypeCapteur = TextTypeCapteur.Text

            ' Convert.ToSingle throws on text that is not a number. The Validating handlers below
            ' check these boxes against ranges before focus can leave them.
            Capteurs(IndexCapteurAffiche).SHorsTout = Convert.ToSingle(TextSHT.Text)
            Capteurs(IndexCapteurAffiche).SEntree = Convert.ToSingle(TextSE.Text)

            Capteurs(IndexCapteurAffiche).eta0_SE = Convert.ToSingle(TextEta0.Text)
            Capteurs(IndexCapteurAffiche).a1_SE = Convert.ToSingle(TextA1.Text)
            Capteurs(IndexCapteurAffiche).a2_SE = Convert.ToSingle(TextA2.Text)
            Capteurs(IndexCapteurAffiche).C_SE = Convert.ToSingle(TextC.Text)
            Capteurs(IndexCapteurAffiche).b0 = Convert.ToSingle(TextB0.Text)

            Capteurs(IndexCapteurAffiche).CertificatKeymark = TextCertifKeymark.Text
            Capteurs(IndexCapteurAffiche).DateKeymark = TextDateCertif.Text

            Capteurs(IndexCapteurAffiche).AvisTechnique = TextAvisTechnique.Text
            Capteurs(IndexCapteurAffiche).DateAvisTechnique = TextDateAvisTech.Text

            'Sauvegarde de la base de Capteur
            Dim objWriter As New System.IO.StreamWriter(Directory_Data & "Capteurs.xml")
            ' The whole list is rewritten. Directory_Data is joined to the file name directly, so
            ' it must end with a path separator.
            Dim writer As New System.Xml.Serialization.XmlSerializer(GetType(List(Of Capteur)))
            writer.Serialize(objWriter, Capteurs)
            objWriter.Close()
            ' Cleared only when the user answers Yes. Declining leaves the modified flag set.
            ChangeCapteur = False
        End If

    End Sub

    ''' <summary>
    ''' Builds a new record from the boxes, appends it to Capteurs and rewrites Capteurs.xml. It
    ''' then adds the same label to both combos, so their indices stay aligned with the list.
    ''' </summary>
    Private Sub EnregistreNouveauCapteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistreNouveauCapteur.Click
        'Enregistrer le nouveau capteur
        Dim NouveauCapteur As New Capteur
        NouveauCapteur.Fabricant = TextFabricant.Text
        NouveauCapteur.NomProduit = TextModele.Text
        NouveauCapteur.TypeCapteur = TextTypeCapteur.Text

        NouveauCapteur.SHorsTout = Convert.ToSingle(TextSHT.Text)
        NouveauCapteur.SEntree = Convert.ToSingle(TextSE.Text)

        NouveauCapteur.eta0_SE = Convert.ToSingle(TextEta0.Text)
        NouveauCapteur.a1_SE = Convert.ToSingle(TextA1.Text)
        NouveauCapteur.a2_SE = Convert.ToSingle(TextA2.Text)
        NouveauCapteur.C_SE = Convert.ToSingle(TextC.Text)
        NouveauCapteur.b0 = Convert.ToSingle(TextB0.Text)

        NouveauCapteur.CertificatKeymark = TextCertifKeymark.Text
        NouveauCapteur.DateKeymark = TextDateCertif.Text

        NouveauCapteur.AvisTechnique = TextAvisTechnique.Text
        NouveauCapteur.DateAvisTechnique = TextDateAvisTech.Text

        ' Set before the Add. With 3 records, the new one gets 4, which is its 1-based position in
        ' the list.
        NouveauCapteur.IdCapteur = Capteurs.Count + 1

        Capteurs.Add(NouveauCapteur)
        'Sauvegarde de la base de Capteur
        Dim objWriter As New System.IO.StreamWriter(Directory_Data & "Capteurs.xml")
        Dim writer As New System.Xml.Serialization.XmlSerializer(GetType(List(Of Capteur)))
        writer.Serialize(objWriter, Capteurs)
        objWriter.Close()

        ' Uses the same "Fabricant : NomProduit" label as ComboCapteur, so both combos keep list
        ' order.
        ComboNomCapteur.Items.Add(NouveauCapteur.Fabricant & " : " & NouveauCapteur.NomProduit)

        ComboCapteur.Items.Add(NouveauCapteur.Fabricant & " : " & NouveauCapteur.NomProduit)
        ' The new item was added last to both the list and the combo, so Count - 1 selects it and
        ' redisplays it through SelectedIndexChanged. The boxes already show it.
        IndexCapteurAffiche = Capteurs.Count - 1
        ComboCapteur.SelectedIndex = Capteurs.Count - 1


    End Sub

    Private Sub RadioButtonCapteur_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonKeymark.CheckedChanged, RadioButtonPerformance.CheckedChanged
        ' A switch between options can raise CheckedChanged for more than one button. Each block
        ' tests Checked, so only the selected option loads its page. The catch loads a shorter
        ' fallback address if the first one cannot be parsed.
        If RadioButtonKeymark.Checked Then
            WebBrowserCapteur.Visible = True
            Try
                WebBrowserCapteur.Navigate(New Uri("http://solarkey.dk/solarkeymarkdata/qCollectorCertificates/ShowQCollectorCertificatesTable.aspx"))
            Catch ex As UriFormatException
                WebBrowserCapteur.Navigate(New Uri("http://solarkey.dk"))
            End Try
        End If

        If RadioButtonAvisTechnique.Checked Then
            WebBrowserCapteur.Visible = True
            Try
                WebBrowserCapteur.Navigate(New Uri("http://www.cstb.fr/evaluations/atec-et-dta/rechercher-un-atec-ou-un-dta.html"))
            Catch ex As UriFormatException
                WebBrowserCapteur.Navigate(New Uri("http://www.cstb.fr"))
            End Try
        End If

        ' This final If/Else decides visibility. The performance option shows the graph and hides
        ' the browser, and any other state shows the browser, whatever the blocks above set.
        If RadioButtonPerformance.Checked Then
            GraphRendementCapteur.Visible = True
            WebBrowserCapteur.Visible = False
        Else
            GraphRendementCapteur.Visible = False
            WebBrowserCapteur.Visible = True
        End If

    End Sub

    Private Sub ComboCapteur_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCapteur.SelectedIndexChanged
        ' Offers to save pending edits before the new record replaces the boxes. The save still
        ' targets IndexCapteurAffiche, which at this point holds the old record.
        If ChangeCapteur Then
            Result = MessageBox.Show("Le capteur a été modifié. L'enregistrer ?", "Enregistrer les modifications", MessageBoxButtons.YesNo)
            If Result = DialogResult.Yes Then
                EnregistreCapteur_Click(sender, e)
            End If
        End If

        ChangeCapteur = False
        Affichage_Caracteristiques_Capteur()
        ' Cleared again after the display, so any change flag raised while the boxes were refilled
        ' is dropped and the newly shown record starts unmodified.
        ChangeCapteur = False
    End Sub

    ''' <summary>
    ''' Shared by both surface boxes. If ValidationSaisie rejects the text for the range 1 to 15,
    ''' the focus change is cancelled, the whole text is selected for retyping, and ErreurSaisie is
    ''' shown beside the box.
    ''' </summary>
    Private Sub Surface_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextSHT.Validating, TextSE.Validating
        If ValidationSaisie(sender.text, ErreurSaisie, 1, 15) = False Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If
    End Sub

    ''' <summary>
    ''' Runs only after validation has passed, and removes the error icon set on failure.
    ''' </summary>
    Private Sub Surface_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextSHT.Validated, TextSE.Validated
        ErrorProvider.SetError(sender, "")
    End Sub


    ''' <summary>
    ''' Same pattern as the surface check, with the range 0.5 to 0.9.
    ''' </summary>
    Private Sub Eta0_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextEta0.Validating
        If ValidationSaisie(sender.text, ErreurSaisie, 0.5, 0.9) = False Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If
    End Sub

    Private Sub Eta0_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEta0.Validated
        ErrorProvider.SetError(sender, "")
    End Sub

    ''' <summary>
    ''' Same pattern, with the range 0.5 to 15.
    ''' </summary>
    Private Sub A1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextA1.Validating
        If ValidationSaisie(sender.text, ErreurSaisie, 0.5, 15) = False Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If
    End Sub

    Private Sub A1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextA1.Validated
        ErrorProvider.SetError(sender, "")
    End Sub

    ''' <summary>
    ''' Same pattern, with the range 0 to 0.1.
    ''' </summary>
    Private Sub A2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextA2.Validating
        If ValidationSaisie(sender.text, ErreurSaisie, 0, 0.1) = False Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If
    End Sub

    Private Sub A2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextA2.Validated
        ErrorProvider.SetError(sender, "")
    End Sub

    ''' <summary>
    ''' Same pattern, with the range 0.5 to 15000.
    ''' </summary>
    Private Sub C_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextC.Validating
        If ValidationSaisie(sender.text, ErreurSaisie, 0.5, 15000) = False Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If
    End Sub

    Private Sub C_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextC.Validated
        ErrorProvider.SetError(sender, "")
    End Sub

    ''' <summary>
    ''' Same pattern, with the range 0.01 to 0.8.
    ''' </summary>
    Private Sub B0_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextB0.Validating
        If ValidationSaisie(sender.text, ErreurSaisie, 0.01, 0.8) = False Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If
    End Sub

    Private Sub B0_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextB0.Validated
        ErrorProvider.SetError(sender, "")
    End Sub

    ''' <summary>
    ''' Marks the tank data as changed, greys out all five loss boxes, then re-enables only those
    ''' for the checked mode. Whichever radio button fired, only one mode's inputs stay editable.
    ''' </summary>
    Private Sub RadioPertes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioPertes_CE.CheckedChanged, _
    RadioPertes_CR.CheckedChanged, RadioPertes_Theo.CheckedChanged, RadioPertes_UA.CheckedChanged
        ChangeBallon = True

        'Dévalidation de toutes les données du ballon
        TextPertes_UA.Enabled = False
        TextPertes_UA.BackColor = Drawing.Color.LightGray
        TextPertes_CE.Enabled = False
        TextPertes_CE.BackColor = Drawing.Color.LightGray
        TextPertes_CR.Enabled = False
        TextPertes_CR.BackColor = Drawing.Color.LightGray
        TextPertes_LambdaIso.Enabled = False
        TextPertes_LambdaIso.BackColor = Drawing.Color.LightGray
        TextPertes_EpIso.Enabled = False
        TextPertes_EpIso.BackColor = Drawing.Color.LightGray

        'Validation des données du ballon pour le mode de pertes sélectionné
        If RadioPertes_UA.Checked = True Then
            TextPertes_UA.Enabled = True
            TextPertes_UA.BackColor = Drawing.Color.White
        End If
        If RadioPertes_CE.Checked = True Then
            TextPertes_CE.Enabled = True
            TextPertes_CE.BackColor = Drawing.Color.White
        End If
        If RadioPertes_CR.Checked = True Then
            TextPertes_CR.Enabled = True
            TextPertes_CR.BackColor = Drawing.Color.White
        End If
        ' This is the only mode that re-enables two boxes rather than one.
        If RadioPertes_Theo.Checked = True Then
            TextPertes_LambdaIso.Enabled = True
            TextPertes_LambdaIso.BackColor = Drawing.Color.White

            TextPertes_EpIso.Enabled = True
            TextPertes_EpIso.BackColor = Drawing.Color.White
        End If

    End Sub

End Class
