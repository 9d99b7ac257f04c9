' A calorie estimator form that works out the energy spent on a chosen sport from weight,
' duration, sex and, for some sports, a speed or level value, and shows a picture for that sport.
' On load it restores saved settings, records the assembly name and version, fills the sport list
' from a numbered resource table, sets localised texts, checks registration and then computes
' once. Every input change and the calculate button go through MiseAJourInterface. That method
' clears the outputs, maps the combo text to a sport number, reads the inputs, calls Calorie and
' shows the result and the picture. Sports are matched by their displayed text against the same
' numbered resource keys, so the list, the number mapping and the ratio table stay aligned only
' while those keys agree. Closing or quitting saves the settings to My.Settings and ends the
' process.
Imports Sport

Public Class frmBase
    ''' <summary>
    ''' Shared helper that supplies the error texts, the application name used as every message box
    ''' title, the about and help dialogs, relocalisation and the registration check.
    ''' </summary>
    Private Commun As New DraleLin.MaClasse
    ''' <summary>
    ''' Holds the sport number from 1 to 28 chosen by the last MiseAJourInterface, or 0 before any
    ''' match. It selects the picture and lets MiseAJourInterface tell a sport change from a
    ''' recompute.
    ''' </summary>
    Private Sports As Integer   'numéro de la spécialité
    ''' <summary>
    ''' Picture source indexed by the sport number held in Sports.
    ''' </summary>
    Private imgSport As New Sport.Class1

#Region " Gestion des événements de base "

#Region " Evénement : La présence d'un événement signifie que ce cas est géré par le système ou pas encore en place "

    ''' <summary>
    ''' End stops the whole process right after the settings are saved, so nothing after this
    ''' handler runs. On Error Resume Next makes sure End is reached even if saving fails.
    ''' </summary>
    Private Sub MyBase_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        On Error Resume Next
        SauvegardeRegistre()
        End
    End Sub

    ''' <summary>
    ''' The order matters: settings are read first, then the name and version are set, then the list
    ''' and texts are built, rights are checked, and finally the first calculation runs on the
    ''' restored inputs.
    ''' </summary>
    Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim msgErreur As String = ""
        Try
            Me.Cursor = Cursors.WaitCursor
            LireRegistre()
            InitControle()
            InitInterface()
            VerifDroit()
            MiseAJourInterface()
            ' When nothing was restored, the first sport is picked. An empty list makes Items(0)
            ' throw, which lands in the Catch. Changing the text can raise SelectedIndexChanged
            ' and so recompute.
            If cmbSport.Text = "" Then cmbSport.Text = cmbSport.Items(0)
        Catch
            msgErreur = Commun.txt_Erreur("msgLoad") & vbLf & Err.Description
        Finally
            Me.Cursor = Cursors.Default
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the toolbar and the menu. It follows the same save-then-End path as closing, and
    ''' VerifDroit also reaches it through PerformClick.
    ''' </summary>
    Private Sub mnuFichQuit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tbQuit.Click, mnuQuit.Click
        On Error Resume Next
        SauvegardeRegistre()
        End
    End Sub

    ''' <summary>
    ''' Rebuilds the name, texts, list and result without rereading settings and without checking
    ''' rights again.
    ''' </summary>
    Private Sub mnuOutilPref_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim msgErreur As String = ""
        Try
            InitControle()
            InitInterface()
            MiseAJourInterface()
        Catch
            msgErreur = Commun.txt_Erreur("msgPref") & vbLf & Err.Description
        Finally
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' The clicked menu is identified by its current caption compared with the localised strings
    ''' set in Internationalisation. A caption that matches none of them does nothing, and each
    ''' known item passes its own code to APropos.
    ''' </summary>
    Private Sub mnuEnregistre_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEcrire.Click, mnuAprpos.Click, mnuEnregistre.Click
        Dim msgErreur As String = ""
        Try
            ' sender is typed Object, so .text is resolved late at run time.
            Select Case sender.text
                Case txt_Interface("txtEnregistre")
                    Commun.APropos(4)
                Case txt_Interface("txtMail")
                    Commun.APropos(3)
                Case txt_Interface("txtAprpos")
                    Commun.APropos(0)
            End Select
        Catch
            msgErreur = Commun.txt_Erreur("msgAprpos") & vbLf & Err.Description
        Finally
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub mnuWeb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuWeb.Click, tbWeb.Click
        On Error Resume Next
        Commun.Connect()
    End Sub

    Private Sub mnuAideAide_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAAide.Click, tbHelp.Click
        Dim msgErreur As String = ""
        Try
            Commun.AppelAide(Me)
        Catch
            msgErreur = Commun.txt_Erreur("msgAide") & vbLf & Err.Description
        Finally
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

