' Handles edits on several panels of the form: it converts heat-loss inputs between the linked UA,
' CE and CR boxes or derives all three from insulation data, converts exchanger UA to surface and
' back, and greys out or enables controls by radio choice. Each edit handler first sets
' ChangeBallon or ChangeCapteur, so other form code can see unsaved changes. Results are written
' into text boxes that raise TextChanged themselves, so the handlers re-enter. Help picture clicks
' open a topic of OCaSim.chm.
Imports System.IO

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the branch whose radio is checked reads inputs; the other boxes are outputs. Writes to
    ''' TextPertes_UA, _CE and _CR re-raise this handler, which recomputes from the same checked
    ''' input. TextDiametre is read but is not in the Handles list, so editing it alone triggers no
    ''' recompute.
    ''' </summary>
    Private Sub TextPertes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextPertes_UA.TextChanged, TextPertes_CR.TextChanged, TextPertes_CE.TextChanged, TextPertes_LambdaIso.TextChanged, TextPertes_EpIso.TextChanged, TextVolume.TextChanged

        ' Set before any parsing, so even an invalid or partial entry marks the data as changed.
        ChangeBallon = True

        Dim Lambda As Single
        Dim Epaisseur As Single
        Dim Diametre As Single
        Dim SkinFactor As Single
        Dim Volume As Single
        Dim STot As Single
        Dim UA As Single

        If RadioPertes_UA.Checked Then
            Try
                ' Empty or unparsable text throws and falls back to 0, which the guard below
                ' treats as missing input; parsing follows the current culture's decimal
                ' separator.
                SkinFactor = Convert.ToSingle(TextPertes_UA.Text)
            Catch ex As SystemException
                SkinFactor = 0
            End Try
            Try
                ' The box value is scaled by 1000, so 0.3 becomes 300; every formula below uses
                ' this scaled value.
                Volume = Convert.ToSingle(TextVolume.Text) * 1000
            Catch ex As SystemException
                Volume = 0
            End Try
            ' Both values must be nonzero, which also keeps the division by Volume below from
            ' running on zero.
            If Not (SkinFactor = 0) And Not (Volume = 0) Then
                ' Int floors, so results are cut rather than rounded to two decimals;
                ' 1080*SF/10/100 equals 1.08*SF, so 2.5 gives 2.7.
                TextPertes_CE.Text = Convert.ToString(Int(1080 * SkinFactor / 10) / 100)
                ' CR is 24*UA/Volume: UA 2.5 with scaled Volume 300 gives 0.2.
                TextPertes_CR.Text = Convert.ToString(Int(24 * SkinFactor / Volume * 100) / 100)
            End If
        End If

        If RadioPertes_CE.Checked Then
            Try
                Lambda = Convert.ToSingle(TextPertes_CE.Text)
            Catch ex As SystemException
                Lambda = 0
            End Try
            Try
                Volume = Convert.ToSingle(TextVolume.Text) * 1000
            Catch ex As SystemException
                Volume = 0
            End Try
            If Not (Lambda = 0) And Not (Volume = 0) Then
                ' Inverse of the UA branch, since 24*45 is 1080: CE 2.7 gives 2.7*1000/1080 = 2.5.
                TextPertes_UA.Text = Convert.ToString(Int(Lambda / 24 / 45 * 1000 * 100) / 100)
                ' Gives the same CR as the UA branch: CE 2.7 and Volume 300 give 2.7/300/45*1000 =
                ' 0.2.
                TextPertes_CR.Text = Convert.ToString(Int(Lambda / Volume / 45 * 1000 * 100) / 100)
            End If
        End If

        If RadioPertes_CR.Checked Then
            Try
                SkinFactor = Convert.ToSingle(TextPertes_CR.Text)
            Catch ex As SystemException
                SkinFactor = 0
            End Try
            Try
                Volume = Convert.ToSingle(TextVolume.Text) * 1000
            Catch ex As SystemException
                Volume = 0
            End Try
            If Not (SkinFactor = 0) And Not (Volume = 0) Then
                ' UA = CR*Volume/24 and CE = CR*Volume*45/1000, so CR 0.2 and Volume 300 give 2.5
                ' and 2.7; flooring can lose 0.01 on a round trip when Single arithmetic lands
                ' just below a value.
                TextPertes_UA.Text = Convert.ToString(Int(SkinFactor * Volume / 24 * 100) / 100)
                TextPertes_CE.Text = Convert.ToString(Int(SkinFactor * Volume * 45 / 1000 * 100) / 100)
            End If
        End If

        ' Derives all three loss values from thickness, conductivity, volume and diameter, so all
        ' three boxes become outputs.
        If RadioPertes_Theo.Checked Then
            Try
                Epaisseur = Convert.ToSingle(TextPertes_EpIso.Text)
            Catch ex As SystemException
                Epaisseur = 0
            End Try
            Try
                Lambda = Convert.ToSingle(TextPertes_LambdaIso.Text)
            Catch ex As SystemException
                Lambda = 0
            End Try
            Try
                Volume = Convert.ToSingle(TextVolume.Text) * 1000
            Catch ex As SystemException
                Volume = 0
            End Try
            Try
                Diametre = Convert.ToSingle(TextDiametre.Text)
            Catch ex As SystemException
                Diametre = 0
            End Try
            ' All four inputs must be nonzero, which rules out division by zero in
            ' Epaisseur/Lambda, the division by Diametre and 50/Volume.
            If Not (Epaisseur = 0) And Not (Lambda = 0) And Not (Volume = 0) And Not (Diametre = 0) Then
                ' Thickness 0.05 and conductivity 0.04 give 1/(0.1+1.25), about 0.741; for
                ' positive inputs the added 0.1 caps the result at 10.
                SkinFactor = 1 / (0.1 + Epaisseur / Lambda)
                ' Volume/1000 undoes the scaling; 4V/D plus πD²/2 is the surface of a closed
                ' cylinder with that volume and diameter, so 0.3 and 0.6 give 2 + 0.565, about
                ' 2.565.
                STot = (4 * Volume / 1000 / Diametre) + (3.14159 * Diametre * Diametre / 2)
                ' This factor uses the scaled volume: 1.1 + 50/300 is about 1.267, so with the
                ' values above UA is about 2.41, shown as 2.4; CE and CR then follow the UA-branch
                ' formulas.
                UA = (1.1 + (50 / Volume)) * SkinFactor * STot
                TextPertes_UA.Text = Convert.ToString(Int(UA * 100) / 100)
                TextPertes_CE.Text = Convert.ToString(Int(1080 * UA / 10) / 100)
                TextPertes_CR.Text = Convert.ToString(Int(24 * UA / Volume * 100) / 100)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Runs both for the radio being cleared and for the one being set, so a switch calls it twice;
    ''' disabling both boxes first and re-enabling only the checked one gives the same final state
    ''' either way, and neither box is enabled when neither radio is checked.
    ''' </summary>
    Private Sub RadioEchSol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioEchSol_UA.CheckedChanged, RadioEchSol_Surf.CheckedChanged

        ChangeBallon = True

        TextEchSol_UA.Enabled = False
        TextEchSol_UA.BackColor = Color.LightGray
        TextEchSol_Surf.Enabled = False
        TextEchSol_Surf.BackColor = Color.LightGray

        If RadioEchSol_UA.Checked Then
            TextEchSol_UA.Enabled = True
            TextEchSol_UA.BackColor = Color.White
        End If
        If RadioEchSol_Surf.Checked Then
            TextEchSol_Surf.Enabled = True
            TextEchSol_Surf.BackColor = Color.White
        End If

    End Sub
    ''' <summary>
    ''' Links the UA and surface boxes by a fixed factor of 350, and the checked radio picks the
    ''' input box; writing the other box re-raises this handler, which reads the same input again.
    ''' </summary>
    Private Sub TextEchSol_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEchSol_UA.TextChanged, TextEchSol_Surf.TextChanged

        ChangeBallon = True

        Dim SkinFactor As Single
        Dim Surface As Single

        If RadioEchSol_UA.Checked Then
            Try
                SkinFactor = Convert.ToSingle(TextEchSol_UA.Text)
            Catch ex As SystemException
                SkinFactor = 0
            End Try
            ' A zero or unparsable entry leaves the other box unchanged.
            If Not (SkinFactor = 0) Then
                ' UA 700 gives 700/350 = 2; Surface 1.5 gives 525 in the opposite branch.
                TextEchSol_Surf.Text = Convert.ToString(Int(SkinFactor / 350 * 100) / 100)
            End If
        End If

        If RadioEchSol_Surf.Checked Then
            Try
                Surface = Convert.ToSingle(TextEchSol_Surf.Text)
            Catch ex As SystemException
                Surface = 0
            End Try
            If Not (Surface = 0) Then
                TextEchSol_UA.Text = Convert.ToString(Int(Surface * 350 * 100) / 100)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Puts all three groups into the greyed, disabled state; the caller then re-enables only what
    ''' the current choice needs, so this must run first.
    ''' </summary>
    Private Sub Groupe_Appoint_Deselection()
        GroupBox_AppointHydrau.BackColor = Color.LightGray
        TextEchApp_UA.Enabled = False
        TextEchApp_UA.BackColor = Color.LightGray
        TextEchApp_Surf.Enabled = False
        TextEchApp_Surf.BackColor = Color.LightGray
        TextEchApp_HApp.Enabled = False
        TextEchApp_HApp.BackColor = Color.LightGray
        TextEchApp_HEchApp.Enabled = False
        TextEchApp_HEchApp.BackColor = Color.LightGray
        RadioEchApp_Surf.Enabled = False
        RadioEchApp_UA.Enabled = False

        GroupBox_AppointElec.BackColor = Color.LightGray
        TextBox_PRElec.Enabled = False
        TextBox_PRElec.BackColor = Color.LightGray
        TextBox_HRElec.Enabled = False
        TextBox_HRElec.BackColor = Color.LightGray

        GroupBox_AppointPAC.BackColor = Color.LightGray
        TextBox_HPAC_Bas.Enabled = False
        TextBox_HPAC_Bas.BackColor = Color.LightGray
        TextBox_HPAC_Haut.Enabled = False
        TextBox_HPAC_Haut.BackColor = Color.LightGray
    End Sub
    ''' <summary>
    ''' Also handles the two exchanger sub-radios, so switching between surface and UA refreshes
    ''' which box is enabled. If no main radio is checked, every group stays greyed and the picture
    ''' keeps its previous image.
    ''' </summary>
    Private Sub Radio_Appoint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_AppointHydrau.CheckedChanged, Radio_AppointPAC.CheckedChanged, Radio_AppointElec.CheckedChanged, RadioEchApp_Surf.CheckedChanged, RadioEchApp_UA.CheckedChanged
        ChangeBallon = True

        Call Groupe_Appoint_Deselection()

        If Radio_AppointHydrau.Checked Then
            GroupBox_AppointHydrau.BackColor = Color.White
            RadioEchApp_Surf.Enabled = True
            RadioEchApp_UA.Enabled = True
            ' Only the exchanger box that matches the sub-radio is enabled, while the two
            ' remaining boxes are enabled whichever sub-radio is checked.
            If RadioEchApp_UA.Checked Then
                TextEchApp_UA.Enabled = True
                TextEchApp_UA.BackColor = Color.White
            End If
            If RadioEchApp_Surf.Checked Then
                TextEchApp_Surf.Enabled = True
                TextEchApp_Surf.BackColor = Color.White
            End If
            TextEchApp_HApp.Enabled = True
            TextEchApp_HApp.BackColor = Color.White
            TextEchApp_HEchApp.Enabled = True
            TextEchApp_HEchApp.BackColor = Color.White
            ImageBallon.Image = My.Resources.Image1

        End If
        If Radio_AppointElec.Checked Then
            GroupBox_AppointElec.BackColor = Color.White
            TextBox_PRElec.Enabled = True
            TextBox_PRElec.BackColor = Color.White
            TextBox_HRElec.Enabled = True
            TextBox_HRElec.BackColor = Color.White
            ImageBallon.Image = My.Resources.Image1

        End If
        If Radio_AppointPAC.Checked Then
            GroupBox_AppointPAC.BackColor = Color.White
            TextBox_HPAC_Bas.Enabled = True
            TextBox_HPAC_Bas.BackColor = Color.White
            TextBox_HPAC_Haut.Enabled = True
            TextBox_HPAC_Haut.BackColor = Color.White
            ImageBallon.Image = My.Resources.Image1

        End If

    End Sub

    Private Sub Capteur_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTypeCapteur.TextChanged, TextSE.TextChanged, TextSHT.TextChanged, TextModele.TextChanged, TextFabricant.TextChanged, TextDateCertif.TextChanged, TextB0.TextChanged, TextC.TextChanged, TextA2.TextChanged, TextA1.TextChanged, TextEta0.TextChanged, TextDateAvisTech.TextChanged, TextCertifKeymark.TextChanged, TextAvisTechnique.TextChanged
        ' Only records that one of these fields changed; no value is parsed or checked here.
        ChangeCapteur = True
    End Sub
    ''' <summary>
    ''' A bare file name resolves against the process's current directory, which need not be the
    ''' executable's folder; if the file is absent, a message box replaces the help topic.
    ''' </summary>
    Private Sub Help_DonneesGeo_Picto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help_DonneesGeo_Picto.Click
        If File.Exists("OCaSim.chm") Then
            Help.ShowHelp(Me, "OCaSim.chm", "OCaSim_Onglet_Infos_Climat.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    ''' <summary>
    ''' This handler and the two others without a Handles clause run only if attached with
    ''' AddHandler; each differs from the rest only in its topic page.
    ''' </summary>
    Private Sub Help_Batiment_Picto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If File.Exists("OCaSim.chm") Then
            Help.ShowHelp(Me, "OCaSim.chm", "OCaSim_Onglet_Definition_Batiment.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub
    Private Sub Help_TempConsigne_Picto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If File.Exists("OCaSim.chm") Then
            Help.ShowHelp(Me, "OCaSim.chm", "OCaSim_Onglet_Definition_Consignes.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    Private Sub Help_CapteursSolaires_Picto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help_CapteursSolaires_Picto.Click
        If File.Exists("OCaSim.chm") Then
            Help.ShowHelp(Me, "OCaSim.chm", "OCaSim_Onglet_Definition_Capteurs.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub
    Private Sub Help_Appartement_Picto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If File.Exists("OCaSim.chm") Then
            Help.ShowHelp(Me, "OCaSim.chm", "OCaSim_Onglet_Definition_Appartements.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    Private Sub Help_Rapport_Picto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help_Rapport_Picto.Click
        If File.Exists("OCaSim.chm") Then
            Help.ShowHelp(Me, "OCaSim.chm", "OCaSim_Onglet_Resultats_Rapport.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    Private Sub Help_Picto_Bilan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help_Picto_Bilan.Click
        If File.Exists("OCaSim.chm") Then
            Help.ShowHelp(Me, "OCaSim.chm", "OCaSim_Onglet_Resultats_BilanEner.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    Private Sub Help_Picto_Environnement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help_Picto_Environnement.Click
        If File.Exists("OCaSim.chm") Then
            Help.ShowHelp(Me, "OCaSim.chm", "OCaSim_Onglet_Resultats_BilanEnv.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

End Class
