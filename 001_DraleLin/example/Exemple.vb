' L'exemple de DraleLin : un appelant qui montre l'astuce du jour avec les astuces données sur sa
' ligne de commande, puis écrit si "Afficher les astuces au démarrage" est resté coché.
Module Exemple

    Sub Main(ByVal args() As String)
        Dim Commun As New DraleLin.MaClasse
        Commun.NomApplication = "Exemple"
        Commun.NumVersion = "1.0"
        Dim Astuces As New Collection
        For Each Astuce As String In args
            Astuces.Add(Astuce)
        Next
        Console.WriteLine("Afficher les astuces au démarrage : " & Commun.Astuce(True, Astuces))
    End Sub

End Module