#Region " A développer en fonction de l'application "

    ''' <summary>
    ''' All inputs and the calculate button share this handler, so any edit recomputes the whole
    ''' result.
    ''' </summary>
    Private Sub SelectedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdbF.CheckedChanged, rdbH.CheckedChanged, numPoids.ValueChanged, numVitesse.ValueChanged, numDurée.ValueChanged, btnCalcul.Click, cmbSport.SelectedIndexChanged
        Dim msgErreur As String = ""
        Try
            MiseAJourInterface()
        Catch
            msgErreur = Commun.txt_Erreur("msgEnregistre") & vbLf & Err.Description
        Finally
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the outputs. The inputs keep their values, and the next input change recomputes.
    ''' </summary>
    Private Sub CalcCan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CalcCan.Click
        EffaceInterface()
    End Sub

    Private Sub LireRegistre()
        Dim msgErreur As String = ""
        Try
            ' This runs before RemplirCombo fills the list, so only the text is restored here.
            ' MiseAJourInterface later matches that text against the sport names.
            If My.Settings.Sport <> "" Then cmbSport.Text = My.Settings.Sport
            ' A saved weight outside the control's Minimum and Maximum makes NumericUpDown throw.
            ' The Catch then skips the sex and location lines.
            numPoids.Value = My.Settings.Poids

            ' Stored code 1 means the H button and 2 means the F button. Any other value falls
            ' back to H, so one button is always checked.
            If My.Settings.Sexe = 1 Then
                rdbH.Checked = True
            ElseIf My.Settings.Sexe = 2 Then
                rdbF.Checked = True
            Else
                rdbH.Checked = True
            End If

            Me.Location = My.Settings.Location

        Catch
            msgErreur = Commun.txt_Erreur("msgLireRegistre") & vbLf & Err.Description
        Finally
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Writes back the same four values LireRegistre reads, using the same 1 and 2 code for sex.
    ''' </summary>
    Private Sub SauvegardeRegistre()
        Dim msgErreur As String = ""
        Try
            My.Settings.Sport = cmbSport.Text
            My.Settings.Poids = numPoids.Value

            ' If neither button is checked, Sexe keeps its previously stored value.
            If rdbH.Checked Then
                My.Settings.Sexe = 1
            ElseIf rdbF.Checked Then
                My.Settings.Sexe = 2
            End If
            My.Settings.Location = Me.Location
            ' Without Save the assignments above would last only for this run.
            My.Settings.Save()
        Catch
            msgErreur = Commun.txt_Erreur("msgSauvegardeRegistre") & vbLf & Err.Description
        Finally
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Every caption, tooltip and help string comes from the msgStopCalories resources. A missing
    ''' key gives Nothing, which leaves that text empty.
    ''' </summary>
    Private Sub Internationalisation()
        Dim msgErreur As String = ""
        Try
            mnuFich.Text = txt_Interface("txtFichier")
            mnuQuit.Text = txt_Interface("txtQuit")
            mnuOutil.Text = txt_Interface("txtOutil")
            mnuEnregistre.Text = txt_Interface("txtEnregistre")
            mnuAprpos.Text = txt_Interface("txtAprpos")
            mnuAAide.Text = txt_Interface("txtAide")
            mnuEcrire.Text = txt_Interface("txtMail")
            mnuWeb.Text = txt_Interface("txtWeb")

            lblSport.Text = txt_Interface("txtSport")
            lblDurée.Text = txt_Interface("txtDurée")
            lblPoids.Text = txt_Interface("txtPoids")
            lblCalorie.Text = txt_Interface("txtCalorie")

            rdbH.Text = txt_Interface("txtHomme")
            rdbF.Text = txt_Interface("txtFemme")

            ToolTip.SetToolTip(lblVitesse, txt_Interface("toolVitesse"))
            ToolTip.SetToolTip(numVitesse, txt_Interface("toolVitesse"))
            ToolTip.SetToolTip(lblDurée, txt_Interface("toolDurée"))
            ToolTip.SetToolTip(lblPoids, txt_Interface("toolPoids"))
            cmbSport.ToolTipText = txt_Interface("toolSport")
            ToolTip.SetToolTip(rdbH, txt_Interface("toolSexe"))
            ToolTip.SetToolTip(rdbF, txt_Interface("toolSexe"))

            HelpProvider.SetHelpString(numDurée, txt_Interface("hlpDurée"))
            HelpProvider.SetHelpString(numPoids, txt_Interface("hlpPoids"))
            HelpProvider.SetHelpString(numVitesse, txt_Interface("hlpVitesse"))
            HelpProvider.SetHelpString(rdbH, txt_Interface("hlpSexe"))
            HelpProvider.SetHelpString(rdbF, txt_Interface("hlpSexe"))

        Catch
            msgErreur = Commun.txt_Erreur("msgInternatinnal") & vbLf & Err.Description
        Finally
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Keys are tried as 1, 2, 3 and so on. The loop stops at the first key that returns no text,
    ''' so a gap in the numbering hides every sport after it.
    ''' </summary>
    Private Sub RemplirCombo()
        Dim msgErreur As String = ""
        Try
            Dim i As Integer
            With cmbSport.Items
                .Clear()
                i = 1
                ' i is an Integer passed to a String parameter, so it is converted to its digits,
                ' for example 3 becomes "3". Nothing compares equal to "" here, so a missing key
                ' ends the loop.
                Do While txt_Donnée(i) <> ""
                    .Add(txt_Donnée(i))
                    i += 1
                Loop
            End With

        Catch
            msgErreur = Commun.txt_Erreur("msgAstuce") & vbLf & Err.Description
        Finally
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

