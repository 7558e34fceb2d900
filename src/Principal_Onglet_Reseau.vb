' Cross-checks the day and month pickers of the network tab's start and end dates, and runs the
' project reload, tab refresh and calculation-file write behind two buttons. Changing a month that
' cannot hold the chosen day resets the month to "Janvier". Changing the end day to one the end
' month cannot hold resets the day to "1". Both buttons call Change_Projet before UpDate_Onglet,
' and only Button2 then writes the file while it advances ProgressBar2 and shows Label184.
Partial Public Class Principal

    ''' <summary>
    ''' The checks compare the displayed text, so they depend on the exact French month names,
    ''' including the accent in "Février". There is no leap-year test: day 29 with Février is always
    ''' rejected. Example: day "31" with "Avril" shows the alert and switches the month to
    ''' "Janvier".
    ''' </summary>
    Private Sub ReseauDebM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReseauDebM.SelectedIndexChanged
        If ReseauDebJ.Text = "29" Then
            If ReseauDebM.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ' Setting Text to a listed month can raise this handler again. With "Janvier" no
                ' branch matches, so the second pass ends without another alert.
                ReseauDebM.Text = "Janvier"
            End If
        ElseIf ReseauDebJ.Text = "30" Then
            If ReseauDebM.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebM.Text = "Janvier"
            End If
        ElseIf ReseauDebJ.Text = "31" Then
            If ReseauDebM.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebM.Text = "Janvier"
            ElseIf ReseauDebM.Text = "Avril" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebM.Text = "Janvier"
            ElseIf ReseauDebM.Text = "Juin" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebM.Text = "Janvier"
            ElseIf ReseauDebM.Text = "Septembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebM.Text = "Janvier"
            ElseIf ReseauDebM.Text = "Novembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauDebM.Text = "Janvier"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Février rejects days 29 to 31, and Avril, Juin, Septembre and Novembre reject 31.
    ''' </summary>
    Private Sub ReseauFinJ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReseauFinJ.SelectedIndexChanged
        If ReseauFinM.Text = "Février" Then
            ' These three blocks are separate Ifs. After a reset, the later tests see "1" and do
            ' nothing.
            If ReseauFinJ.Text = "29" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ' Day 1 exists in every month, so the reset value needs no further check.
                ReseauFinJ.Text = "1"
            End If
            If ReseauFinJ.Text = "30" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinJ.Text = "1"
            End If
            If ReseauFinJ.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinJ.Text = "1"
            End If
        ElseIf ReseauFinM.Text = "Avril" Then
            If ReseauFinJ.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinJ.Text = "1"
            End If
        ElseIf ReseauFinM.Text = "Juin" Then
            If ReseauFinJ.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinJ.Text = "1"
            End If
        ElseIf ReseauFinM.Text = "Septembre" Then
            If ReseauFinJ.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinJ.Text = "1"
            End If
        ElseIf ReseauFinM.Text = "Novembre" Then
            If ReseauFinJ.Text = "31" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinJ.Text = "1"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the start-month handler, checking the end day instead and falling back to "Janvier".
    ''' </summary>
    Private Sub ReseauFinM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReseauFinM.SelectedIndexChanged
        If ReseauFinJ.Text = "29" Then
            If ReseauFinM.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinM.Text = "Janvier"
            End If
        ElseIf ReseauFinJ.Text = "30" Then
            If ReseauFinM.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinM.Text = "Janvier"
            End If
        ElseIf ReseauFinJ.Text = "31" Then
            If ReseauFinM.Text = "Février" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinM.Text = "Janvier"
            ElseIf ReseauFinM.Text = "Avril" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinM.Text = "Janvier"
            ElseIf ReseauFinM.Text = "Juin" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinM.Text = "Janvier"
            ElseIf ReseauFinM.Text = "Septembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinM.Text = "Janvier"
            ElseIf ReseauFinM.Text = "Novembre" Then
                MessageBox.Show("Date incorrecte", "Alerte")
                ReseauFinM.Text = "Janvier"
            End If
        End If
    End Sub


    ''' <summary>
    ''' Reloads the project and refreshes the tabs, passing this button's sender and event args on,
    ''' without writing the calculation file.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Change_Projet(sender, e)
        ' Rafraichissement des données affichées dans les onglets + informations issues de ces données
        UpDate_Onglet()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The bar goes 2, then CInt(4.5) = 4 and CInt(6.5) = 6 because CInt rounds halves to even,
        ' then 100 once the write returns.
        ProgressBar2.Value = 2
        Change_Projet(sender, e)
        ProgressBar2.Value = CInt(ProgressBar2.Value + 2.5)
        ' Rafraichissement des données affichées dans les onglets + informations issues de ces données
        UpDate_Onglet()
        ' Update repaints the label at once, so it shows before the long write starts on the same
        ' thread.
        Label184.Visible = True
        Label184.Update()

        ProgressBar2.Value = CInt(ProgressBar2.Value + 2.5)
        Ecriture_fichier_ReseauCalcul()
        ProgressBar2.Value = 100
        ' This line runs only if the write returns normally. If Ecriture_fichier_ReseauCalcul
        ' throws, the label stays visible and the bar stays at 6.
        Label184.Visible = False
        Label184.Update()
    End Sub

End Class
