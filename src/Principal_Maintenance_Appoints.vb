' Keeps the day and month combo boxes of two maintenance periods, Bois and Gaz, consistent with
' each other. Each SelectedIndexChanged handler first rejects a day the chosen month cannot have.
' Then, when the matching ComboMaintenanceAnnuelle box reads "Oui", it rejects a start date later
' than the end date. The handlers share no fields: their only shared state is the controls
' themselves. A correction is made by writing a default text ("1" or "Janvier") back into a combo,
' which can raise the handlers again. Button4 runs Change_Projet, derives a diameter from the
' collector figures, and puts it in two text boxes.
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

#Region "Chaudiere"

    ''' <summary>
    ''' Runs whenever the wood end day changes. The first block checks the day against the end month
    ''' and rewrites an impossible day as "1". The second block runs only when
    ''' ComboMaintenanceAnnuelleBois reads "Oui" and compares the two dates within the same month.
    ''' Both blocks read the combos' current Text and SelectedIndex, so the order check already sees
    ''' any day corrected just above.
    ''' </summary>
    Private Sub FinMaintenanceBoisJour_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinMaintenanceBoisJour.SelectedIndexChanged

        ' Months are matched by exact text, so "Février" must carry its accent as listed. Février
        ' rejects 29 as well as 30 and 31, whatever the year. The four 30-day months reject only
        ' 31, and any other month, or an empty month box, accepts every day.
        If FinMaintenanceBoisMois.Text = "Février" Then
            If FinMaintenanceBoisJour.Text = "29" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ' Writing "1" into the combo's Text selects that item if it is listed, which
                ' changes SelectedIndex and can raise this handler again. On that second pass, day
                ' 1 passes every check.
                FinMaintenanceBoisJour.Text = "1"
            End If
            If FinMaintenanceBoisJour.Text = "30" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisJour.Text = "1"
            End If
            If FinMaintenanceBoisJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisJour.Text = "1"
            End If
        ElseIf FinMaintenanceBoisMois.Text = "Avril" Then
            If FinMaintenanceBoisJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisJour.Text = "1"
            End If
        ElseIf FinMaintenanceBoisMois.Text = "Juin" Then
            If FinMaintenanceBoisJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisJour.Text = "1"
            End If
        ElseIf FinMaintenanceBoisMois.Text = "Septembre" Then
            If FinMaintenanceBoisJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisJour.Text = "1"
            End If
        ElseIf FinMaintenanceBoisMois.Text = "Novembre" Then
            If FinMaintenanceBoisJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisJour.Text = "1"
            End If
        End If

        'comparaison avec date de début
        If ComboMaintenanceAnnuelleBois.Text = "Oui" Then
            ' Months are compared by list position, so this check holds only while both month
            ' combos list the same items in calendar order. Different months are left alone here;
            ' a start month later than the end month is caught only by the month handlers.
            If DebutMaintenanceBoisMois.SelectedIndex = FinMaintenanceBoisMois.SelectedIndex Then
                ' Day positions stand for day numbers while the day lists run 1, 2, 3 and so on.
                ' Example: start 15 and end 10 in the same month give indexes 14 and 9, and 14 > 9
                ' raises the alert.
                If DebutMaintenanceBoisJour.SelectedIndex > FinMaintenanceBoisJour.SelectedIndex Then
                    MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
                    ' The start day is the one reset, even though this handler fires for the end
                    ' day. Day 1 is the lowest, so the pair is in order afterwards.
                    DebutMaintenanceBoisJour.Text = "1"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gas start day: the same two checks as the wood end day, applied to DebutMaintenanceGazJour
    ''' against DebutMaintenanceGazMois, then the order check gated by ComboMaintenanceAnnuelleGaz.
    ''' </summary>
    Private Sub DebutMaintenanceGazJour_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebutMaintenanceGazJour.SelectedIndexChanged

        If DebutMaintenanceGazMois.Text = "Février" Then
            If DebutMaintenanceGazJour.Text = "29" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazJour.Text = "1"
            End If
            If DebutMaintenanceGazJour.Text = "30" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazJour.Text = "1"
            End If
            If DebutMaintenanceGazJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazJour.Text = "1"
            End If
        ElseIf DebutMaintenanceGazMois.Text = "Avril" Then
            If DebutMaintenanceGazJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazJour.Text = "1"
            End If
        ElseIf DebutMaintenanceGazMois.Text = "Juin" Then
            If DebutMaintenanceGazJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazJour.Text = "1"
            End If
        ElseIf DebutMaintenanceGazMois.Text = "Septembre" Then
            If DebutMaintenanceGazJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazJour.Text = "1"
            End If
        ElseIf DebutMaintenanceGazMois.Text = "Novembre" Then
            If DebutMaintenanceGazJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazJour.Text = "1"
            End If
        End If

        ' With the months equal but no end day chosen, the end day's SelectedIndex is -1, so any
        ' chosen start day counts as later and is reset to 1.
        If ComboMaintenanceAnnuelleGaz.Text = "Oui" Then
            If DebutMaintenanceGazMois.SelectedIndex = FinMaintenanceGazMois.SelectedIndex Then
                If DebutMaintenanceGazJour.SelectedIndex > FinMaintenanceGazJour.SelectedIndex Then
                    MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
                    DebutMaintenanceGazJour.Text = "1"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gas end day: checks the day against FinMaintenanceGazMois, then repeats the same-month order
    ''' check, which again corrects the start day rather than the end.
    ''' </summary>
    Private Sub FinMaintenanceGazJour_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinMaintenanceGazJour.SelectedIndexChanged

        If FinMaintenanceGazMois.Text = "Février" Then
            If FinMaintenanceGazJour.Text = "29" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazJour.Text = "1"
            End If
            If FinMaintenanceGazJour.Text = "30" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazJour.Text = "1"
            End If
            If FinMaintenanceGazJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazJour.Text = "1"
            End If
        ElseIf FinMaintenanceGazMois.Text = "Avril" Then
            If FinMaintenanceGazJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazJour.Text = "1"
            End If
        ElseIf FinMaintenanceGazMois.Text = "Juin" Then
            If FinMaintenanceGazJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazJour.Text = "1"
            End If
        ElseIf FinMaintenanceGazMois.Text = "Septembre" Then
            If FinMaintenanceGazJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazJour.Text = "1"
            End If
        ElseIf FinMaintenanceGazMois.Text = "Novembre" Then
            If FinMaintenanceGazJour.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazJour.Text = "1"
            End If
        End If

        If ComboMaintenanceAnnuelleGaz.Text = "Oui" Then
            If DebutMaintenanceGazMois.SelectedIndex = FinMaintenanceGazMois.SelectedIndex Then
                If DebutMaintenanceGazJour.SelectedIndex > FinMaintenanceGazJour.SelectedIndex Then
                    MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
                    DebutMaintenanceGazJour.Text = "1"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Wood start month: checks the start day already chosen against the new month, then runs the
    ''' full order check. Unlike the day handlers, this one also catches a start month later than
    ''' the end month.
    ''' </summary>
    Private Sub DebutMaintenanceBoisMois_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebutMaintenanceBoisMois.SelectedIndexChanged

        ' Here the outer branch tests the day and the inner one the month, the reverse of the day
        ' handlers, but the rejected pairs are the same: 29 or 30 with Février, and 31 with
        ' Février or any 30-day month. The month, not the day, is reset to "Janvier", which has 31
        ' days and so accepts any day.
        If DebutMaintenanceBoisJour.Text = "29" Then
            If DebutMaintenanceBoisMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceBoisMois.Text = "Janvier"
            End If
        ElseIf DebutMaintenanceBoisJour.Text = "30" Then
            If DebutMaintenanceBoisMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceBoisMois.Text = "Janvier"
            End If
        ElseIf DebutMaintenanceBoisJour.Text = "31" Then
            If DebutMaintenanceBoisMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceBoisMois.Text = "Janvier"
            ElseIf DebutMaintenanceBoisMois.Text = "Avril" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceBoisMois.Text = "Janvier"
            ElseIf DebutMaintenanceBoisMois.Text = "Juin" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceBoisMois.Text = "Janvier"
            ElseIf DebutMaintenanceBoisMois.Text = "Septembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceBoisMois.Text = "Janvier"
            ElseIf DebutMaintenanceBoisMois.Text = "Novembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceBoisMois.Text = "Janvier"
            End If
        End If

        ' The check has two levels: months first, and days only when the months are equal.
        ' Example: start Mars (index 2) and end Février (index 1) gives 2 > 1, so the start month
        ' goes back to Janvier.
        If ComboMaintenanceAnnuelleBois.Text = "Oui" Then
            If DebutMaintenanceBoisMois.SelectedIndex > FinMaintenanceBoisMois.SelectedIndex Then
                MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
                ' Setting Text to "Janvier" changes the selection and can rerun this handler. If
                ' the end month is also Janvier, that second pass compares the days.
                DebutMaintenanceBoisMois.Text = "Janvier"
            ElseIf DebutMaintenanceBoisMois.SelectedIndex = FinMaintenanceBoisMois.SelectedIndex Then
                If DebutMaintenanceBoisJour.SelectedIndex > FinMaintenanceBoisJour.SelectedIndex Then
                    MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
                    DebutMaintenanceBoisJour.Text = "1"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same month check for the wood end date. On an order conflict it still moves the start,
    ''' not the end it was called for.
    ''' </summary>
    Private Sub FinMaintenanceBoisMois_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinMaintenanceBoisMois.SelectedIndexChanged

        ' Checks the end day already chosen against the new end month. An impossible pair sends
        ' the end month back to Janvier, which changes the selection and can rerun this handler.
        If FinMaintenanceBoisJour.Text = "29" Then
            If FinMaintenanceBoisMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisMois.Text = "Janvier"
            End If
        ElseIf FinMaintenanceBoisJour.Text = "30" Then
            If FinMaintenanceBoisMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisMois.Text = "Janvier"
            End If
        ElseIf FinMaintenanceBoisJour.Text = "31" Then
            If FinMaintenanceBoisMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisMois.Text = "Janvier"
            ElseIf FinMaintenanceBoisMois.Text = "Avril" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisMois.Text = "Janvier"
            ElseIf FinMaintenanceBoisMois.Text = "Juin" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisMois.Text = "Janvier"
            ElseIf FinMaintenanceBoisMois.Text = "Septembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisMois.Text = "Janvier"
            ElseIf FinMaintenanceBoisMois.Text = "Novembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceBoisMois.Text = "Janvier"
            End If
        End If

        If ComboMaintenanceAnnuelleBois.Text = "Oui" Then
            ' The end month may have just been reset to Janvier above, so this comparison can then
            ' find the start month later and reset it to Janvier as well.
            If DebutMaintenanceBoisMois.SelectedIndex > FinMaintenanceBoisMois.SelectedIndex Then
                MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
                DebutMaintenanceBoisMois.Text = "Janvier"
            ElseIf DebutMaintenanceBoisMois.SelectedIndex = FinMaintenanceBoisMois.SelectedIndex Then
                If DebutMaintenanceBoisJour.SelectedIndex > FinMaintenanceBoisJour.SelectedIndex Then
                    MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
                    DebutMaintenanceBoisJour.Text = "1"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gas start month: the same sequence as the wood start month, using the Gaz combos and
    ''' ComboMaintenanceAnnuelleGaz.
    ''' </summary>
    Private Sub DebutMaintenanceGazMois_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebutMaintenanceGazMois.SelectedIndexChanged

        If DebutMaintenanceGazJour.Text = "29" Then
            If DebutMaintenanceGazMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazMois.Text = "Janvier"
            End If
        ElseIf DebutMaintenanceGazJour.Text = "30" Then
            If DebutMaintenanceGazMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazMois.Text = "Janvier"
            End If
        ElseIf DebutMaintenanceGazJour.Text = "31" Then
            If DebutMaintenanceGazMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazMois.Text = "Janvier"
            ElseIf DebutMaintenanceGazMois.Text = "Avril" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazMois.Text = "Janvier"
            ElseIf DebutMaintenanceGazMois.Text = "Juin" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazMois.Text = "Janvier"
            ElseIf DebutMaintenanceGazMois.Text = "Septembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazMois.Text = "Janvier"
            ElseIf DebutMaintenanceGazMois.Text = "Novembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                DebutMaintenanceGazMois.Text = "Janvier"
            End If
        End If

        ' The order check runs on every start month change after any correction above, so it
        ' compares a month just reset to Janvier, not the rejected one.
        If ComboMaintenanceAnnuelleGaz.Text = "Oui" Then
            If DebutMaintenanceGazMois.SelectedIndex > FinMaintenanceGazMois.SelectedIndex Then
                MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
                DebutMaintenanceGazMois.Text = "Janvier"
            ElseIf DebutMaintenanceGazMois.SelectedIndex = FinMaintenanceGazMois.SelectedIndex Then
                If DebutMaintenanceGazJour.SelectedIndex > FinMaintenanceGazJour.SelectedIndex Then
                    MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
                    DebutMaintenanceGazJour.Text = "1"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gas end month. As with wood, an order conflict moves the start.
    ''' </summary>
    Private Sub FinMaintenanceGazMois_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinMaintenanceGazMois.SelectedIndexChanged

        ' Gas end month: the end day is checked against the new month first, and the end month is
        ' reset to Janvier on a mismatch.
        If FinMaintenanceGazJour.Text = "29" Then
            If FinMaintenanceGazMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazMois.Text = "Janvier"
            End If
        ElseIf FinMaintenanceGazJour.Text = "30" Then
            If FinMaintenanceGazMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazMois.Text = "Janvier"
            End If
        ElseIf FinMaintenanceGazJour.Text = "31" Then
            If FinMaintenanceGazMois.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazMois.Text = "Janvier"
            ElseIf FinMaintenanceGazMois.Text = "Avril" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazMois.Text = "Janvier"
            ElseIf FinMaintenanceGazMois.Text = "Juin" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazMois.Text = "Janvier"
            ElseIf FinMaintenanceGazMois.Text = "Septembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazMois.Text = "Janvier"
            ElseIf FinMaintenanceGazMois.Text = "Novembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                FinMaintenanceGazMois.Text = "Janvier"
            End If
        End If

        ' Example: start Juillet, end day 31, new end month Juin. Juin is rejected and becomes
        ' Janvier, then index 6 > 0 resets the start month to Janvier too.
        If ComboMaintenanceAnnuelleGaz.Text = "Oui" Then
            If DebutMaintenanceGazMois.SelectedIndex > FinMaintenanceGazMois.SelectedIndex Then
                MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
                DebutMaintenanceGazMois.Text = "Janvier"
            ElseIf DebutMaintenanceGazMois.SelectedIndex = FinMaintenanceGazMois.SelectedIndex Then
                If DebutMaintenanceGazJour.SelectedIndex > FinMaintenanceGazJour.SelectedIndex Then
                    MessageBox.Show("Date de fin antérieure à la date de début", "Alerte")
                    DebutMaintenanceGazJour.Text = "1"
                End If
            End If
        End If
    End Sub

#End Region

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Change_Projet runs first, so the Collector values read on the next line are those
        ' present after it returns.
        Call Change_Projet(sender, e)
        ' The quantity is SEntree × Nombre × 30 / 1000 / 3600. Dividing it by 0.5 gives an area,
        ' and √(4·area/π) is the diameter of a circle of that area, scaled by 1000. Example:
        ' SEntree 2 and Nombre 10 give 600, then 0.6, then 0.000167, then an area of 0.000333. The
        ' diameter is √0.000424 ≈ 0.0206, and times 1000 that is 20.6013, which "#.#" shows as
        ' "20.6". Below 1 there is no leading zero, so 0.5 shows as ".5".
        DiametreTuyaux.Text = Format(Math.Sqrt(Me.Project.Collector.SEntree * Me.Project.Collector.Nombre * 30.0F / 1000.0F / 3600.0F / 0.5R * 4.0R / Math.PI) * 1000.0R, "#.#")
        ' The second box receives exactly the diameter's text, rounding included, not a separately
        ' computed value.
        EpaisseurIsolant.Text = DiametreTuyaux.Text
    End Sub

End Class
