''' <summary>
''' Starts the main window and selects each tab in turn, with DoEvents so each tab's handlers run,
''' expecting no message from any of them. It then checks the default study: station 13 "Chambery",
''' at least two collectors, and the first entry in the collector, pipe insulation and first backup
''' lists.
''' </summary>
Public Class DemarrageTests

    <Fact>
    Public Sub LaFenetreOuvreLEtudeParDefaut()
        Dim f = Demarre()
        Dim Messages = Sur(Sub()
                               For Each Onglet As TabPage In f.Infogen.TabPages
                                   f.Infogen.SelectedTab = Onglet
                                   Application.DoEvents()
                               Next
                           End Sub)
        Assert.Empty(Messages)
        Sur(Sub()
                Assert.Equal(13, f.StationMeteo.SelectedIndex)
                Assert.Equal("Chambery", f.StationMeteo.Text)
                Assert.True(f.ComboNomCapteur.Items.Count >= 2)
                Assert.Equal(0, f.ComboNomCapteur.SelectedIndex)
                Assert.Equal(0, f.ComboIsolantTuyau.SelectedIndex)
                Assert.Equal(0, f.ComboEnergieAppoint1.SelectedIndex)
            End Sub)
    End Sub

End Class
