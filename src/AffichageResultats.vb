' Fills a read-only results report with the current project's inputs and computed results, and can
' save that report to a file next to the project. On load, every value is copied from `Principal`:
' general information, collector and weather data, network, tank and backup settings come from
' `Principal.Project`. Monthly and annual figures come from `Principal`'s own grids, and economic
' results come from `Principal.Resultat`. The form keeps no state of its own beyond its controls,
' so it shows whatever `Principal` held when it was opened. The image menu item passes the `Fiche`
' group box and a path derived from the project file name to `CaptureImage`.
Partial Public Class AffichageResultats
    Inherits System.Windows.Forms.Form

    Friend WithEvents EtudeRealiseePar As System.Windows.Forms.TextBox
    Friend WithEvents MaitreOuvrage As System.Windows.Forms.TextBox
    Friend WithEvents NomProjet As System.Windows.Forms.TextBox
    Friend WithEvents Adresse2 As System.Windows.Forms.TextBox
    Friend WithEvents Adresse1 As System.Windows.Forms.TextBox
    Friend WithEvents Ville As System.Windows.Forms.TextBox
    Friend WithEvents Azimuth As System.Windows.Forms.TextBox
    Friend WithEvents Slope As System.Windows.Forms.TextBox
    Friend WithEvents SEntreeTotale As System.Windows.Forms.TextBox
    Friend WithEvents SEntreeUnitaire As System.Windows.Forms.TextBox
    Friend WithEvents a1 As System.Windows.Forms.TextBox
    Friend WithEvents a2 As System.Windows.Forms.TextBox
    Friend WithEvents Eta0 As System.Windows.Forms.TextBox
    Friend WithEvents NombreCapteur As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Receives one point per month, taken from column 1 of `Principal`'s monthly grid in row
    ''' order.
    ''' </summary>
    Friend WithEvents ChartCapteur As System.Windows.Forms.DataVisualization.Charting.Chart
    ''' <summary>
    ''' The group box handed to `CaptureImage` when the report image is saved, so the saved image
    ''' covers the controls inside it.
    ''' </summary>
    Friend WithEvents Fiche As System.Windows.Forms.GroupBox
    Friend WithEvents StationMeteo As System.Windows.Forms.TextBox
    Friend WithEvents NomCapteur As System.Windows.Forms.TextBox
    Friend WithEvents NoyauCalcul As System.Windows.Forms.Label
    Friend WithEvents DataGridResultatsAnnuels As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridResultatsMensuels As System.Windows.Forms.DataGridView
    Friend WithEvents LabelCO2evite As System.Windows.Forms.Label
    Friend WithEvents Tretour As System.Windows.Forms.TextBox
    Friend WithEvents Tdepart As System.Windows.Forms.TextBox
    Friend WithEvents ECO_InvestHorsAideParm2 As System.Windows.Forms.TextBox
    Friend WithEvents ECO_AideParTEP As System.Windows.Forms.TextBox
    Friend WithEvents ECO_LCOE As System.Windows.Forms.TextBox
    Friend WithEvents ECO_InvestAvecAide As System.Windows.Forms.TextBox
    Friend WithEvents ECO_AideTotale As System.Windows.Forms.TextBox
    Friend WithEvents ECO_InvestHorsAide As System.Windows.Forms.TextBox
    Friend WithEvents VolumeBallon As System.Windows.Forms.TextBox
    Friend WithEvents HauteurBallon As System.Windows.Forms.TextBox
    Friend WithEvents EpaisseurIsolantBallon As System.Windows.Forms.TextBox
    Friend WithEvents Efficiency1 As System.Windows.Forms.TextBox
    Friend WithEvents PuissanceMaxBois As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Efficiency2 As System.Windows.Forms.TextBox
    Friend WithEvents PuissanceMaxGaz As System.Windows.Forms.TextBox
    Friend WithEvents ReseauFinM As System.Windows.Forms.TextBox
    Friend WithEvents ReseauDebM As System.Windows.Forms.TextBox
    Friend WithEvents ReseauFinJ As System.Windows.Forms.TextBox
    Friend WithEvents ReseauDebJ As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Although named as combo boxes, these are text boxes; `Load` writes either the selected text
    ''' of `Principal`'s combo boxes or the project's stored values into them.
    ''' </summary>
    Friend WithEvents ComboMaintenanceReguliereBois As System.Windows.Forms.TextBox
    Friend WithEvents ComboMaintenanceAnnuelleBois As System.Windows.Forms.TextBox
    Friend WithEvents ComboEnergieAppoint1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboEnergieAppoint2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboMaintenanceReguliereGaz As System.Windows.Forms.TextBox
    Friend WithEvents ComboMaintenanceAnnuelleGaz As System.Windows.Forms.TextBox
    Friend WithEvents ComboIsolantBallon As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DescripEnergRes As System.Windows.Forms.TextBox
    Friend WithEvents ChartEco As System.Windows.Forms.DataVisualization.Charting.Chart

    Private Sub QuitterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub Image_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Image.Click
        ' `FileNameProject` must not be `Nothing`, since its `Length` is read straight away.
        Dim chemin As String = Principal.FileNameProject
        Dim taille = chemin.Length
        ' The extension ".ocasim" (seven characters) is dropped before the suffix is added. A path
        ' of seven characters or fewer gets the suffix added to the whole name.
        If taille > 7 Then
            ' The last seven characters are removed whatever they are: "etude.ocasim" (12
            ' characters) becomes "etude", and then "etude_Rapport.wmf".
            chemin = chemin.Remove(taille - 7, 7)
        End If
        chemin = chemin & "_Rapport.wmf"
        CaptureImage(Fiche, chemin)
        ' Shows the full path that was passed to `CaptureImage`, so the user can find the saved
        ' report.
        MessageBox.Show("Nom de fichier : " & chemin, "Rapport Sauvegardé")
    End Sub

    'COPIES DES DONNEES RELATIVES AU PROJET DANS LES LABEL OU TEXTBOX
    Private Sub AffichageResultats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        NomProjet.Text = Principal.Project.InfoGen.Nom
        Adresse1.Text = Principal.Project.InfoGen.Adresse1
        Adresse2.Text = Principal.Project.InfoGen.Adresse2
        Ville.Text = Principal.Project.InfoGen.Ville
        MaitreOuvrage.Text = Principal.Project.InfoGen.MaitreOuvrage
        EtudeRealiseePar.Text = Principal.Project.InfoGen.EtudeRealiseePar
        StationMeteo.Text = Principal.Project.Meteo.Station
        NomCapteur.Text = Principal.Project.Collector.Nom
        NombreCapteur.Text = Principal.Project.Collector.Nombre
        SEntreeUnitaire.Text = Principal.Project.Collector.SEntree
        ' The total entry area is the unit area times the collector count, for example 2.5 × 10 =
        ' 25, converted implicitly to text.
        SEntreeTotale.Text = Principal.Project.Collector.SEntree * Principal.Project.Collector.Nombre
        Eta0.Text = Principal.Project.Collector.eta0_SE
        a1.Text = Principal.Project.Collector.a1_SE
        a2.Text = Principal.Project.Collector.a2_SE
        Azimuth.Text = Principal.Project.Collector.Azim
        Slope.Text = Principal.Project.Collector.Slope

        ' Points are appended below, so clearing first keeps the chart at exactly twelve points.
        ChartCapteur.Series(0).Points.Clear()
        ' One row per month; rows 0 to 11 must also exist in `Principal`'s monthly grid, and both
        ' grids need at least seven columns.
        DataGridResultatsMensuels.RowCount = 12
        Dim k As Integer
        For k = 0 To 11
            DataGridResultatsMensuels.Rows(k).Height = 28
        Next
        DataGridResultatsAnnuels.RowCount = 1
        DataGridResultatsAnnuels.Rows(0).Height = 28
        Dim i As Integer
        Dim j As Integer
        ' The outer loop runs over columns and the inner loop over months. Each column is
        ' therefore copied down all twelve rows before the single annual cell for that column is
        ' copied.
        For i = 0 To 6
            For j = 0 To 11
                DataGridResultatsMensuels.Rows(j).Cells(i).Value = Principal.DataGridResultatsMensuels.Rows(j).Cells(i).Value
                If i = 1 Then
                    ' Only column 1 is plotted, so the chart gets its twelve points in month order
                    ' during the pass over that column.
                    ChartCapteur.Series(0).Points.AddY(Principal.DataGridResultatsMensuels.Rows(j).Cells(i).Value)
                End If
            Next
            ' The annual grid has a single row, and it receives the same seven columns as the
            ' monthly grid.
            DataGridResultatsAnnuels.Rows(0).Cells(i).Value = Principal.DataGridResultatsAnnuels.Rows(0).Cells(i).Value

        Next
        ' Reapplies the 28-pixel row height after the cells have been filled.
        For k = 0 To 11
            DataGridResultatsMensuels.Rows(k).Height = 28
        Next

        LabelCO2evite.Text = Principal.LabelCO2evite.Text
        ' `NoyauCalcul` is read from `Principal` as a value and prefixed with a caption.
        NoyauCalcul.Text = "Noyau de calcul : " & Principal.NoyauCalcul

        Tdepart.Text = Principal.Project.Reseau.ChoixTdep
        Tretour.Text = Principal.Project.Reseau.ChoixTret
        ReseauDebJ.Text = Principal.Project.Reseau.DebJ
        ReseauFinJ.Text = Principal.Project.Reseau.FinJ
        ReseauDebM.Text = Principal.Project.Reseau.DebM
        ReseauFinM.Text = Principal.Project.Reseau.FinM
        DescripEnergRes.Text = Principal.ReseauChoixEnergieProduite.Text

        VolumeBallon.Text = Principal.Project.Tank.Vbal
        HauteurBallon.Text = Principal.Project.Tank.Hbal
        EpaisseurIsolantBallon.Text = Principal.Project.Tank.EisolantBal
        ComboIsolantBallon.Text = Principal.Project.Tank.NomIsolant
        ComboEnergieAppoint1.Text = Principal.ComboEnergieAppoint1.Text
        PuissanceMaxBois.Text = Principal.Project.Appoint_bois.Pmax
        ComboMaintenanceAnnuelleBois.Text = Principal.Project.Appoint_bois.MaintAn
        ComboMaintenanceReguliereBois.Text = Principal.Project.Appoint_bois.MaintReg
        Efficiency1.Text = Principal.Project.Appoint_bois.Eff
        ComboEnergieAppoint2.Text = Principal.ComboEnergieAppoint2.Text
        PuissanceMaxGaz.Text = Principal.Project.Appoint_gaz.Pmax
        ComboMaintenanceAnnuelleGaz.Text = Principal.Project.Appoint_gaz.MaintAn
        ComboMaintenanceReguliereGaz.Text = Principal.Project.Appoint_gaz.MaintReg
        Efficiency2.Text = Principal.Project.Appoint_gaz.Eff


        ' Amounts are divided by 1000 and formatted with "#", which rounds to a whole number with
        ' no separators. For example, 152345 becomes "152". A value of zero gives an empty text.
        ECO_InvestHorsAide.Text = Format(Principal.Resultat.InvestHorsAide / 1000, "#")
        ' The per-square-metre value, LCOE and aid per TEP are shown unscaled, rounded to whole
        ' numbers.
        ECO_InvestHorsAideParm2.Text = Format(Principal.Resultat.InvestHorsAideParM2, "#")
        ECO_AideTotale.Text = Format(Principal.Resultat.AideTotale / 1000, "#")
        ECO_InvestAvecAide.Text = Format(Principal.Resultat.InvestAvecAide / 1000, "#")
        ECO_LCOE.Text = Format(Principal.Resultat.LCOE, "#")
        ECO_AideParTEP.Text = Format(Principal.Resultat.AideParTEP, "#")

        ' Cleared so that the four points added next are indexes 0 to 3, which the labels below
        ' rely on.
        ChartEco.Series(0).Points.Clear()
        ' Solar plant cost net of aid is the unit cost times the total entry area times the share
        ' not subsidised. With 800 × 25 and 40 % aid, this gives 20000 × 0.6 = 12000.
        ChartEco.Series(0).Points.AddY(Principal.Project.DonneesEco.CoutCentraleSolaireUnitaire * Principal.Project.Collector.SEntree * Principal.Project.Collector.Nombre * (1 - Principal.Project.DonneesEco.TauxAideCentraleSolaire / 100))
        ChartEco.Series(0).Points.AddY(Principal.Project.DonneesEco.CoutStockageUnitaire * Principal.Project.Tank.Vbal * (1 - Principal.Project.DonneesEco.TauxAideStockage / 100))
        ' The subsidised share of the same cost is 20000 × 40 / 100 = 8000, so points 0 and 2 add
        ' up to the full solar plant cost.
        ChartEco.Series(0).Points.AddY(Principal.Project.DonneesEco.CoutCentraleSolaireUnitaire * Principal.Project.Collector.SEntree * Principal.Project.Collector.Nombre * Principal.Project.DonneesEco.TauxAideCentraleSolaire / 100)
        ' The storage cost is based on tank volume, and the net point (1) and subsidy point (3)
        ' add up to the unit cost × volume.
        ChartEco.Series(0).Points.AddY(Principal.Project.DonneesEco.CoutStockageUnitaire * Principal.Project.Tank.Vbal * Principal.Project.DonneesEco.TauxAideStockage / 100)
        ' Labels are set by index, so they must stay in the same order as the `AddY` calls above.
        ChartEco.Series(0).Points(0).Label = "Investissement centrale solaire"
        ChartEco.Series(0).Points(1).Label = "Investissement stockage"
        ChartEco.Series(0).Points(2).Label = "Subvention centrale solaire"
        ChartEco.Series(0).Points(3).Label = "Subvention stockage"
    End Sub
End Class
