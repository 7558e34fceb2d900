' Visionneuse d'aide pour Mono (MONO_HELP_VIEWER) : passe la demande d'aide à xchm.
' Mono passe un seul argument, "fichier.chm" ou "fichier.chm::/page.html" ;
' xchm ne lit une page que sous la forme "file:/chemin/fichier.chm#xchm:/page.html".
Module XchmAide
    Sub Main(ByVal Args() As String)
        Dim Parties = Args(0).Split(New String() {"::"}, 2, StringSplitOptions.None)
        Dim Cible = If(Parties.Length = 1, Args(0), "file:" & IO.Path.GetFullPath(Parties(0)) & "#xchm:" & Parties(1))
        Process.Start("xchm", """" & Cible & """")
    End Sub
End Module
