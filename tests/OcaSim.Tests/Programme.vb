Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Lance le programme comme il se lance lui-même : un dossier de lancement copié du dossier run\
''' (Data\, Etudes\, Calcul\), le formulaire Principal de My.Forms affiché sur un fil d'interface
''' qui garde sa boucle de messages d'un test à l'autre. Les boîtes de message ouvertes pendant une
''' action sont relevées puis fermées avec la réponse demandée.
''' </summary>
Public Module Programme

    Public ReadOnly DossierRun As String = TrouverRun()
    Public Messages As New List(Of String)
    Public Reponse As DialogResult = DialogResult.OK
    ''' <summary>Appelé sur une boîte de dialogue de fichier ouverte par le programme.</summary>
    Public ActionDialogue As Action(Of Form)

    Private Hote As Form
    Private WithEvents Minuterie As System.Windows.Forms.Timer

    Private Function TrouverRun() As String
        Dim d = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(d.FullName, "run", "OcaSim.exe"))
            d = d.Parent
        Loop
        Return Path.Combine(d.FullName, "run")
    End Function

    ''' <summary>Copie du dossier de lancement, pour que chaque test parte des fichiers livrés.</summary>
    Public Function NouveauDossier() As String
        Dim Dossier = Path.Combine(Path.GetTempPath(), "ocasim-" & Guid.NewGuid.ToString("N"))
        For Each f In Directory.GetFiles(DossierRun, "*", SearchOption.AllDirectories)
            Dim Cible = Path.Combine(Dossier, f.Substring(DossierRun.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(Cible))
            File.Copy(f, Cible)
        Next
        Return Dossier
    End Function

    ''' <summary>Exécute l'action sur le fil d'interface et rend les messages affichés pendant ce temps.</summary>
    Public Function Sur(ByVal action As Action) As List(Of String)
        If Hote Is Nothing Then Demarrer()
        Messages.Clear()
        Dim Erreur As Exception = Nothing
        Hote.Invoke(Sub()
                        Try
                            action()
                            Application.DoEvents()
                        Catch ex As Exception
                            Erreur = ex
                        End Try
                    End Sub)
        If Erreur IsNot Nothing Then Throw New Exception(Erreur.ToString, Erreur)
        Return New List(Of String)(Messages)
    End Function

    ''' <summary>Ouvre la fenêtre principale dans un nouveau dossier de lancement, comme au démarrage.</summary>
    Public Function Demarre(Optional ByVal Dossier As String = Nothing) As Principal
        If Dossier Is Nothing Then Dossier = NouveauDossier()
        Dim f As Principal = Nothing
        Sur(Sub()
                Environment.CurrentDirectory = Dossier
                If OcaSim.My.MyProject.Forms.m_Principal IsNot Nothing Then
                    OcaSim.My.MyProject.Forms.m_Principal.Hide()
                    OcaSim.My.MyProject.Forms.m_Principal = Nothing
                End If
                f = OcaSim.My.MyProject.Forms.Principal
                f.Show()
            End Sub)
        Return f
    End Function

    Private Sub Demarrer()
        Dim Pret As New ManualResetEvent(False)
        Dim Fil As New Thread(Sub()
                                  Hote = New Form With {.ShowInTaskbar = False}
                                  Dim h = Hote.Handle
                                  Minuterie = New System.Windows.Forms.Timer With {.Interval = 100}
                                  Minuterie.Start()
                                  Pret.Set()
                                  Application.Run()
                              End Sub)
        Fil.SetApartmentState(ApartmentState.STA)
        Fil.IsBackground = True
        Fil.Start()
        Pret.WaitOne()
    End Sub

    ''' <summary>Relève et ferme les boîtes de message ; passe les dialogues de fichier à ActionDialogue.</summary>
    Private Sub Minuterie_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Minuterie.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name = "MessageBoxForm" Then
                Dim Champ = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(CStr(Champ.GetValue(f)))
                f.DialogResult = Reponse
            ElseIf f.Modal AndAlso ActionDialogue IsNot Nothing AndAlso f.GetType.Assembly Is GetType(Form).Assembly Then
                ActionDialogue(f)
            End If
        Next
    End Sub

End Module
