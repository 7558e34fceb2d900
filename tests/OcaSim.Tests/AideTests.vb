Imports System.Reflection

''' <summary>
''' Aide : le menu et les images d'aide ouvrent OCaSim.chm par MONO_HELP_VIEWER, ici
''' xchm-aide.exe du dossier de lancement comme au démarrage ; un faux xchm relève ce qu'il reçoit.
''' </summary>
Public Class AideTests

    ''' <summary>
    ''' Each run gets its own temporary folder, so the fake viewer's "arg" record cannot mix with a
    ''' record left by another run.
    ''' </summary>
    Private Shared ReadOnly Releve As String = Path.Combine(Path.GetTempPath(), "ocasim-xchm-" & Guid.NewGuid.ToString("N"))

    ''' <summary>
    ''' This shared constructor runs once, before any test of the class. It writes a fake xchm
    ''' script that stores its first argument in Releve/arg, puts that folder first on PATH, and
    ''' points MONO_HELP_VIEWER at xchm-aide.exe in DossierRun.
    ''' </summary>
    Shared Sub New()
        Directory.CreateDirectory(Releve)
        File.WriteAllText(Path.Combine(Releve, "xchm"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & Releve & "/arg""" & vbLf)
        ' The script must be executable before any help action can start it, so the test waits for
        ' chmod to exit.
        Process.Start("chmod", "+x """ & Path.Combine(Releve, "xchm") & """").WaitForExit()
        Environment.SetEnvironmentVariable("PATH", Releve & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Path.Combine(DossierRun, "xchm-aide.exe"))
    End Sub

    ''' <summary>Les actions d'aide de la fenêtre : le menu, puis chaque image avec la page qu'elle nomme.</summary>
    Private Shared Function Actions(ByVal f As Principal) As Dictionary(Of String, Action)
        ' PictureBox has no PerformClick, so Clic calls the protected Control.OnClick through
        ' reflection to raise the same Click event.
        Dim Clic = Function(p As PictureBox) CType(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p, {EventArgs.Empty}), Action)
        ' Each key is the page the action should open. The empty key marks the menu item, which
        ' opens the default page.
        Return New Dictionary(Of String, Action) From {
            {"", Sub() f.AfficherLaideToolStripMenuItem1.PerformClick()},
            {"OCaSim_Onglet_Infos_Climat.html", Clic(f.Help_DonneesGeo_Picto)},
            {"OCaSim_Onglet_Definition_Capteurs.html", Clic(f.Help_CapteursSolaires_Picto)},
            {"OCaSim_Onglet_Resultats_Rapport.html", Clic(f.Help_Rapport_Picto)},
            {"OCaSim_Onglet_Resultats_BilanEner.html", Clic(f.Help_Picto_Bilan)},
            {"OCaSim_Onglet_Resultats_BilanEnv.html", Clic(f.Help_Picto_Environnement)}}
    End Function

    <Fact>
    Public Sub LAideSOuvreALaPageDeChaqueImage()
        Dim Dossier = NouveauDossier()
        Dim f = Demarre(Dossier)
        Dim Chm = Path.Combine(Dossier, "OCaSim.chm")
        ' chmls lists the archive's internal paths one per line, so the test can check that each
        ' target page exists inside the help file.
        Dim Liste = Process.Start(New ProcessStartInfo("chmls", "-p -n list """ & Chm & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim Pages = Liste.StandardOutput.ReadToEnd.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        For Each a In Actions(f)
            ' The old record is deleted first, so the wait below only sees the argument written by
            ' this action.
            File.Delete(Path.Combine(Releve, "arg"))
            Assert.Empty(Sur(a.Value))
            Dim Limite = Date.Now.AddSeconds(20)
            Do Until File.Exists(Path.Combine(Releve, "arg")) OrElse Date.Now > Limite
                Threading.Thread.Sleep(100)
            Loop
            Threading.Thread.Sleep(100)
            ' The loop polls for up to 20 seconds, and the extra 100 ms lets the echo finish
            ' writing. For the climate image the expected text is
            ' "file:<Chm>#xchm:/OCaSim_Onglet_Infos_Climat.html".
            Dim Recu = File.ReadAllText(Path.Combine(Releve, "arg")).Trim
            ' Le menu ouvre le sommaire (page par défaut) ; une image, sa page, que le fichier contient.
            Assert.Equal(If(a.Key = "", "OCaSim.chm", "file:" & Chm & "#xchm:/" & a.Key), Recu)
            ' The menu's default page is checked through the table of contents OCaSim.hhc.
            Assert.Contains("/" & If(a.Key = "", "OCaSim.hhc", a.Key), Pages)
        Next
    End Sub

    <Fact>
    Public Sub SansFichierDAideUnMessageLeDit()
        Dim Dossier = NouveauDossier()
        ' The help file is removed before startup, so every action, the menu and each image alike,
        ' must give the same single message.
        File.Delete(Path.Combine(Dossier, "OCaSim.chm"))
        Dim f = Demarre(Dossier)
        For Each a In Actions(f)
            Assert.Equal({"Le fichier d'aide n'a pas été trouvé."}, Sur(a.Value))
        Next
    End Sub

End Class
