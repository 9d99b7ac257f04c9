' Aide du test de fermeture : démarre StopCalories par son propre point d'entrée, dans ce processus.
' Une fois la fenêtre prête, "lire" écrit l'activité, le poids, le sexe et la position affichés,
' "ecrire activité poids F|H x y" les change ; puis Fichier > Quitter enregistre et termine (End).
Module Lanceur

    Private Arguments() As String

    Sub Main(ByVal args() As String)
        Arguments = args
        AddHandler Application.Idle, AddressOf Pret
        GetType(StopCalories.frmBase).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
    End Sub

    Private Sub Pret(ByVal sender As Object, ByVal e As EventArgs)
        RemoveHandler Application.Idle, AddressOf Pret
        Dim frm = CType(Application.OpenForms(0), StopCalories.frmBase)
        If Arguments(0) = "lire" Then
            Console.WriteLine(String.Join("|", frm.cmbSport.Text, frm.numPoids.Value, If(frm.rdbF.Checked, "F", "H"), frm.Location.X, frm.Location.Y))
        Else
            frm.cmbSport.Text = Arguments(1)
            frm.numPoids.Value = CDec(Arguments(2))
            frm.rdbF.Checked = Arguments(3) = "F"
            frm.rdbH.Checked = Arguments(3) = "H"
            frm.Location = New Drawing.Point(CInt(Arguments(4)), CInt(Arguments(5)))
        End If
        ' À la sortie, Mono finalise la liste des activités et retrace son texte avec une police déjà
        ' libérée : le processus finirait parfois en erreur, après l'enregistrement.
        GC.SuppressFinalize(frm.cmbSport)
        frm.mnuQuit.PerformClick()
    End Sub

End Module
