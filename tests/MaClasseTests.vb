Imports System.Reflection
Imports Microsoft.Win32
Imports DraleLin

' Les appels publics de MaClasse que StopCalories ne fait pas, et les règles dont ils dépendent.
Public Class MaClasseTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own MaClasse. The name
    ''' "Essai" fixes the LocalMachine subkey Cle &amp; "Essai" that the trial and registration
    ''' tests read and write.
    ''' </summary>
    Private ReadOnly Commun As New MaClasse With {.NomApplication = "Essai", .NumVersion = "2.1"}
    ''' <summary>
    ''' These are the tips passed to Astuce. The scrolling test relies on their order, with "Un"
    ''' first and "Trois" last.
    ''' </summary>
    Private ReadOnly Astuces As New Collection From {"Un", "Deux", "Trois"}

    ' Chaque test part d'un essai neuf ; les valeurs trouvées avant sont remises à sa fin.
    Private ReadOnly Trouvees As Dictionary(Of String, Object) = NouvelEssai("Essai")

    ''' <summary>
    ''' xUnit calls this after each test. Any first-use, name or key value a test wrote is replaced
    ''' by the value NouvelEssai found when the instance was built, or deleted if there was none.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        RemettreEssai("Essai", Trouvees)
    End Sub

    <Fact>
    Sub Astuce_MontreUneAstuceEtRenvoieLaCaseDecochee()
        Dim texte As String = ""
        Dim coche As Boolean
        Dim resultat As Boolean
        ' Repondre runs Astuce while its timer handles the tip window. Once the window shows
        ' modally, the lambda reads the tip and the box's first state, unchecks the box and clicks
        ' OK, so Astuce should report the box as unchecked.
        Repondre(Sub() resultat = Commun.Astuce(True, Astuces), Sub(f)
                                                                    Dim tip = CType(f, frmTip)
                                                                    texte = tip.lblTipText.Text
                                                                    coche = tip.chkLireAuDemarage.Checked
                                                                    tip.chkLireAuDemarage.Checked = False
                                                                    tip.cmdOk.PerformClick()
                                                                End Sub)
        ' The test does not fix which tip opens the window, only that it is one of the three
        ' given.
        Assert.Contains(texte, {"Un", "Deux", "Trois"})
        ' With True as the first argument, the box is expected to be checked when the window
        ' opens.
        Assert.True(coche)
        Assert.False(resultat)
    End Sub

    ' Suivante, Précédente et la molette bouclent aux deux bouts de la liste.
    <Fact>
    Sub Astuce_DefilementBoucleAuxDeuxBouts()
        Dim vues As New List(Of String)
        Repondre(Sub() Commun.Astuce(False, Astuces), Sub(f)
                                                          Dim tip = CType(f, frmTip)
                                                          ' Clicking Next until the last tip shows gives the
                                                          ' readings below a known start, whatever tip the
                                                          ' window opened on.
                                                          Do Until tip.lblTipText.Text = "Trois"
                                                              tip.cmdNextTip.PerformClick()
                                                          Loop
                                                          ' From "Trois", Next wraps to "Un", and Previous
                                                          ' from "Un" wraps back to "Trois".
                                                          tip.cmdNextTip.PerformClick()
                                                          vues.Add(tip.lblTipText.Text)
                                                          tip.cmdPrevious.PerformClick()
                                                          vues.Add(tip.lblTipText.Text)
                                                          ' OnMouseWheel is protected on Control, so
                                                          ' reflection raises wheel events directly. A delta
                                                          ' of +120 acts like Next ("Trois" to "Un") and -120
                                                          ' like Previous ("Un" back to "Trois").
                                                          Dim molette = GetType(Control).GetMethod("OnMouseWheel", BindingFlags.NonPublic Or BindingFlags.Instance)
                                                          molette.Invoke(tip, {New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120)})
                                                          vues.Add(tip.lblTipText.Text)
                                                          molette.Invoke(tip, {New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120)})
                                                          vues.Add(tip.lblTipText.Text)
                                                          tip.cmdOk.PerformClick()
                                                      End Sub)
        Assert.Equal({"Un", "Trois", "Un", "Trois"}, vues)
    End Sub

    ' Le registre de Mono n'a pas la clef Run que Windows a toujours : le test la crée d'abord.
    <Fact>
    Sub Demarrage_EcritPuisEffaceLaValeurRun()
        Const Run As String = "Software\Microsoft\Windows\CurrentVersion\Run"
        ' CreateSubKey opens the key if it already exists, so this only makes sure it is there.
        ' Close releases the handle at once.
        Registry.CurrentUser.CreateSubKey(Run).Close()
        Commun.EcrireAuDémarage()
        ' The value is named after NomApplication and holds the path of the running executable.
        Assert.Equal(Application.ExecutablePath, Registry.CurrentUser.OpenSubKey(Run).GetValue("Essai"))
        Commun.EffaceAuDémarage()
        ' GetValue gives Nothing for a missing value, so this checks that the value was deleted,
        ' not emptied.
        Assert.Null(Registry.CurrentUser.OpenSubKey(Run).GetValue("Essai"))
    End Sub

    <Fact>
    Sub Registre_CreerLireDetruireValeurClefEtArbre()
        ' The Ticks suffix gives each run its own tree under Cle in CurrentUser. A tree left by an
        ' earlier run cannot change the result.
        Dim arbre As String = Cle & "Registre" & Now.Ticks
        Commun.CréerClef("CurrentUser", arbre & "\Sous")
        ' In these paths the last segment is the value name and the rest is the key holding it.
        Commun.CréerValClef("CurrentUser", arbre & "\Sous\Valeur", "42")
        Assert.Equal("42", Commun.LireClef("CurrentUser", arbre & "\Sous\Valeur"))
        Commun.DétruireValClef("CurrentUser", arbre & "\Sous\Valeur")
        ' LireClef gives an empty string, not Nothing, once the value is gone.
        Assert.Equal("", Commun.LireClef("CurrentUser", arbre & "\Sous\Valeur"))
        Commun.DétruireClef("CurrentUser", arbre & "\Sous")
        Assert.Null(Registry.CurrentUser.OpenSubKey(arbre & "\Sous"))
        ' A nested subkey is created so that DétruireArbre has to remove a key that still has
        ' children.
        Commun.CréerClef("CurrentUser", arbre & "\Sous\Fin")
        Commun.DétruireArbre("CurrentUser", arbre)
        Assert.Null(Registry.CurrentUser.OpenSubKey(arbre))
    End Sub

    <Fact>
    Sub DureeUtilisation_PremiereUtilisationGardeeChiffree()
        ' NouvelEssai removed PremUtilisation, so this first call counts 0 days and is expected to
        ' store the first-use date.
        Assert.Equal(0, Commun.DuréeUtilisation())
        Dim chiffre As String = Commun.LireClef("LocalMachine", Cle & "Essai\PremUtilisation")
        Assert.NotEqual("", chiffre)
        ' The stored text is not the plain date. decrypter, with the same number crypter takes
        ' elsewhere in these tests, turns it back into a date, and only the day is compared.
        Assert.Equal(Today, CDate(Commun.decrypter(chiffre, 1106)).Date)
    End Sub

    ' Essais jusqu'à 30 jours, Restreint au-delà, Restreint avec msgCopyright pour une clef fausse.
    <Fact>
    Sub VerifierEnregistrement_EssaisRestreintEtClefFausse()
        Dim depuis = Function(jours As Integer) As String
                         ' depuis stores a first-use date the given number of days back, encoded
                         ' as DuréeUtilisation stores it, then asks for the status.
                         Commun.CréerValClef("LocalMachine", Cle & "Essai\PremUtilisation", Commun.crypter(Now.AddDays(-jours), 1106))
                         Return Commun.VérifierEnregistrement()
                     End Function
        ' The limit is inclusive: 30 days is still "Essais" and 31 is "Restreint".
        Assert.Equal("Essais", depuis(30))
        Assert.Equal("Restreint", depuis(31))
        ' With a name and a key stored, the status stays "Restreint" even on day 0, and exactly
        ' one message box is shown. Repondre answers it OK and returns its text.
        Commun.CréerValClef("LocalMachine", Cle & "Essai\NomUtilisateur", "Anne")
        Commun.CréerValClef("LocalMachine", Cle & "Essai\NumEnregistrement", "0000-0000-0000-0000")
        Dim resultat As String = ""
        Dim textes = Repondre(Sub() resultat = depuis(0), Ok)
        Assert.Equal("Restreint", resultat)
        Assert.StartsWith("Votre clef d'enregistrement n'est pas valide", textes.Single())
    End Sub

    <Fact>
    Sub Fenetres_MagnetiqueEtReLocalise()
        ' WorkingArea leaves out task bars. The expected positions use its width and height as if
        ' its origin were (0, 0).
        Dim ecran As Rectangle = SystemInformation.WorkingArea
        Using frm As New Form With {.StartPosition = FormStartPosition.Manual, .Size = New Size(200, 100)}
            frm.Location = New Point(5, 8)
            ' The form is 5 and 8 pixels from the top-left corner, within the 10-pixel distance,
            ' so it snaps to (0, 0).
            Commun.Magnétique(frm, 10)
            Assert.Equal(New Point(0, 0), frm.Location)
            ' The right and bottom edges fall 5 and 8 pixels short of the working area. The form
            ' snaps to Width - 200 and Height - 100, its own 200 by 100 size.
            frm.Location = New Point(ecran.Width - 205, ecran.Height - 108)
            Commun.Magnétique(frm, 10)
            Assert.Equal(New Point(ecran.Width - 200, ecran.Height - 100), frm.Location)
            frm.Location = New Point(-50, -50)
            ' A form above and left of the screen is brought back to (0, 0).
            Commun.ReLocalise(frm)
            Assert.Equal(New Point(0, 0), frm.Location)
            frm.Location = New Point(ecran.Width + 10, ecran.Height + 10)
            ' A form past the bottom-right corner goes to the last position where all 200 by 100
            ' pixels fit.
            Commun.ReLocalise(frm)
            Assert.Equal(New Point(ecran.Width - 200, ecran.Height - 100), frm.Location)
        End Using
    End Sub

    ' Les messages de MaClasse : MsgCommuns d'abord, MsgMaClasse pour une clef qu'il n'a pas.
    <Fact>
    Sub TxtErreur_MsgCommunsPuisMsgMaClasse()
        ' Both keys go through the same call. Only the text returned is fixed here.
        Assert.Equal("(non enregistré)", Commun.txt_Erreur("txtNE"))
        Assert.Equal("Erreur à la lecture du registre.", Commun.txt_Erreur("msgLect"))
    End Sub

End Class