#End Region

#End Region

#End Region

#Region " Les fonctions "

    Private Sub InitControle()
        On Error Resume Next
        ' These values must be set before InitInterface, which uses NomApplication as the window
        ' title.
        Commun.NomApplication = Reflection.Assembly.GetExecutingAssembly.GetName.Name
        Commun.NumVersion = Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
    End Sub

    Private Sub InitInterface()
        On Error Resume Next
        ' ReLocalise runs before the texts below are set, so Internationalisation has the last
        ' word on captions.
        Commun.ReLocalise(Me)
        Me.Text = Commun.NomApplication
        RemplirCombo()

        Internationalisation()
    End Sub

    Sub VerifDroit()
        On Error Resume Next
        ' On a restricted registration, a False return from APropos(1) triggers the quit path,
        ' which saves the settings and ends the process. Otherwise the title gets the txtNE
        ' suffix.
        If Commun.VérifierEnregistrement() = "Restreint" Then
            If Commun.APropos(1) = False Then mnuQuit.PerformClick()
            'Cette ligne peut être ajoutée pour permettre un affichage dans le titre du cadre.
            Me.Text &= " " & Commun.txt_Erreur("txtNE")
        End If
    End Sub

    Private Sub EffaceInterface()
        Dim msgErreur As String = ""
        Try
            Photo.Image = Nothing
            ' The speed controls are hidden on every clear. MiseAJourInterface shows them again
            ' only for sports 13, 15, 17, 23 and 26.
            lblVitesse.Visible = False
            numVitesse.Visible = False
            lblResultat.Text = ""
            stbCalorie.Text = ""
            stbSport.Text = ""
        Catch
            msgErreur = Commun.txt_Erreur("msgEffaceInterface") & vbLf & Err.Description
        Finally
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub MiseAJourInterface()
        'C'est ici qu'on calcule tout
        Dim msgErreur As String = ""
        Dim Sport As String
        Dim Poids, Durée, Vitesse As Decimal
        Dim Sexe As Integer
        ' The sport from before this update is kept so the default speed for sports 15 and 26 is
        ' set only when the user switches to them, not on every recompute.
        Dim SportPrecedent As Integer = Me.Sports
        Try
            ' Clearing first ensures that a sport without a speed value ends with the speed
            ' controls hidden.
            Call EffaceInterface()
            ' A zero weight is replaced by 50 so the calculation never starts from zero weight.
            If Not IsNumeric(numPoids.Value) Or numPoids.Value = 0 Then numPoids.Value = 50
            stbSport.Text = cmbSport.Text

            ' Text that matches no sport name leaves Sports unchanged, so the previous picture is
            ' shown again.
            Select Case cmbSport.Text
                Case txt_Donnée(1)
                    Me.Sports = 1
                Case txt_Donnée(2)
                    Me.Sports = 2
                Case txt_Donnée(3)
                    Me.Sports = 3
                Case txt_Donnée(4)
                    Me.Sports = 4
                Case txt_Donnée(5)
                    Me.Sports = 5
                Case txt_Donnée(6)
                    Me.Sports = 6
                Case txt_Donnée(7)
                    Me.Sports = 7
                Case txt_Donnée(8)
                    Me.Sports = 8
                Case txt_Donnée(9)
                    Me.Sports = 9
                Case txt_Donnée(10)
                    Me.Sports = 10
                Case txt_Donnée(11)
                    Me.Sports = 11
                Case txt_Donnée(12)
                    Me.Sports = 12
                Case txt_Donnée(13)
                    Me.Sports = 13
                    ' For sport 13 the speed control is shown but its value is left as is.
                    lblVitesse.Visible = True
                    lblVitesse.Text = txt_Interface("txtVitesse")
                    numVitesse.Visible = True
                Case txt_Donnée(14)
                    Me.Sports = 14
                Case txt_Donnée(15)
                    Me.Sports = 15
                    lblVitesse.Visible = True
                    lblVitesse.Text = txt_Interface("txtVitesse")
                    numVitesse.Visible = True
                    ' 5 is the starting value only when coming from another sport. Later
                    ' recomputes keep the user's value.
                    If SportPrecedent <> 15 Then numVitesse.Value = 5
                Case txt_Donnée(16)
                    Me.Sports = 16
                Case txt_Donnée(17)
                    Me.Sports = 17
                    lblVitesse.Visible = True
                    ' Sport 17 reuses the speed control under a different caption. Its value picks
                    ' a ratio tier in Calorie (up to 25 or above).
                    lblVitesse.Text = txt_Interface("txtNatation")
                    numVitesse.Visible = True
                Case txt_Donnée(18)
                    Me.Sports = 18
                Case txt_Donnée(19)
                    Me.Sports = 19
                Case txt_Donnée(20)
                    Me.Sports = 20
                Case txt_Donnée(21)
                    Me.Sports = 21
                Case txt_Donnée(22)
                    Me.Sports = 22
                Case txt_Donnée(23)
                    Me.Sports = 23
                    lblVitesse.Visible = True
                    ' Sport 23 also reuses the control under its own caption. Calorie uses a cut
                    ' at 5.
                    lblVitesse.Text = txt_Interface("txtStepper")
                    numVitesse.Visible = True
                Case txt_Donnée(24)
                    Me.Sports = 24
                Case txt_Donnée(25)
                    Me.Sports = 25
                Case txt_Donnée(26)
                    lblVitesse.Visible = True
                    lblVitesse.Text = txt_Interface("txtVitesse")
                    numVitesse.Visible = True
                    ' The default of 20 is set before Sports is updated, but the test uses
                    ' SportPrecedent, so the order of these lines does not change the result.
                    If SportPrecedent <> 26 Then numVitesse.Value = 20
                    Me.Sports = 26
                Case txt_Donnée(27)
                    Me.Sports = 27
                Case txt_Donnée(28)
                    Me.Sports = 28
            End Select

            Sport = cmbSport.Text
            Poids = numPoids.Value
            Vitesse = numVitesse.Value
            Durée = numDurée.Value

            ' If neither button is checked, Sexe stays 0 and Calorie applies no female factor.
            If rdbH.Checked Then
                Sexe = 1
            ElseIf rdbF.Checked Then
                Sexe = 2
            End If

            ' Math.Round on a Decimal rounds halves to the even number. For example, weight 70,
            ' duration 1 and sport 1 give 70 × 11.637 = 814.59, shown as "815  KCal". Sexe 2 gives
            ' 773.86, shown as 774.
            lblResultat.Text = Math.Round(Calorie(Sport, Sexe, Poids, Vitesse, Durée)) & "  KCal"
            stbCalorie.Text = lblResultat.Text
            ' The picture is looked up by the sport number set above.
            Photo.Image = imgSport.Image(Me.Sports)

        Catch
            ' Unlike the other handlers, this one shows a fixed resource message without
            ' Err.Description.
            msgErreur = txt_Interface("msgAff")
        Finally
            ' Focus returns to the weight box after every update, including after an error.
            numPoids.Focus()
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

