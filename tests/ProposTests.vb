Imports System.IO
Imports System.Reflection
Imports DraleLin

' Les onglets de frmPropos, ouverte par MaClasse.APropos(onglet) comme StopCalories l'ouvre.
Public Class ProposTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a new instance. "Essai" names the LocalMachine subkey read by tabs 1 and 4,
    ''' and "2.1" shows up on tab 0 and in the subject of the mail sent from tab 3.
    ''' </summary>
    Private ReadOnly Commun As New MaClasse With {.NomApplication = "Essai", .NumVersion = "2.1"}

    ' Chaque test part d'un essai neuf ; les valeurs trouvées avant sont remises à sa fin.
    Private ReadOnly Trouvees As Dictionary(Of String, Object) = NouvelEssai("Essai")

    ''' <summary>
    ''' This runs after each test and puts back the first-use and registration values that
    ''' NouvelEssai saved.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        RemettreEssai("Essai", Trouvees)
    End Sub

    ' Ouvre l'onglet, passe la fenêtre à lire, puis la ferme par Annuler ; renvoie les messages vus ensuite.
    Private Function Ouvrir(ByVal onglet As Integer, ByVal lire As Action(Of frmPropos), ParamArray reponses() As Action(Of Form)) As List(Of String)
        ' The first answer reads the window and cancels it. Answers passed by the caller handle
        ' the boxes that follow, and Repondre cancels any box beyond those.
        Dim toutes As New List(Of Action(Of Form)) From {Sub(f)
                                                             lire(CType(f, frmPropos))
                                                             CType(f, frmPropos).btnAnnul.PerformClick()
                                                         End Sub}
        toutes.AddRange(reponses)
        Dim textes = Repondre(Sub() Commun.APropos(onglet), toutes.ToArray())
        ' Index 0 is the title of frmPropos itself, so only the texts of the windows opened after
        ' it remain.
        textes.RemoveAt(0)
        Return textes
    End Function

    <Fact>
    Sub APropos_NomVersionDroitsEtUtilisateurEnregistre()
        ' A stored user name is expected on the About tab in place of the unregistered text.
        Commun.CréerValClef("LocalMachine", Cle & "Essai\NomUtilisateur", "Anne Martin")
        Ouvrir(0, Sub(f)
                      Assert.Equal("Essai", f.lblLogiciel.Text)
                      Assert.Equal("Version 2.1", f.lblVersion.Text)
                      Assert.Equal("Copyright © DraleLin. Tous droits réservés.", f.lblCopy.Text)
                      Assert.Equal("Anne Martin", f.lblEnregistré.Text)
                  End Sub)
    End Sub

    <Fact>
    Sub Pourquoi_JoursDUtilisationEtDemandeEnregistrement()
        ' NouvelEssai deleted the first-use date, so the day count on tab 1 starts at 0.
        Ouvrir(1, Sub(f)
                      Assert.StartsWith("Vous utilisez ce logiciel depuis 0 jours.", f.lblDurée.Text)
                      Assert.StartsWith("Pourquoi s'enregistrer ?", f.txtPourquoi.Text)
                  End Sub)
    End Sub

    <Fact>
    Sub Licence_TexteDeLaLicence()
        Ouvrir(2, Sub(f) Assert.StartsWith("Licence d'utilisation", f.txtBoitePerso.Text))
    End Sub

    ' Le serveur SMTP de Debian (python3-aiosmtpd) écrit chaque message reçu.
    <Fact>
    Sub Ecrire_EnvoieLeMessageAuServeurSMTP()
        ' This starts a local SMTP server on port 25 that prints each message it receives. -u
        ' keeps its output unbuffered, so lines arrive as they are written.
        Dim info As New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l localhost:25") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using serveur As Process = Process.Start(info)
            Dim recu As New Text.StringBuilder
            Dim fin As New Threading.ManualResetEvent(False)
            ' Lines arrive on another thread, and e.Data is Nothing when the stream closes. The
            ' event is set on the line that ends a received message.
            AddHandler serveur.OutputDataReceived, Sub(s, e)
                                                        recu.AppendLine(e.Data)
                                                        If e.Data IsNot Nothing AndAlso e.Data.Contains("END MESSAGE") Then fin.Set()
                                                    End Sub
            serveur.BeginOutputReadLine()
            ' The server gives no sign that it is listening, so the test waits before the form
            ' sends.
            Threading.Thread.Sleep(1500)
            ' The tab-3 form is filled in and sent. The confirmation box that follows is answered
            ' OK, and its text is textes(1).
            Dim textes = Repondre(Sub() Commun.APropos(3), Sub(f)
                                                               Dim p = CType(f, frmPropos)
                                                               p.txtDe.Text = "anne@exemple.test"
                                                               p.txtNP.Text = "Anne Martin"
                                                               p.txtMessage.Text = "Bravo"
                                                               p.btnOk.PerformClick()
                                                           End Sub, Ok)
            ' The test waits up to 10 seconds for a whole message and stops the server either way.
            ' If nothing arrived, its full output becomes the failure message.
            Dim livre As Boolean = fin.WaitOne(10000)
            serveur.Kill()
            Assert.True(livre, recu.ToString())
            Assert.StartsWith("Le message suivant va être envoyé à l'auteur :", textes(1))
            ' The recipient comes from MaClasse. The sender, the subject built from name and
            ' version, and the sender's name come from the form.
            Assert.Contains("To: <auteur@auteur.example>", recu.ToString())
            Assert.Contains("From: <anne@exemple.test>", recu.ToString())
            Assert.Contains("Subject: Essai 2.1", recu.ToString())
            Assert.Contains("Anne Martin", recu.ToString())
        End Using
    End Sub

    <Fact>
    Sub Ecrire_SansExpediteur_Averti()
        ' With no sender address, the first window is the form (OK) and the second is cancelled.
        ' The warning is expected as the third window, answered OK.
        Dim textes = Repondre(Sub() Commun.APropos(3), Sub(f) CType(f, frmPropos).btnOk.PerformClick(), Annuler, Ok)
        Assert.Equal("Indiquez votre adresse mail.", textes(2))
    End Sub

    ' Un nom de moins de 4 caractères, puis une clef qui ne correspond pas : refusés, rien n'est gardé.
    <Fact>
    Sub Enregistrer_NomCourtEtMauvaiseClef_Refuses()
        ' essayer fills the registration tab with a name and key, clicks OK, and returns the text
        ' of the box that follows.
        Dim essayer = Function(nom As String) As String
                          Return Repondre(Sub() Commun.APropos(4), Sub(f)
                                                                       CType(f, frmPropos).txtNom.Text = nom
                                                                       CType(f, frmPropos).txtClef.Text = "0000-0000-0000-0000"
                                                                       CType(f, frmPropos).btnOk.PerformClick()
                                                                   End Sub, Ok)(1)
                      End Function
        ' A three-character name fails the length rule. A four-character name passes it, so the
        ' second refusal comes from the key check.
        Assert.StartsWith("Le nom doit comporter au moins 4 caractères.", essayer("Ana"))
        Assert.StartsWith("Cette clef d'enregistrement n'est pas valide.", essayer("Anne"))
        ' Neither refusal stores anything: LireClef gives an empty string for both values.
        Assert.Equal("", Commun.LireClef("LocalMachine", Cle & "Essai\NumEnregistrement"))
        Assert.Equal("", Commun.LireClef("LocalMachine", Cle & "Essai\NomUtilisateur"))
    End Sub

    ' Mono 6.8 ne passe pas l'adresse à xdg-open : le lien montre alors msgNavigateur.
    <Fact>
    Sub Visiter_OuvreLeSiteDeLAuteur()
        ' A new temporary file starts empty. It holds the address only if the xdg-open found on
        ' the path writes it to XDG_OPEN_LOG.
        Dim journal As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", journal)
        Dim visite As Boolean
        Dim textes = Ouvrir(0, Sub(f)
                                   Dim lien = f.lnkVisiter
                                   ' OnLinkClicked is protected, so reflection raises the click on
                                   ' the first link as a user click would.
                                   GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lien, {New LinkLabelLinkClickedEventArgs(lien.Links(0))})
                                   visite = lien.LinkVisited
                               End Sub, Ok)
        Assert.True(visite)
        ' Ouvrir removed the window's own title, so textes holds only the boxes shown afterwards.
        ' The browser error must be the only one.
        Assert.True(File.ReadAllText(journal).Contains("http://auteur.example/") OrElse
                    textes.Single().StartsWith("Impossible d'ouvrir le navigateur."))
    End Sub

End Class
