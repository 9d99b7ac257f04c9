' Runs an about-and-registration dialog whose content follows the selected index of tb. On load it
' copies NomApplication and NumVersion into the shared helper com, stores the registration status
' in com.Droit, fills every caption from the MsgAPropos resources and draws the current page. Each
' index change redraws only that page: it reads registry values, reads RTF files next to the
' executable, or prepares the mail fields. The OK button acts on the same index, sending the
' composed mail at 3 or checking the typed key and writing registry values at 4. Handlers collect
' any problem in strMessage and show it from their Finally block.
Imports System.Reflection
Imports System.ComponentModel
Imports System.Configuration
Imports System.Web.Mail

Public Class frmPropos

#Region "verifier enregistrement"

    ' Variables 
    Private com As New MaClasse
    ''' <summary>
    ''' Set by the caller before the form loads, because InitControle copies it at load time and the
    ''' registry path is built from it.
    ''' </summary>
    Public NomApplication As String
    Public NumVersion As String

    ''' <summary>
    ''' Order matters here: InitControle must run first, so that com carries the name and version
    ''' before the title is taken from com.NomApplication and before MiseAJourInterface tests
    ''' com.Droit. Exceptions are swallowed, and strMessage is never assigned in this handler, so it
    ''' never shows a warning.
    ''' </summary>
    Private Sub mybase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strMessage As String = ""
        Try
            ' Appel de la fonction de vérification de l'application
            InitControle()

            Me.Text = com.NomApplication
            Internationalisation()

            ' Affichage de par défaut
            MiseAJourInterface()
        Catch
            ' Rien
        Finally
            If (strMessage <> "") Then
                MessageBox.Show(strMessage, Me.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try

    End Sub

#End Region

#Region "Manipulation des boutons"

    Private Sub lnkVisiter_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkVisiter.LinkClicked
        Dim strMessage As String = ""
        Try
            lnkVisiter.LinkVisited = True
            ' On navigue vers une adresse pré-déterminée
            System.Diagnostics.Process.Start("http://auteur.example/")
        Catch
            ' Process.Start throws when nothing can open the address; the resource text and the
            ' error description are then shown from Finally.
            strMessage = com.txt_Erreur("msgNavigateur") & vbLf & Err.Description
        Finally
            If (strMessage <> "") Then
                MessageBox.Show(strMessage, Me.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try
    End Sub

    Private Sub btnAnnul_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnAnnul.Click
        Dim strMessage As String = ""
        Try
            ' Setting DialogResult on a form shown with ShowDialog closes it and returns Cancel to
            ' the caller.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Catch
        Finally
            If (strMessage <> "") Then
                MessageBox.Show(strMessage, Me.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Acts on the selected index of tb: nothing for 0 to 2, mail for 3, registration for 4. The
    ''' assignment after the Select runs for every index that gets there without an exception, so
    ''' the dialog then returns OK, and any message is shown from Finally.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnOk.Click
        Dim strMessage As String = ""
        Try
            Select Case tb.SelectedIndex
                Case 0, 1, 2
                    ' Ne rien faire
                Case 3
                    ' envoyer mail
                    EnvoiMail()

                Case 4
                    ' The name must have at least four characters; for example "Ana" has length 3
                    ' and gets msgM4car.
                    If txtNom.Text = "" Or Len(txtNom.Text) < 4 Then
                        strMessage = txt_Interface("msgM4car") & vbLf & Err.Description
                    Else
                        ' The typed key must exactly equal com.Passe of NomApplication joined to
                        ' the typed name, which ties the key to both the application and the user
                        ' name.
                        If txtClef.Text = com.Passe(NomApplication & txtNom.Text) Then
                            ' créer clef registre
                            Dim ch1 As String = "LocalMachine"
                            ' MiseAJourInterface reads back this same subkey, so the two path
                            ' strings must stay identical.
                            Dim chUti As String = "Software\GalleLin\" & NomApplication & "\"
                            com.CréerClef(ch1, chUti)
                            com.CréerValClef(ch1, chUti & "NomUtilisateur", txtNom.Text)
                            com.CréerValClef(ch1, chUti & "NumEnregistrement", txtClef.Text)

                            ' Once com.Droit is Illimité, index 4 shows the stored name and key as
                            ' disabled fields the next time MiseAJourInterface draws it.
                            com.Droit = "Illimité"
                            strMessage = txt_Interface("msgMerci") & vbLf & Err.Description
                            Me.DialogResult = Windows.Forms.DialogResult.OK
                        Else
                            strMessage = txt_Interface("msgValid") & vbLf & Err.Description
                        End If
                    End If
            End Select
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch
            strMessage = com.txt_Erreur("msgClosing") & vbLf & Err.Description
        Finally
            If (strMessage <> "") Then
                MessageBox.Show(strMessage, Me.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try
    End Sub

#End Region

#Region "Gestion de l'interface"

    ''' <summary>
    ''' Each change of index redraws only the page for the new index.
    ''' </summary>
    Private Sub tb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb.SelectedIndexChanged
        MiseAJourInterface()
    End Sub

    ''' <summary>
    ''' Pages are addressed by position 0 to 4, matching the indexes tested in btnOk_Click and
    ''' MiseAJourInterface. If the resources cannot be loaded, txt_Interface returns an empty
    ''' string, so the caption becomes empty and no error is raised.
    ''' </summary>
    Private Sub Internationalisation()
        Dim strMessage As String = ""
        Try

            ' boutons
            lnkVisiter.Text = txt_Interface("txtVisite")
            btnOk.Text = txt_Interface("txtOk")
            btnAnnul.Text = txt_Interface("txtAnnul")
            ToolTip.SetToolTip(btnOk, txt_Interface("toolOK"))
            ToolTip.SetToolTip(btnAnnul, txt_Interface("toolAnnul"))
            HelpProvider.SetHelpString(btnOk, txt_Interface("hlpOk"))
            HelpProvider.SetHelpString(btnAnnul, txt_Interface("hlpAnnul"))
            ' Internationalisation des contrôles
            tb.TabPages.Item(0).Text = txt_Interface("txtAPropos")
            ' propos
            grbPropos.Text = txt_Interface("txtAProposC")
            lblLicence.Text = txt_Interface("txtLicenceA")
            ' annexe
            ToolTip.SetToolTip(lnkVisiter, txt_Interface("toolVisite"))
            ToolTip.SetToolTip(tpPropos, txt_Interface("toolApropos"))
            HelpProvider.SetHelpString(lnkVisiter, txt_Interface("hlpVisite"))
            HelpProvider.SetHelpString(tpPropos, txt_Interface("hlpApropos"))


            ' propos 2
            tb.TabPages.Item(1).Text = txt_Interface("txtPourquoi")
            'pourquoi
            grbPourquoi.Text = txt_Interface("txtPourquoiC")
            ' annexe
            ToolTip.SetToolTip(tpPourquoi, txt_Interface("toolPourquoi"))
            HelpProvider.SetHelpString(tpPourquoi, txt_Interface("hlpPourquoi"))

            tb.TabPages.Item(2).Text = txt_Interface("txtLicence")
            ' licence
            grbLicence.Text = txt_Interface("txtLicenceC")
            ' annexe
            ToolTip.SetToolTip(txtBoitePerso, txt_Interface("toolLicence"))
            ToolTip.SetToolTip(tpLicence, txt_Interface("toolLicence"))
            HelpProvider.SetHelpString(txtBoitePerso, txt_Interface("hlpLicence"))
            HelpProvider.SetHelpString(tpLicence, txt_Interface("hlpLicence"))

            tb.TabPages.Item(3).Text = txt_Interface("txtEcrire")
            ' Ecrire
            grbEcrire.Text = txt_Interface("txtEcrireC")
            lblDe.Text = txt_Interface("txtDe")
            lblA.Text = txt_Interface("txtA")
            lblObjet.Text = txt_Interface("txtObjet")
            lblNaiss.Text = txt_Interface("txtNais")
            lblSexe.Text = txt_Interface("txtSexe")
            lblNP.Text = txt_Interface("txtNP")
            lblAd1.Text = txt_Interface("txtAd")
            lblRem.Text = txt_Interface("txtRem")

            ' annexe
            ToolTip.SetToolTip(tpEcrire, txt_Interface("toolEcrire"))
            HelpProvider.SetHelpString(tpEcrire, txt_Interface("hlpEcrire"))

            tb.TabPages.Item(4).Text = txt_Interface("txtEnregistre")
            ' enregistre
            grbEnregistre.Text = txt_Interface("txtEnregistreC")
            lblUtilisateur.Text = txt_Interface("txtUtilis")
            lblClef.Text = txt_Interface("txtClef")
            ' annexe
            ToolTip.SetToolTip(txtNom, txt_Interface("toolUtilis"))
            ToolTip.SetToolTip(tpEnregistre, txt_Interface("toolEnregistre"))
            HelpProvider.SetHelpString(txtNom, txt_Interface("hlpUtilis"))
            HelpProvider.SetHelpString(txtClef, txt_Interface("hlpClef"))
            HelpProvider.SetHelpString(tpEnregistre, txt_Interface("hlpEnregistre"))

        Catch
            ' Rien
        Finally
            If (strMessage <> "") Then
                MessageBox.Show(strMessage, Me.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' With On Error Resume Next, a failure in com.VérifierEnregistrement skips the assignment,
    ''' leaving com.Droit at its previous value while loading goes on.
    ''' </summary>
    Private Sub InitControle()
        On Error Resume Next
        ' On initialise la classe
        com.NomApplication = Me.NomApplication
        com.NumVersion = Me.NumVersion
        com.Droit = com.VérifierEnregistrement()
    End Sub

    ''' <summary>
    ''' Errors are skipped one statement at a time, so a missing RTF file or registry value leaves
    ''' only the affected control unchanged and the rest of the page is still filled.
    ''' </summary>
    Private Sub MiseAJourInterface()
        On Error Resume Next
        ' On affiche ce qui doit être affiché
        Dim ch1 As String = "LocalMachine"
        Dim chUti As String = "Software\GalleLin\" & NomApplication & "\"

        Select Case tb.SelectedIndex
            Case 0
                ' A propos
                lblLogiciel.Text = NomApplication
                lblVersion.Text = "Version " & NumVersion
                lblCopy.Text = txt_Interface("msgDroit")

                ' The registered name is written only when the read value is not empty; otherwise
                ' lblEnregistré keeps its current text.
                Dim ch2 As String = com.LireClef(ch1, chUti & "NomUtilisateur")
                If ch2 <> "" Then
                    lblEnregistré.Text = ch2
                End If


            ' The label reads msg30Jours, then the number from com.DuréeUtilisation, then
            ' msgJours. The appended Err description stays empty unless an earlier statement in
            ' this routine failed.
            Case 1
                ' Pourquoi s'enregistrer 
                lblDurée.Text = com.txt_Erreur("msg30Jours") & com.DuréeUtilisation() & com.txt_Erreur("msgJours") & vbLf & Err.Description
                ' Lire un fichier rtf
                txtPourquoi.Rtf = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\Demande_enregistrement.RTF")
            ' Both files are read whole from the executable's folder and assigned to Rtf, so their
            ' content must be RTF.
            Case 2
                ' Licence
                txtBoitePerso.Rtf = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\Licence.RTF")

            ' The mail fields are reset each time this index is shown.
            Case 3
                ' écrire
                InitialiseMail()
            ' When the application is not registered, both fields are cleared on every visit. When
            ' it is registered, they are filled from the registry and disabled.
            Case 4
                ' enregistre

                If com.Droit = "Illimité" Then
                    txtNom.Text = com.LireClef(ch1, chUti & "NomUtilisateur")
                    txtClef.Text = com.LireClef(ch1, chUti & "NumEnregistrement")
                    txtNom.Enabled = False
                    txtClef.Enabled = False

                Else
                    txtNom.Text = ""
                    txtClef.Text = ""

                End If

        End Select

    End Sub

    ''' <summary>
    ''' A new ResourceManager is created on every call to look up MsgAPropos in this assembly. Any
    ''' exception yields an empty string, so callers need no handler of their own.
    ''' </summary>
    Public Function txt_Interface(ByVal msg As String) As String
        Try
            Dim MaRes As New Resources.ResourceManager("DraleLin.MsgAPropos", GetType(frmPropos).Assembly)
            Return MaRes.GetString(msg)
        Catch ex As Exception
            Return ""
        End Try
    End Function
#End Region

#Region "Boite au lettre"
    ''' <summary>
    ''' Builds a System.Web.Mail message from the fields of index 3, shows the full body for
    ''' confirmation, then sends it through the server named by the SMTPserver application setting.
    ''' </summary>
    Private Sub EnvoiMail()
        Dim strMessage As String = ""
        Try
            Dim mail As New MailMessage()
            Dim MaRes As System.Resources.ResourceManager
            Dim corpsMessage As String
            ' lire les données dans le message
            MaRes = New Resources.ResourceManager("DraleLin.MsgAPropos", GetType(frmPropos).Assembly)


            ' An empty sender or recipient only sets a warning text and building continues. When
            ' both are empty, only msgDest remains, because the second assignment overwrites the
            ' first.
            If (txtDe.Text <> "") Then
                ' On ajoute l'expéditeur du message
                mail.From = txtDe.Text
            Else
                strMessage = MaRes.GetString("msgDe")
            End If

            If (txtA.Text <> "") Then
                mail.To = txtA.Text
            Else
                strMessage = MaRes.GetString("msgDest")
            End If

            mail.Cc = Nothing
            mail.Attachments.Clear()

            If (txtObjet.Text <> "") Then
                ' on donne un titre au mail
                mail.Subject = txtObjet.Text
            Else
                mail.Subject = Nothing
            End If
            mail.BodyFormat = MailFormat.Text ' en html ou en texte
            ' The body lines come in a fixed order, joined by CRLF: name, application, sender,
            ' cmbSexe choice, birth field, two address lines, then the free message.
            corpsMessage = txtNP.Text & vbCrLf & _
                            NomApplication & vbCrLf & _
                            txtDe.Text & vbCrLf & _
                            cmbSexe.Text & vbCrLf & _
                            txtNaiss.Text & vbCrLf & _
                            txtAd1.Text & vbCrLf & _
                            txtAd2.Text & vbCrLf & _
                            txtMessage.Text

            If corpsMessage <> "" Then
                mail.Body = corpsMessage
            Else
                mail.Body = Nothing
            End If
            ' The prompt puts msgEnvMail before the body; choosing Cancel skips sending and shows
            ' nothing.
            corpsMessage = MaRes.GetString("msgEnvMail") & vbCrLf & corpsMessage
            If MessageBox.Show(corpsMessage, NomApplication, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = DialogResult.OK Then
                ' envoi du message
                ' d'abord on identifie le serveur SMTP
                SmtpMail.SmtpServer = System.Configuration.ConfigurationSettings.AppSettings("SMTPserver")
                ' puis on envoi le message
                SmtpMail.Send(mail)
            End If
        Catch ex As Exception
            ' Any failure while building or sending replaces earlier warnings with the application
            ' name followed by msgErrMail.
            strMessage = NomApplication & " " & txt_Interface("msgErrMail")
        Finally
            If (strMessage <> "") Then
                MessageBox.Show(strMessage, Me.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Fills in the recipient and the subject and locks both read-only, so the user types only the
    ''' sender and the personal fields. The subject is the application name, a space, then the
    ''' version.
    ''' </summary>
    Private Sub InitialiseMail()
        On Error Resume Next
        ' 'propriétaire de la boite aux lettre
        ' On initialise le message et les dernieres vérifications sont faites à l'envoi.
        Dim nomAuteur As String
        Dim Objet As String
        Dim MaRes As System.Resources.ResourceManager
        MaRes = New Resources.ResourceManager("DraleLin.MsgAPropos", GetType(frmPropos).Assembly)

        nomAuteur = "auteur@auteur.example"
        Objet = NomApplication & " " & NumVersion
        ' Focus goes to the sender field, which EnvoiMail needs filled.
        txtDe.Focus()
        txtA.Text = nomAuteur
        txtObjet.Text = Objet
        txtA.ReadOnly = True
        txtObjet.ReadOnly = True
        ' The list is cleared before the two resource entries are added, so repeated visits to
        ' index 3 do not duplicate them.
        With cmbSexe.Items
            .Clear()
            .Add(MaRes.GetString("txtF"))
            .Add(MaRes.GetString("txtH"))
        End With

    End Sub
#End Region

End Class