#Region " Outils : Dépend de l'application "

    ''' <summary>
    ''' A new ResourceManager is built on each call. A key that is not found returns Nothing, and
    ''' only an exception, such as a missing resource set, gives "".
    ''' </summary>
    Function txt_Interface(ByVal msg As String) As String
        Try
            Dim rm As New Resources.ResourceManager("StopCalories.msgStopCalories", GetType(frmBase).Assembly)
            txt_Interface = rm.GetString(msg)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Same lookup as txt_Interface but on the msgSport table. Its keys are the sport numbers as
    ''' text, so an Integer argument works through implicit conversion.
    ''' </summary>
    Function txt_Donnée(ByVal msg As String) As String
        Try
            Dim rm As New Resources.ResourceManager("StopCalories.msgSport", GetType(frmBase).Assembly)
            txt_Donnée = rm.GetString(msg)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Returns Poids × Ratio × Durée, reduced by 5 percent for Sexe 2. The ratio is chosen by
    ''' matching the sport name, and for five sports also by the speed value. An unknown name leaves
    ''' Ratio at 0, so the result is 0.
    ''' </summary>
    Private Function Calorie(ByVal Sport As String, ByVal Sexe As Integer, ByVal Poids As Decimal, ByVal Vitesse As Decimal, ByVal Durée As Decimal) As Decimal
        Dim Result As Decimal
        Dim Ratio As Decimal
        Dim msgErreur As String = ""
        Try
            Select Case Sport
                Case txt_Donnée(1)
                    Ratio = 11.637
                case txt_Donnée(2)
                    Ratio = 8.001
                case txt_Donnée(3)
                    Ratio = 12.801
                case txt_Donnée(4)
                    Ratio = 6
                case txt_Donnée(5)
                    Ratio = 8.331
                case txt_Donnée(6)
                    Ratio = 2.777
                case txt_Donnée(7)
                    Ratio = 2.883
                case txt_Donnée(8)
                    Ratio = 1.865
                case txt_Donnée(9)
                    Ratio = 6.4
                case txt_Donnée(10)
                    Ratio = 4.536
                case txt_Donnée(11)
                    Ratio = 12.801
                case txt_Donnée(12)
                    Ratio = 3.896
                case txt_Donnée(13)
                    ' Case Is takes the first tier that fits. For example, speed 11 skips "<= 10"
                    ' and gets 12.801. Each Case Else repeats the top tier, so values above the
                    ' last limit are capped.
                    Select Case Vitesse
                        Case Is <= 10
                             Ratio = 10.394
                        Case Is <= 12.5D
                             Ratio = 12.801
                        Case Is <= 15
                             Ratio = 15.201
                        Case Is <= 20
                             Ratio = 29.595
                        Case Else
                             Ratio = 29.595
                    End Select
                Case txt_Donnée(14)
                    Ratio = 10.394
                Case txt_Donnée(15)
                    Select Case Vitesse
                        Case Is <= 4
                             Ratio = 2.486
                        Case Is <= 6
                             Ratio = 3.861
                        Case Else
                             Ratio = 3.861
                    End Select
                Case txt_Donnée(16)
                        Ratio = 5.422
                Case txt_Donnée(17)
                    Select Case Vitesse
                        Case Is <= 25
                             Ratio = 5.402
                        Case Is <= 40
                             Ratio = 16.001
                        Case Else
                             Ratio = 16.001
                    End Select
                Case txt_Donnée(18)
                    Ratio = 6.977
                Case txt_Donnée(19)
                        Ratio = 4.602
                Case txt_Donnée(20)
                        Ratio = 1.19
                Case txt_Donnée(21)
                    Ratio = 7.194
                Case txt_Donnée(22)
                    Ratio = 0.932
                Case txt_Donnée(23)
                    Select Case Vitesse
                        Case Is <= 5
                             Ratio = 3.121
                        Case Is <= 10
                             Ratio = 8.001
                        Case Else
                             Ratio = 8.001
                    End Select
                Case txt_Donnée(24)
                    Ratio = 6.612
                Case txt_Donnée(25)
                    Ratio = 1.402
                Case txt_Donnée(26)
                    ' Nine speed tiers. For example, speed 20 fails "<= 19.31" and matches "<=
                    ' 22.53", giving 0.0512.
                    Select Case Vitesse
                        Case Is <= 16.09D
                             Ratio = 0.0355
                        Case Is <= 19.31D
                             Ratio = 0.0426
                        Case Is <= 22.53D
                             Ratio = 0.0512
                        Case Is <= 24.14D
                             Ratio = 0.0561
                        Case Is <= 25.75D
                             Ratio = 0.0615
                        Case Is <= 27.36D
                             Ratio = 0.0675
                        Case Is <= 28.97D
                             Ratio = 0.074
                        Case Is <= 30.58D
                             Ratio = 0.0811
                        Case Is <= 32.19D
                             Ratio = 0.0891
                        Case Else
                             Ratio = 0.0891
                    End Select
                    ' The tier value is scaled by 120 before use. For example, 0.0512 becomes
                    ' 6.144, so weight 70 and duration 1 give 430.08, shown as 430.
                    Ratio = Ratio * 2 * 60 'Ici le temps est en minutes
                Case txt_Donnée(27)
                        Ratio = 3.703
                Case txt_Donnée(28)
                        Ratio = 10.394
            End Select
            Result = Poids * Ratio * Durée
            ' The female factor is applied last, to the whole product.
            If Sexe = 2 Then Result *= 0.95
        Catch
            ' If an exception occurs before the product is computed, Result keeps its default of
            ' 0, and that 0 is returned after the message.
            msgErreur = txt_Interface("msgErrCal")
        Finally
            numPoids.Focus()
            If msgErreur <> "" Then MessageBox.Show(msgErreur, Commun.NomApplication, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Return Result
    End Function

#End Region

#End Region


End Class
