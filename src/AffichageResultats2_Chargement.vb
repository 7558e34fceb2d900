Partial Public Class AffichageResultats2
    Inherits System.Windows.Forms.Form

    Friend WithEvents NomProjet As System.Windows.Forms.TextBox
    Friend WithEvents Adresse2 As System.Windows.Forms.TextBox
    Friend WithEvents Adresse1 As System.Windows.Forms.TextBox
    Friend WithEvents Ville As System.Windows.Forms.TextBox
    Friend WithEvents StationMeteo As System.Windows.Forms.TextBox
    Friend WithEvents NoyauCalcul As System.Windows.Forms.Label
    ''' <summary>
    ''' Gets a single row of year-end figures, whose columns 0 to 7 follow the same series order as
    ''' DataGridResultatsMensuels.
    ''' </summary>
    Friend WithEvents DataGridResultatsAnnuels As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Gets twelve rows, where row j holds the increase of each running-total series between index
    ''' j-1 and index j (row 0 holds index 0 itself).
    ''' </summary>
    Friend WithEvents DataGridResultatsMensuels As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Gets one row: the year-end Surchauffe value in column 0, then year-end percentages in
    ''' columns 1 to 5.
    ''' </summary>
    Friend WithEvents DataGridResultatsAnnuels2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridResultatsMensuels2 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Every series is indexed from 0 to 11, so each Resultat array must hold at least twelve
    ''' elements or this handler throws while the form loads.
    ''' </summary>
    Private Sub AffichageResultats2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every displayed number passes through this Single, which stores whole numbers exactly
        ' only up to 16,777,216; larger totals may display slightly off.
        Dim a As Single
        NomProjet.Text = Principal.Project.InfoGen.Nom
        Adresse1.Text = Principal.Project.InfoGen.Adresse1
        Adresse2.Text = Principal.Project.InfoGen.Adresse2
        Ville.Text = Principal.Project.InfoGen.Ville
        StationMeteo.Text = Principal.Project.Meteo.Station

        ' RowCount must be set before Rows(i) is indexed, otherwise the Height and Cells accesses
        ' below would be out of range.
        DataGridResultatsMensuels.RowCount = 12

        For i = 0 To 11
            DataGridResultatsMensuels.Rows(i).Height = 28
        Next

        DataGridResultatsAnnuels.RowCount = 1

        DataGridResultatsAnnuels.Rows(0).Height = 28

        ' Month 0 has no earlier total to subtract, so its row shows the first running total as it
        ' is.
        a = Math.Round(Principal.Resultat.Irr(0))
        ' Values are shown as magnitudes, so a negative total or a falling month appears as a
        ' positive number.
        If a < 0 Then a = -a
        DataGridResultatsMensuels.Rows(0).Cells(0).Value = Convert.ToString(a)
        ' Each cumulative entry is rounded before subtracting, so the monthly rows add up exactly
        ' to the rounded year-end value. For example, Irr(3)=412.6 and Irr(4)=530.2 round to 413
        ' and 530, so row 4 shows 117. The negation above can break that sum when a total goes
        ' down.
        For j = 1 To 11
            a = Math.Round(Principal.Resultat.Irr(j)) - Math.Round(Principal.Resultat.Irr(j - 1))
            If a < 0 Then a = -a
            DataGridResultatsMensuels.Rows(j).Cells(0).Value = Convert.ToString(a)
        Next
        ' The annual cell is the last running total, not a separate sum of the monthly cells.
        a = Math.Round(Principal.Resultat.Irr(11))
        If a < 0 Then a = -a
        DataGridResultatsAnnuels.Rows(0).Cells(0).Value = Convert.ToString(a)

        ' The same month-0, difference and year-end steps repeat for Energie_Capteur,
        ' Energie_solaire_Eff, Energie_solaire_Utile, Energie_Appoint, both loss series and
        ' Energie_Besoin in columns 1 to 7.
        a = Math.Round(Principal.Resultat.Energie_Capteur(0))
        If a < 0 Then a = -a
        DataGridResultatsMensuels.Rows(0).Cells(1).Value = Convert.ToString(a)
        For j = 1 To 11
            a = Math.Round(Principal.Resultat.Energie_Capteur(j)) - Math.Round(Principal.Resultat.Energie_Capteur(j - 1))
            If a < 0 Then a = -a
            DataGridResultatsMensuels.Rows(j).Cells(1).Value = Convert.ToString(a)
        Next
        a = Math.Round(Principal.Resultat.Energie_Capteur(11))
        If a < 0 Then a = -a
        DataGridResultatsAnnuels.Rows(0).Cells(1).Value = Convert.ToString(a)

        a = Math.Round(Principal.Resultat.Energie_solaire_Eff(0))
        If a < 0 Then a = -a
        DataGridResultatsMensuels.Rows(0).Cells(2).Value = Convert.ToString(a)
        For j = 1 To 11
            a = Math.Round(Principal.Resultat.Energie_solaire_Eff(j)) - Math.Round(Principal.Resultat.Energie_solaire_Eff(j - 1))
            If a < 0 Then a = -a
            DataGridResultatsMensuels.Rows(j).Cells(2).Value = Convert.ToString(a)
        Next
        a = Math.Round(Principal.Resultat.Energie_solaire_Eff(11))
        If a < 0 Then a = -a
        DataGridResultatsAnnuels.Rows(0).Cells(2).Value = Convert.ToString(a)

        a = Math.Round(Principal.Resultat.Energie_solaire_Utile(0))
        If a < 0 Then a = -a
        DataGridResultatsMensuels.Rows(0).Cells(3).Value = Convert.ToString(a)
        For j = 1 To 11
            a = Math.Round(Principal.Resultat.Energie_solaire_Utile(j)) - Math.Round(Principal.Resultat.Energie_solaire_Utile(j - 1))
            If a < 0 Then a = -a
            DataGridResultatsMensuels.Rows(j).Cells(3).Value = Convert.ToString(a)
        Next
        a = Math.Round(Principal.Resultat.Energie_solaire_Utile(11))
        If a < 0 Then a = -a
        DataGridResultatsAnnuels.Rows(0).Cells(3).Value = Convert.ToString(a)

        a = Math.Round(Principal.Resultat.Energie_Appoint(0))
        If a < 0 Then a = -a
        DataGridResultatsMensuels.Rows(0).Cells(4).Value = Convert.ToString(a)
        For j = 1 To 11
            a = Math.Round(Principal.Resultat.Energie_Appoint(j)) - Math.Round(Principal.Resultat.Energie_Appoint(j - 1))
            If a < 0 Then a = -a
            DataGridResultatsMensuels.Rows(j).Cells(4).Value = Convert.ToString(a)
        Next
        a = Math.Round(Principal.Resultat.Energie_Appoint(11))
        If a < 0 Then a = -a
        DataGridResultatsAnnuels.Rows(0).Cells(4).Value = Convert.ToString(a)

        a = Math.Round(Principal.Resultat.Energie_Pertes_Tuyaux_Solaire(0))
        If a < 0 Then a = -a
        DataGridResultatsMensuels.Rows(0).Cells(5).Value = Convert.ToString(a)
        For j = 1 To 11
            a = Math.Round(Principal.Resultat.Energie_Pertes_Tuyaux_Solaire(j)) - Math.Round(Principal.Resultat.Energie_Pertes_Tuyaux_Solaire(j - 1))
            If a < 0 Then a = -a
            DataGridResultatsMensuels.Rows(j).Cells(5).Value = Convert.ToString(a)
        Next
        a = Math.Round(Principal.Resultat.Energie_Pertes_Tuyaux_Solaire(11))
        If a < 0 Then a = -a
        DataGridResultatsAnnuels.Rows(0).Cells(5).Value = Convert.ToString(a)

        a = Math.Round(Principal.Resultat.Energie_Pertes_Ballon(0))
        If a < 0 Then a = -a
        DataGridResultatsMensuels.Rows(0).Cells(6).Value = Convert.ToString(a)
        For j = 1 To 11
            a = Math.Round(Principal.Resultat.Energie_Pertes_Ballon(j)) - Math.Round(Principal.Resultat.Energie_Pertes_Ballon(j - 1))
            If a < 0 Then a = -a
            DataGridResultatsMensuels.Rows(j).Cells(6).Value = Convert.ToString(a)
        Next
        a = Math.Round(Principal.Resultat.Energie_Pertes_Ballon(11))
        If a < 0 Then a = -a
        DataGridResultatsAnnuels.Rows(0).Cells(6).Value = Convert.ToString(a)

        a = Math.Round(Principal.Resultat.Energie_Besoin(0))
        If a < 0 Then a = -a
        DataGridResultatsMensuels.Rows(0).Cells(7).Value = Convert.ToString(a)
        For j = 1 To 11
            a = Math.Round(Principal.Resultat.Energie_Besoin(j)) - Math.Round(Principal.Resultat.Energie_Besoin(j - 1))
            If a < 0 Then a = -a
            DataGridResultatsMensuels.Rows(j).Cells(7).Value = Convert.ToString(a)
        Next
        a = Math.Round(Principal.Resultat.Energie_Besoin(11))
        If a < 0 Then a = -a
        DataGridResultatsAnnuels.Rows(0).Cells(7).Value = Convert.ToString(a)


        ' The second grid pair is sized the same way as the first, twelve monthly rows and one
        ' annual row, before any cell is written.
        DataGridResultatsMensuels2.RowCount = 12

        For i = 0 To 11
            DataGridResultatsMensuels2.Rows(i).Height = 28
        Next

        DataGridResultatsAnnuels2.RowCount = 1

        DataGridResultatsAnnuels2.Rows(0).Height = 28

        ' Surchauffe uses the same difference scheme as the first grid and goes into column 0 of
        ' the second pair.
        a = Math.Round(Principal.Resultat.Surchauffe(0))
        If a < 0 Then a = -a
        DataGridResultatsMensuels2.Rows(0).Cells(0).Value = Convert.ToString(a)
        For j = 1 To 11
            a = Math.Round(Principal.Resultat.Surchauffe(j)) - Math.Round(Principal.Resultat.Surchauffe(j - 1))
            If a < 0 Then a = -a
            DataGridResultatsMensuels2.Rows(j).Cells(0).Value = Convert.ToString(a)
        Next
        a = Math.Round(Principal.Resultat.Surchauffe(11))
        If a < 0 Then a = -a
        DataGridResultatsAnnuels2.Rows(0).Cells(0).Value = Convert.ToString(a)

        ' Percentage cells floor both running totals, divide, multiply by 100 and floor again. The
        ' result is truncated, not rounded.
        a = Math.Floor(Math.Floor(Principal.Resultat.Energie_Capteur(0)) / Math.Floor(Principal.Resultat.Irr(0)) * 100)
        If a < 0 Then a = -a
        DataGridResultatsMensuels2.Rows(0).Cells(1).Value = Convert.ToString(a)
        For j = 1 To 11
            ' Monthly ratios divide the two monthly increases. For example, Energie_Capteur floors
            ' of 150 and 310 give 160, and Irr floors of 400 and 820 give 420, so 160/420*100 =
            ' 38.09 and the cell shows 38.
            a = Math.Floor((Math.Floor(Principal.Resultat.Energie_Capteur(j)) - Math.Floor(Principal.Resultat.Energie_Capteur(j - 1))) / (Math.Floor(Principal.Resultat.Irr(j)) - Math.Floor(Principal.Resultat.Irr(j - 1))) * 100)
            If a < 0 Then a = -a
            DataGridResultatsMensuels2.Rows(j).Cells(1).Value = Convert.ToString(a)
        Next
        ' The year-end ratio divides the two totals at index 11, so it is the ratio over the whole
        ' year, not an average of the twelve monthly percentages.
        a = Math.Floor(Math.Floor(Principal.Resultat.Energie_Capteur(11)) / Math.Floor(Principal.Resultat.Irr(11)) * 100)
        If a < 0 Then a = -a
        DataGridResultatsAnnuels2.Rows(0).Cells(1).Value = Convert.ToString(a)

        a = Math.Floor(Math.Floor(Principal.Resultat.Energie_solaire_Eff(0)) / Math.Floor(Principal.Resultat.Irr(0)) * 100)
        If a < 0 Then a = -a
        DataGridResultatsMensuels2.Rows(0).Cells(2).Value = Convert.ToString(a)
        For j = 1 To 11
            a = Math.Floor(
                (Math.Floor(Principal.Resultat.Energie_solaire_Eff(j)) - Math.Floor(Principal.Resultat.Energie_solaire_Eff(j - 1))) /
                (Math.Floor(Principal.Resultat.Irr(j)) - Math.Floor(Principal.Resultat.Irr(j - 1))) * 100)
            If a < 0 Then a = -a
            DataGridResultatsMensuels2.Rows(j).Cells(2).Value = Convert.ToString(a)
        Next
        a = Math.Floor(Math.Floor(Principal.Resultat.Energie_solaire_Eff(11)) / Math.Floor(Principal.Resultat.Irr(11)) * 100)
        If a < 0 Then a = -a
        DataGridResultatsAnnuels2.Rows(0).Cells(2).Value = Convert.ToString(a)

        ' Here the divisor is the Energie_solaire_Eff increase rather than Irr, so this column
        ' relates Energie_solaire_Utile to Energie_solaire_Eff.
        a = Math.Floor(Math.Floor(Principal.Resultat.Energie_solaire_Utile(0)) / Math.Floor(Principal.Resultat.Energie_solaire_Eff(0)) * 100)
        If a < 0 Then a = -a
        DataGridResultatsMensuels2.Rows(0).Cells(3).Value = Convert.ToString(a)
        For j = 1 To 11
            a = Math.Floor((Math.Floor(Principal.Resultat.Energie_solaire_Utile(j)) - Math.Floor(Principal.Resultat.Energie_solaire_Utile(j - 1))) / (Math.Floor(Principal.Resultat.Energie_solaire_Eff(j)) - Math.Floor(Principal.Resultat.Energie_solaire_Eff(j - 1))) * 100)
            If a < 0 Then a = -a
            DataGridResultatsMensuels2.Rows(j).Cells(3).Value = Convert.ToString(a)
        Next
        a = Math.Floor(Math.Floor(Principal.Resultat.Energie_solaire_Utile(11)) / Math.Floor(Principal.Resultat.Energie_solaire_Eff(11)) * 100)
        If a < 0 Then a = -a
        DataGridResultatsAnnuels2.Rows(0).Cells(3).Value = Convert.ToString(a)

        ' From this column on, the raw unfloored values are divided and the quotient is rounded to
        ' nearest, so results can be one higher than the floor-based columns would give.
        ' Energie_Fournie is read only in this column.
        a = Math.Round(Principal.Resultat.Energie_solaire_Utile(0) / Principal.Resultat.Energie_Fournie(0) * 100)
        If a < 0 Then a = -a
        DataGridResultatsMensuels2.Rows(0).Cells(4).Value = Convert.ToString(a)
        For j = 1 To 11
            ' The monthly share is the Energie_solaire_Utile increase divided by the
            ' Energie_Fournie increase over the same month, rounded after scaling by 100.
            a = Math.Round((Principal.Resultat.Energie_solaire_Utile(j) - Principal.Resultat.Energie_solaire_Utile(j - 1)) / (Principal.Resultat.Energie_Fournie(j) - Principal.Resultat.Energie_Fournie(j - 1)) * 100)
            If a < 0 Then a = -a
            DataGridResultatsMensuels2.Rows(j).Cells(4).Value = Convert.ToString(a)
        Next
        a = Math.Round(Principal.Resultat.Energie_solaire_Utile(11) / Principal.Resultat.Energie_Fournie(11) * 100)
        If a < 0 Then a = -a
        DataGridResultatsAnnuels2.Rows(0).Cells(4).Value = Convert.ToString(a)

        ' Column 5 relates Energie_solaire_Utile to Energie_Capteur, using the same rounding
        ' scheme as column 4.
        a = Math.Round(Principal.Resultat.Energie_solaire_Utile(0) / Principal.Resultat.Energie_Capteur(0) * 100)
        If a < 0 Then a = -a
        DataGridResultatsMensuels2.Rows(0).Cells(5).Value = Convert.ToString(a)
        For j = 1 To 11
            a = Math.Round((Principal.Resultat.Energie_solaire_Utile(j) - Principal.Resultat.Energie_solaire_Utile(j - 1)) / (Principal.Resultat.Energie_Capteur(j) - Principal.Resultat.Energie_Capteur(j - 1)) * 100)
            If a < 0 Then a = -a
            DataGridResultatsMensuels2.Rows(j).Cells(5).Value = Convert.ToString(a)
        Next
        ' The annual value again divides the index-11 totals directly.
        a = Math.Round(Principal.Resultat.Energie_solaire_Utile(11) / Principal.Resultat.Energie_Capteur(11) * 100)
        If a < 0 Then a = -a
        DataGridResultatsAnnuels2.Rows(0).Cells(5).Value = Convert.ToString(a)

        For i = 0 To 11
            DataGridResultatsMensuels2.Rows(i).Height = 28
        Next

        ' The label shows Principal.NoyauCalcul after a fixed prefix, read once at load time, so
        ' later changes do not appear until the form is loaded again.
        NoyauCalcul.Text = "Noyau de calcul : " & Principal.NoyauCalcul
    End Sub
    Private Sub Label68_Click(sender As Object, e As EventArgs)

    End Sub
End Class
