Imports System.IO
Imports DraleLin
Imports StopCalories

' Les travaux de la fenêtre principale, frmBase, telle que My.Application la crée.
Public Class StopCaloriesTests
    Implements IDisposable

    ' Chaque test part d'un essai neuf ; les valeurs trouvées avant sont remises à sa fin.
    Private ReadOnly Trouvees As Dictionary(Of String, Object) = NouvelEssai("StopCalories")

    ''' <summary>
    ''' This runs after each test and restores the StopCalories values NouvelEssai removed, so a
    ''' trial aged by one test does not reach the next.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        RemettreEssai("StopCalories", Trouvees)
    End Sub

    <Fact>
    Sub Demarrage_EssaiNeuf_TitreActivitesEtResultat()
        ' A fresh trial opens no modal window at startup, so Demarrer can run outside Repondre
        ' without blocking.
        Using frm As frmBase = Demarrer()
            Assert.Equal("StopCalories", frm.Text)
            ' 28 activities are listed, as many as the Sport library has images.
            Assert.Equal(28, frm.cmbSport.Items.Count)
            ' A whole number followed by two spaces and KCal is already shown after loading,
            ' before any click.
            Assert.Matches("^\d+  KCal$", frm.lblResultat.Text)
        End Using
    End Sub

    <Fact>
    Sub Calcul_CourseAPied_ResultatActiviteImageEtVitesse()
        Using frm As frmBase = DemarrerHomme70kg1h30()
            ' txt_Donnée(n) gives an activity's text as listed. Selecting by that text picks the
            ' activity the status bar then calls Course à pied.
            frm.cmbSport.SelectedItem = frm.txt_Donnée(13)
            frm.numVitesse.Value = 11
            frm.btnCalcul.PerformClick()
            ' 70 kg × 12,801 × 1,5 h
            Assert.Equal("1344  KCal", frm.lblResultat.Text)
            ' The status bar repeats the result and names the activity, and the photo is filled
            ' for it.
            Assert.Equal(frm.lblResultat.Text, frm.stbCalorie.Text)
            Assert.Equal("Course à pied", frm.stbSport.Text)
            Assert.NotNull(frm.Photo.Image)
            Assert.True(frm.numVitesse.Visible)
            Assert.Equal("Vitesse en km/h", frm.lblVitesse.Text)
            ' Changing the activity relabels the speed field: 17 takes m/min and 23 a level.
            frm.cmbSport.SelectedItem = frm.txt_Donnée(17)
            Assert.Equal("Vitesse en m/min", frm.lblVitesse.Text)
            frm.cmbSport.SelectedItem = frm.txt_Donnée(23)
            Assert.Equal("Niveau", frm.lblVitesse.Text)
        End Using
    End Sub

    ' frmBase démarrée, pour un homme de 70 kg pendant 1,5 h.
    Private Function DemarrerHomme70kg1h30() As frmBase
        Dim frm As frmBase = Demarrer()
        frm.rdbH.Checked = True
        frm.numPoids.Value = 70
        ' The duration is in hours: 1,5 h is the factor in every expected result below.
        frm.numDurée.Value = 1.5D
        Return frm
    End Function

    ' Les règles de Calorie, lues dans lblResultat pour 70 kg pendant 1,5 h.
    <Fact>
    Sub Calorie_PaliersVeloSansVitesseEtFemme()
        Using frm As frmBase = DemarrerHomme70kg1h30()
            ' kcal never clicks Calcul. Changing the activity or speed is expected to recompute
            ' lblResultat by itself.
            Dim kcal = Function(sport As Integer, vitesse As Decimal) As String
                           frm.cmbSport.SelectedItem = frm.txt_Donnée(sport)
                           frm.numVitesse.Value = vitesse
                           Return frm.lblResultat.Text
                       End Function
            ' Course : 10,394 jusqu'à 10 km/h, 12,801 jusqu'à 12,5, 15,201 jusqu'à 15, 29,595 au-delà.
            Assert.Equal("1091  KCal", kcal(13, 10))
            ' The thresholds are inclusive: 12,5 km/h still uses 12,801. At 10 km/h, 70 × 10,394 ×
            ' 1,5 = 1091,37, shown as 1091.
            Assert.Equal("1344  KCal", kcal(13, 12.5D))
            Assert.Equal("1596  KCal", kcal(13, 15))
            ' 70 × 15,201 × 1,5 = 1596,1 and 70 × 29,595 × 1,5 = 3107,5 give the last two results.
            Assert.Equal("3107  KCal", kcal(13, 25))
            ' Vélo à 20 km/h : 0,0512 × 2 × 60 = 6,144.
            Assert.Equal("645  KCal", kcal(26, 20))
            ' Squash n'a pas de vitesse : elle est cachée et sans effet.
            Assert.Equal("1222  KCal", kcal(1, 40))
            ' The speed of 40 set for squash left the result at 1222, and the field is hidden.
            Assert.False(frm.numVitesse.Visible)
            ' Une femme : 5 % de moins.
            frm.rdbF.Checked = True
            ' Checking F recomputes without a click: 1222 × 0,95 ≈ 1161.
            Assert.Equal("1161  KCal", frm.lblResultat.Text)
        End Using
    End Sub

    <Fact>
    Sub Effacer_VideLesResultatsEtGardeLesSaisies()
        Using frm As frmBase = Demarrer()
            ' The weight is changed before clearing, so the test can see that entries survive
            ' CalcCan.
            frm.numPoids.Value = 80
            ' CalcCan empties every result display, photo included, but keeps the weight and the
            ' selected activity.
            frm.CalcCan.PerformClick()
            Assert.Equal("", frm.lblResultat.Text)
            Assert.Equal("", frm.stbCalorie.Text)
            Assert.Equal("", frm.stbSport.Text)
            Assert.Null(frm.Photo.Image)
            Assert.Equal(80D, frm.numPoids.Value)
            Assert.NotEqual("", frm.cmbSport.Text)
        End Using
    End Sub

    ' Quitter ferme le processus (End) : le programme tourne dans son propre processus (Lanceur).
    <Fact>
    Sub Quitter_EnregistreLesReglagesQueLeDemarrageSuivantRestaure()
        ' Both runs share this new folder as HOME, and no other run uses it. The second run can
        ' only find what the first one saved.
        Dim dossier = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ' The write run prints nothing. It sets activity, weight, sex and position, then quits,
        ' which saves them.
        Assert.Equal("", Lancer(dossier, "ecrire Marche 72 H 100 120"))
        ' The read run prints the restored values joined by "|", in the order Lanceur writes them.
        Assert.Equal("Marche|72|H|100|120", Lancer(dossier, "lire"))
    End Sub

    Private Function Lancer(ByVal dossier As String, ByVal arguments As String) As String
        ' Tests.exe is this test assembly, run under mono so that Lanceur starts StopCalories in a
        ' separate process. Quitting ends that whole process with End.
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tests.exe") & """ " & arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        info.EnvironmentVariables("HOME") = dossier
        Using p As Process = Process.Start(info)
            ' Standard output is read to the end before waiting. Standard error is read only to
            ' explain a failing exit code.
            Dim sortie As String = p.StandardOutput.ReadToEnd().Trim()
            ' The 60-second limit turns a hung run into a failed assertion instead of a blocked
            ' test run.
            Assert.True(p.WaitForExit(60000))
            Assert.True(p.ExitCode = 0, p.StandardError.ReadToEnd())
            Return sortie
        End Using
    End Function

    <Fact>
    Sub Menus_OuvrentAProposSurLesOnglets4_3_0()
        Using frm As frmBase = Demarrer()
            Dim onglets As New List(Of Integer)
            ' noter records which tab of frmPropos is selected when it opens, then cancels the
            ' window.
            Dim noter As Action(Of Form) = Sub(f)
                                               onglets.Add(CType(f, frmPropos).tb.SelectedIndex)
                                               CType(f, frmPropos).btnAnnul.PerformClick()
                                           End Sub
            Repondre(Sub() frm.mnuEnregistre.PerformClick(), noter)
            Repondre(Sub() frm.mnuEcrire.PerformClick(), noter)
            Repondre(Sub() frm.mnuAprpos.PerformClick(), noter)
            ' Register, Write and About open tabs 4, 3 and 0, the indices ProposTests passes to
            ' APropos.
            Assert.Equal({4, 3, 0}, onglets)
        End Using
    End Sub

    ' Mono 6.8 ne passe pas l'adresse à xdg-open (stubs/xdg-open l'écrirait dans XDG_OPEN_LOG) :
    ' Connect montre alors son message msgNavigateur.
    <Fact>
    Sub Web_ConnectOuvreLeSiteDeLAuteur()
        Dim journal As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", journal)
        Using frm As frmBase = Demarrer()
            ' Connect either hands the site address to xdg-open or shows exactly one error box,
            ' answered OK.
            Dim textes = Repondre(Sub() frm.mnuWeb.PerformClick(), Ok)
            Assert.True(File.ReadAllText(journal).Contains("http://www.auteur.example") OrElse
                        textes.Single().StartsWith("Impossible d'ouvrir le navigateur."))
        End Using
    End Sub

    ' Help.ShowHelp de Mono lance le programme que nomme MONO_HELP_VIEWER (xchm, d'après le README)
    ' avec le nom du fichier d'aide, relatif au dossier de travail : ici un programme qui les note.
    <Fact>
    Sub Aide_OuvreStopCaloriesChmDansLaVisionneuse()
        Dim journal As String = Path.GetTempFileName()
        Dim visionneuse As String = Path.GetTempFileName()
        ' The viewer is a shell script that writes its first argument and its working directory to
        ' the journal, one per line.
        File.WriteAllText(visionneuse, "#!/bin/sh" & vbLf & "printf '%s\n%s\n' ""$1"" ""$PWD"" > " & journal & vbLf)
        Process.Start("chmod", "+x " & visionneuse).WaitForExit()
        ' chmod makes the script executable, and this variable makes Help.ShowHelp launch it.
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", visionneuse)
        Using frm As frmBase = Demarrer()
            ' Opening help shows no modal window, so Repondre returns an empty list.
            Assert.Empty(Repondre(Sub() frm.mnuAAide.PerformClick()))
        End Using
        ' The viewer runs in its own process, so the journal is polled for up to about 10 seconds
        ' (100 × 100 ms).
        For attente As Integer = 1 To 100
            If File.ReadAllText(journal) <> "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Dim recu() As String = File.ReadAllLines(journal)
        Assert.Equal("StopCalories.chm", recu(0))
        ' The file name is relative, so the file must exist in the directory the viewer was
        ' started in.
        Assert.True(File.Exists(Path.Combine(recu(1), recu(0))), recu(1))
    End Sub

    <Fact>
    Sub Licence_Apres30Jours_PourquoiSEnregistrerPuisTitreNonEnregistre()
        ' A separate MaClasse named like the program writes to the same key StopCalories reads,
        ' before the form exists.
        Dim Commun As New MaClasse With {.NomApplication = "StopCalories"}
        Commun.CréerClef("LocalMachine", Cle & "StopCalories\")
        ' 31 days back is one day past the 30-day trial, so startup should open frmPropos on tab 1
        ' by itself.
        Commun.CréerValClef("LocalMachine", Cle & "StopCalories\PremUtilisation", Commun.crypter(Now.AddDays(-31), 1106))
        Dim frm As frmBase = Nothing
        Dim onglet As Integer
        Dim durée As String = ""
        ' The licence window opens modally while the form loads, so Demarrer runs inside Repondre.
        ' frm is only set once that window is closed.
        Repondre(Sub() frm = Demarrer(), Sub(f)
                                             onglet = CType(f, frmPropos).tb.SelectedIndex
                                             durée = CType(f, frmPropos).lblDurée.Text
                                             CType(f, frmPropos).btnOk.PerformClick()
                                         End Sub)
        Using frm
            Assert.Equal(1, onglet)
            Assert.StartsWith("Vous utilisez ce logiciel depuis 31 jours.", durée)
            ' After OK on tab 1, the title gains the same suffix that txt_Erreur gives for txtNE.
            Assert.Equal("StopCalories (non enregistré)", frm.Text)
        End Using
    End Sub

End Class
